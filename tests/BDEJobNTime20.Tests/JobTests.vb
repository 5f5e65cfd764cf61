''' <summary>
''' Covers the job list and job bookings. Form_Add_Wg adds, renames, deletes and sorts entries, and
''' its save writes one "Joblist:"-prefixed line per job to Form1._FileJobList, which ReadConfFile
''' reads back into Form1._GBListeJobList; both shared values are restored in Finally. BT_Taetigkeit
''' writes nothing without a staff number in TextBoxX2; with one, Form2_PData books a W2 JOB row
''' with order, job, remark in xInfo1 and a Decimal xValue. BT_TaetigkeitFertig closes the newest
''' job, setting DateEnd and a TimeSpan xTime; a second close keeps the end after a No answer, and a
''' non-job row is refused.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub JobListIsEditedSortedAndSavedAsJoblistLines()
        Dim jobFile As String = TempFile(".job.txt"), before As String = Form1._FileJobList
        Dim original As String() = Form1._GBListeJobList.Cast(Of String)().ToArray()
        Form1._FileJobList = jobFile
        Try
            Run(Sub(m) m.ButtonItem13.RaiseClick(),
                Use(Of Form_Add_Wg)(Sub(f)
                                        f.ButtonItem_New.RaiseClick()
                                        f.ListBox1.ClearSelected()
                                        f.ListBox1.SelectedItem = "Montage"
                                        f.ButtonItem_Edit.RaiseClick()
                                        f.ListBox1.ClearSelected()
                                        f.ListBox1.SelectedItem = "Verpackung"
                                        f.ButtonItem_Del.RaiseClick()
                                        f.ButtonItem_SortAlpha.RaiseClick()
                                        f.ButtonX3.PerformClick()
                                    End Sub),
                Use(Of Form_Input_Box)(Sub(b)
                                           b.TextBoxX1.Text = "Lackieren"
                                           b.ButtonX_OK.PerformClick()
                                       End Sub),
                Use(Of Form_Input_Box)(Sub(b)
                                           Assert.Equal("Montage", b.TextBoxX1.Text)
                                           b.TextBoxX1.Text = "Endmontage"
                                           b.ButtonX_OK.PerformClick()
                                       End Sub),
                Press(DialogResult.Yes), Press(DialogResult.Yes), Press(DialogResult.OK))
            Dim expected As String() = {"Endmontage", "Lackieren", "Reparatur"}
            Assert.Equal(expected.Select(Function(j) "Joblist:" & j), File.ReadAllLines(jobFile))
            Form1._GBListeJobList.Clear()
            Run(Sub(m) ReadConfFile(jobFile))
            Assert.Equal(expected, Form1._GBListeJobList.Cast(Of String)())
        Finally
            Form1._FileJobList = before
            Form1._GBListeJobList.Clear()
            Form1._GBListeJobList.AddRange(original)
        End Try
    End Sub

    <Fact>
    Public Sub BookingAJobWritesAW2RecordAndNeedsAStaffNumber()
        Start()
        Dim rows As Integer = Form1.DT1.Rows.Count
        Run(Sub(m)
                m.GroupPanel2.Visible = True
                m.TextBoxX2.Text = ""
                m.BT_Taetigkeit.PerformClick()
                Assert.Equal(rows, Form1.DT1.Rows.Count)
                m.TextBoxX2.Text = "1002"
                m.BT_Taetigkeit.PerformClick()
                m.GroupPanel2.Visible = False
            End Sub,
            Use(Of Form2_PData)(Sub(f)
                                    Assert.Equal("1002", f.TextBoxX_Mitarbeiter.Text)
                                    f.CB_Joblist.SelectedIndex = f.CB_Joblist.FindStringExact("Reparatur")
                                    f.TextBoxX_OrderNo.Text = "A-77"
                                    f.TextBoxX_Value.Text = "2"
                                    f.RichTextBoxEx_Bemerkung.Text = "Pumpe"
                                    f.ButtonX_Exit.PerformClick()
                                End Sub))
        Dim booked As DataRow = Form1.DT1.Rows(Form1.DT1.Rows.Count - 1)
        Assert.Equal(rows + 1, Form1.DT1.Rows.Count)
        Assert.Equal({"W2", "JOB", "1002", "A-77", "Reparatur", "Pumpe"}, {booked("Id"), booked("Type"), booked("User"), booked("OrderID"), booked("Job"), booked("xInfo1")})
        Assert.Equal(2D, booked("xValue"))
    End Sub

    <Fact>
    Public Sub ClosingTheLatestJobSetsItsEndAndTimeAndAsksBeforeClosingAgain()
        Dim booked As DataRowView = Nothing
        Run(Sub(m)
                m.GroupPanel2.Visible = True
                m.BindingSource1.RemoveFilter()
                Call New Class_WriteBlock().WriteTaetigkeit("JOB", "1001", "A-1", "Montage", "", "", "")
                m.BindingSource1.MoveLast()
                booked = m.BindingSource1.Current
                m.BT_TaetigkeitFertig.PerformClick()
                Assert.Equal("Start-Stop", booked("Job"))
                Dim ended As Date = booked("DateEnd")
                Assert.IsType(Of TimeSpan)(booked("xTime"))
                m.BT_TaetigkeitFertig.PerformClick()
                Assert.Equal(ended, booked("DateEnd"))
                m.BindingSource1.MoveFirst()
                m.BT_TaetigkeitFertig.PerformClick()
                m.GroupPanel2.Visible = False
            End Sub,
            Use(Of Form2_PData)(Sub(f) f.ButtonX_Exit.PerformClick()),
            Press(DialogResult.No), Press(DialogResult.OK))
        Assert.Contains("Satz wurde bereits ausgebucht!", Seen(1))
        Assert.Contains("Ausbuchen nur bei Tätigkeiten möglich!", Seen(2))
    End Sub

End Class
