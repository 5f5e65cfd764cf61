''' <summary>
''' Exercises the administration area end to end: each test opens it with MetroTileItem2 inside Run
''' and works on the admin form passed to InAdmin, while the Form3Stammdaten and
''' Form3ZeitdatenAendern dialogs, file choices and message answers are listed in the order they
''' come up. The tests read and change the shared tables Form1.DT1 and Form1.DT_Names and the shared
''' fields Form1._GBAdminPassword and Form1.Demo_Max, so the rows a test adds are deleted and the
''' fields it changes are set back before it ends. Message texts are checked afterwards through
''' Seen, by their position among the messages shown.
''' </summary>
Public Class AdminTests

    <Fact>
    Public Sub AdminAreaRefusesAWrongPasswordAndReadsThePasswordFromTheIniFile()
        Dim ini As String = Nothing
        Run(Sub(m)
                ' The INI path is the data file's path with Form1._INIList appended, so the file
                ' written below belongs to the data file now open.
                ini = m.LabelDataFile.Text & Form1._INIList
                m.MetroTileItem2.RaiseClick()
            End Sub, Type("falsch"), Press(DialogResult.OK))
        ' With no INI file yet, the typed "falsch" is refused; Seen(1) is the second message of
        ' the run.
        Assert.Contains("Sorry, aber die Eingabe war falsch!", Seen(1))
        ' The password is stored encoded by AE_Secure.SimpleString2Code under "[04 Addon]"; the
        ' next run shows it decoded back to "geheim" in Form1._GBAdminPassword.
        File.WriteAllLines(ini, {"[04 Addon]", "Administration: " & AE_Secure.SimpleString2Code("geheim")})
        Try
            Run(Sub(m) m.MetroTileItem2.RaiseClick(), InAdmin(Sub(t) Assert.Equal("geheim", Form1._GBAdminPassword)))
            Run(Sub(m) m.MetroTileItem2.RaiseClick(), InAdmin(Sub(t) Assert.Equal("Verwaltung", t.Text.Trim())))
        Finally
            ' Both the file and the shared password are reset in Finally, so a failed assertion
            ' does not leave a password for later tests.
            File.Delete(ini)
            Form1._GBAdminPassword = ""
        End Try
    End Sub

    <Fact>
    Public Sub StaffAreAddedEditedAndDeletedAndTheDemoLimitRefusesMore()
        Start()
        ' Counted first so the last assertion can prove the person added here was deleted again.
        Dim names As Integer = Form1.DT_Names.Rows.Count
        Dim picture As String = TempFile(".bmp")
        ' A real 4×4 bitmap is saved so the picture chosen in the dialog can be loaded; Call lets
        ' the New expression stand as a statement.
        Call New Drawing.Bitmap(4, 4).Save(picture)
        Run(Sub(m) m.MetroTileItem2.RaiseClick(),
            InAdmin(Sub(t)
                        t.ButtonItem2.RaiseClick()
                        ' The id typed in the first form lands in both NameId and Rfid1 and the
                        ' chosen path in Picture1; Single fails unless exactly one row has this
                        ' id.
                        Dim added As DataRow = Form1.DT_Names.Select("NameId = '2001'").Single()
                        Assert.Equal({"Neu", "2001", picture}, {added("Name1"), added("Rfid1"), added("Picture1")})
                        SelectStaff("2001")
                        t.BT_MitarbeiterEdit.RaiseClick()
                        Assert.Equal("Neu Name", added("Name1"))
                        ' The third form types "Verworfen" but leaves with Close instead of
                        ' ButtonX_Exit, and the unchanged name shows that change is discarded.
                        t.BT_MitarbeiterEdit.RaiseClick()
                        Assert.Equal("Neu Name", added("Name1"))
                        Dim demoMax As Integer = Form1.Demo_Max
                        ' With the limit equal to the current row count, one more add is refused
                        ' with the "Limit Demoversion" message; the old limit is put back at once
                        ' so later steps and tests are not bound by it.
                        Form1.Demo_Max = Form1.DT_Names.Rows.Count
                        t.ButtonItem2.RaiseClick()
                        Form1.Demo_Max = demoMax
                        SelectStaff("2001")
                        t.DGV_Namen.ClearSelection()
                        ' Only the current row stays selected, so ButtonItem4 removes just person
                        ' 2001.
                        t.DGV_Namen.CurrentRow.Selected = True
                        t.ButtonItem4.RaiseClick()
                    End Sub,
                    Use(Of Form3Stammdaten)(Sub(f)
                                                f.TB_Id.Text = "2001"
                                                f.TB_Name1.Text = "Neu"
                                                ' This opens the file dialog answered by
                                                ' Choose(picture), which is listed after this form
                                                ' because it comes up while the form is still open.
                                                f.BT_PictureSet.RaiseClick()
                                                Assert.NotNull(f.PictureBox1.Image)
                                                f.ButtonX_Exit.PerformClick()
                                            End Sub),
                    Choose(picture),
                    Use(Of Form3Stammdaten)(Sub(f)
                                                Assert.Equal("Neu", f.TB_Name1.Text)
                                                f.BT_PictureDel.RaiseClick()
                                                Assert.Null(f.PictureBox1.Image)
                                                f.TB_Name1.Text = "Neu Name"
                                                f.ButtonX_Exit.PerformClick()
                                            End Sub),
                    Use(Of Form3Stammdaten)(Sub(f)
                                                f.TB_Name1.Text = "Verworfen"
                                                f.Close()
                                            End Sub),
                    Press(DialogResult.OK), Press(DialogResult.Yes)))
        Assert.Contains("Limit Demoversion", Seen(6))
        Assert.Equal(names, Form1.DT_Names.Rows.Count)
    End Sub

    <Fact>
    Public Sub StaffNavigatorPagesTheStaffList()
        Run(Sub(m) m.MetroTileItem2.RaiseClick(),
            InAdmin(Sub(t)
                        Main().BindingSource_Name.MoveFirst()
                        t.BindingNavigatorMoveNextItem1.RaiseClick()
                        Assert.Equal(1, Main().BindingSource_Name.Position)
                        ' The navigator counts positions from one, so index 1 reads "2"; after
                        ' MoveLast the position text equals the count.
                        Assert.Equal("2", t.BindingNavigatorPositionItem1.Text)
                        t.BindingNavigatorMoveLastItem1.RaiseClick()
                        Assert.Equal("of " & Main().BindingSource_Name.Count, t.BindingNavigatorCountItem1.Text)
                        Assert.Equal(Main().BindingSource_Name.Count.ToString(), t.BindingNavigatorPositionItem1.Text)
                    End Sub))
    End Sub

    ''' <summary>
    ''' Adds up xTime over the TIME rows of one user, skipping values that are not a TimeSpan
    ''' (DBNull, for instance); rows of 1:30 and 2:00 give 03:30:00.
    ''' </summary>
    Private Shared Function HoursOf(user As String, Optional day As Date = Nothing) As TimeSpan
        Dim sum As TimeSpan
        ' The user is pasted into the filter text, so it must hold no single quote.
        For Each row As DataRow In Form1.DT1.Select("Type = 'TIME' AND User = '" & user & "'")
            ' An omitted day stays Date.MinValue, which equals Nothing, so every date counts; a
            ' given day is compared with the date part of DateStart only.
            If TypeOf row("xTime") Is TimeSpan AndAlso (day = Nothing OrElse CDate(row("DateStart")).Date = day) Then sum += CType(row("xTime"), TimeSpan)
        Next
        Return sum
    End Function

    <Fact>
    Public Sub TimesOfOnePersonAreShownWithTotalsForAnOptionalDateRange()
        Run(Sub(m) m.MetroTileItem2.RaiseClick(),
            InAdmin(Sub(t)
                        SelectStaff("1002")
                        t.CheckBox_Active.Checked = False
                        ' With the box cleared, ButtonX2 lists every TIME record of 1002 on tab 1,
                        ' and TextBoxX3 holds their total in TimeSpan form.
                        t.ButtonX2.PerformClick()
                        Assert.Equal(1, t.SuperTabControl1.SelectedTabIndex)
                        Assert.Equal("1002", t.LB_CurrentNameId.Text)
                        Assert.Equal(Form1.DT1.Select("Type = 'TIME' AND User = '1002'").Length, Main().BindingSource1.Count)
                        Assert.Equal(HoursOf("1002").ToString(), t.TextBoxX3.Text)
                        SelectStaff("1001")
                        t.CheckBox_Active.Checked = True
                        t.DateTimeInput1.Value = #12/2/2026#
                        t.DateTimeInput2.Value = #12/2/2026#
                        ' With the box checked, ButtonX1 limits the list to the range of the two
                        ' date inputs; both ends here are one day, and TextBoxX4 gives the hours
                        ' with one decimal, 7:30 becoming 7.5 with the current culture's
                        ' separator.
                        t.ButtonX1.PerformClick()
                        Assert.Equal("1001", t.LB_CurrentNameId.Text)
                        Assert.Equal(HoursOf("1001", #12/2/2026#).ToString(), t.TextBoxX3.Text)
                        Assert.Equal(HoursOf("1001", #12/2/2026#).TotalHours.ToString("N1"), t.TextBoxX4.Text)
                        Assert.False(t.PanelNoData.Visible)
                        t.DateTimeInput1.Value = #1/1/2020#
                        t.DateTimeInput2.Value = #1/2/2020#
                        t.ButtonX1.PerformClick()
                        ' A range with no records shows PanelNoData.
                        Assert.True(t.PanelNoData.Visible)
                    End Sub))
    End Sub

    <Fact>
    Public Sub TimeRecordsAreToggledMarkedPresentChangedAddedClosedAndRemoved()
        Start()
        ' Every row added below belongs to 1003 and all of them are deleted at the end, so the
        ' total must come back to this count.
        Dim rows As Integer = Form1.DT1.Select().Length
        Run(Sub(m) m.MetroTileItem2.RaiseClick(),
            InAdmin(Sub(t)
                        SelectStaff("1003")
                        t.CheckBox_Active.Checked = False
                        t.ButtonX2.PerformClick()
                        t.ButtonItem14.RaiseClick()
                        ' After ButtonItem14, CheckUserAngemeldet gives the index of the open
                        ' record of 1003; the row view is kept so it can be checked after later
                        ' clicks.
                        Dim record As DataRowView = Main().BindingSource1(CheckUserAngemeldet("1003", Main().BindingSource1))
                        t.SuperTabControl1.SelectedTabIndex = 0
                        t.ButtonX3.PerformClick()
                        Dim present = t.DGV_Namen.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CBool(r.Cells("ColumnPresent").Value)).Select(Function(r) CStr(r.Cells("ColumnNameId").Value))
                        Assert.Contains("1003", present)
                        t.SuperTabControl1.SelectedTabIndex = 0
                        SelectStaff("1003")
                        t.ButtonX2.PerformClick()
                        t.ButtonItem14.RaiseClick()
                        ' The second ButtonItem14 click acts on the same record, which then reads
                        ' Job "Start-Stop".
                        Assert.Equal("Start-Stop", record("Job"))
                        ' ButtonItem5 edits the record at the current position; the first form
                        ' enters 08:00 to 17:00 on one day, hence 9 hours.
                        Main().BindingSource1.Position = Main().BindingSource1.IndexOf(record)
                        t.ButtonItem5.RaiseClick()
                        Assert.Equal(New TimeSpan(9, 0, 0), record("xTime"))
                        t.ButtonItem9.RaiseClick()
                        Dim added As DataRow = Form1.DT1.Rows(Form1.DT1.Rows.Count - 1)
                        Assert.Equal({"T1", "TIME", "1003", "Start-Stop"}, {added("Id"), added("Type"), added("User"), added("Job")})
                        ' ButtonItem9 adds from the second form: today 08:00 to 12:30 gives
                        ' DateStart today plus 8 hours, DateEnd plus 12.5 hours and xTime 4:30.
                        Assert.Equal({Date.Today.AddHours(8), Date.Today.AddHours(12.5)}, {added("DateStart"), added("DateEnd")})
                        Assert.Equal(New TimeSpan(4, 30, 0), added("xTime"))
                        t.ButtonItem9.RaiseClick()
                        Main().BindingSource1.Position = Main().BindingSource1.Count - 1
                        ' The third form was opened by the second ButtonItem9 click with an empty
                        ' end date; ButtonItem6 then acts on the last row.
                        t.ButtonItem6.RaiseClick()
                        Assert.Equal("Start-Stop", Form1.DT1.Rows(Form1.DT1.Rows.Count - 1)("Job"))
                        t.DataGridViewX1.ClearSelection()
                        For Each row As DataGridViewRow In t.DataGridViewX1.Rows
                            ' Every grid row of 1003, including those added here, is selected
                            ' before ButtonItem16 removes them.
                            row.Selected = CStr(row.Cells("User").Value) = "1003"
                        Next
                        t.ButtonItem16.RaiseClick()
                    End Sub,
                    Use(Of Form3ZeitdatenAendern)(Sub(f)
                                                      ' Dates are typed as text in day.month.year form,
                                                      ' times into the masked boxes.
                                                      f.DateTimeInput1.Text = "05.12.2026"
                                                      f.MaskedTextBox1.Text = "08:00"
                                                      f.DateTimeInput2.Text = "05.12.2026"
                                                      f.MaskedTextBox2.Text = "17:00"
                                                      f.ButtonX_Exit.PerformClick()
                                                  End Sub),
                    Use(Of Form3ZeitdatenAendern)(Sub(f)
                                                      PickDate(f.DateTimeInput1, Date.Today)
                                                      f.MaskedTextBox1.Text = "08:00"
                                                      PickDate(f.DateTimeInput2, Date.Today)
                                                      f.MaskedTextBox2.Text = "12:30"
                                                      f.ButtonX_Exit.PerformClick()
                                                  End Sub),
                    Use(Of Form3ZeitdatenAendern)(Sub(f)
                                                      Assert.Equal("", f.DateTimeInput2.Text)
                                                      f.DateTimeInput1.Text = Date.Today.AddYears(1).ToShortDateString()
                                                      f.MaskedTextBox1.Text = "00:00"
                                                      f.ButtonX_Exit.PerformClick()
                                                  End Sub),
                    Press(DialogResult.Yes), Press(DialogResult.Yes)))
        Assert.Empty(Form1.DT1.Select("User = '1003'"))
        Assert.Equal(rows, Form1.DT1.Select().Length)
    End Sub

    <Fact>
    Public Sub TableToolsSetReadOnlyResizeColumnsSumAndSynchronizeTheName()
        Run(Sub(m) m.MetroTileItem2.RaiseClick(),
            InAdmin(Sub(t)
                        t.ButtonItem_ReadOnly.RaiseClick()
                        Assert.True(t.DataGridViewX1.ReadOnly)
                        ' The button toggles ReadOnly, so two clicks leave the grid as it was.
                        t.ButtonItem_ReadOnly.RaiseClick()
                        Assert.False(t.DataGridViewX1.ReadOnly)
                        ' A 5-pixel width makes sure BT_TableResize is seen to widen the column.
                        t.DataGridViewX1.Columns("User").Width = 5
                        t.BT_TableResize.RaiseClick()
                        Assert.True(t.DataGridViewX1.Columns("User").Width > 5)
                        t.SuperTabControl1.SelectedTabIndex = 0
                        SelectStaff("1002")
                        ' Like ButtonX2, ButtonItem8 moves to tab 1 for the person selected on tab
                        ' 0.
                        t.ButtonItem8.RaiseClick()
                        Assert.Equal(1, t.SuperTabControl1.SelectedTabIndex)
                        Assert.Equal("1002", t.LB_CurrentNameId.Text)
                        ' Cleared so the check proves ButtonItem_Math writes it again: the sum of
                        ' xTime over the rows now in BindingSource1, e.g. 9:00 and 4:30 giving
                        ' 13:30:00.
                        t.TextBoxX3.Text = ""
                        t.ButtonItem_Math.RaiseClick()
                        Assert.Equal(Main().BindingSource1.Cast(Of DataRowView)().Aggregate(TimeSpan.Zero, Function(sum, r) If(TypeOf r("xTime") Is TimeSpan, sum + CType(r("xTime"), TimeSpan), sum)).ToString(), t.TextBoxX3.Text)
                    End Sub))
    End Sub

End Class
