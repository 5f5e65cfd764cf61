''' <summary>
''' Tests of the admin table window's printing, export and raw-data filter, driven through Ui's Run
''' and InAdmin on the one running program. Each step opens the admin area with the MetroTileItem2
''' tile. The first two answers handed to Run type the admin password and act in the admin window.
''' The answers after them go, in order, to the dialogs that this act opens. Printing counts pages
''' through PrintPage events and counts CUPS jobs with lpstat before and after. Shared Form1 print
''' flags are switched on only for the print test and are reset in a Finally block.
''' </summary>
Public Class ReportTests

    ''' <summary>The jobs the CUPS printer has had, done or not.</summary>
    Private Shared Function PrinterJobs() As String()
        ' The output is read to its end before WaitForExit, so a full output pipe cannot keep
        ' lpstat from exiting.
        Dim lpstat As Process = Process.Start(New ProcessStartInfo("lpstat", "-W all -o") With {.RedirectStandardOutput = True, .UseShellExecute = False})
        ' lpstat lists one job per line. RemoveEmptyEntries drops the empty piece after the last
        ' line break, so the length is the job count, and 0 when nothing is listed.
        Dim jobs As String() = lpstat.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        lpstat.WaitForExit()
        Return jobs
    End Function

    <Fact>
    Public Sub PrintShowsJustTheFlaggedColumnsOfTheTimesTableLandscapeAndPrintsAfterAPreview()
        ' pages counts PrintPage events. previewed keeps the count from the preview so the real
        ' print can be compared with it.
        Dim pages As Integer = 0, previewed As Integer = 0
        ' This is the baseline; the test later expects exactly one more job, so a job queued by
        ' anything else in between also changes the result.
        Dim jobs As Integer = PrinterJobs().Length
        ' The column assertion below expects exactly the three columns User, Job and xTime while
        ' these shared flags are on.
        Form1.PrintingFlag_MitarbeiterID = True
        Form1.PrintingFlag_Job = True
        Form1.PrintingFlag_xTime1 = True
        Try
            Run(Sub(m) m.MetroTileItem2.RaiseClick(),
                InAdmin(Sub(t)
                            SelectStaff("1001")
                            t.ButtonX2.PerformClick()
                            ' The handler is added after ButtonX2 and before the preview, so only
                            ' preview and print pages are counted.
                            AddHandler t.PrintDocument1.PrintPage, Sub(s, e) pages += 1
                            ' The preview opens a PrintPreviewDialog, which the inner answer
                            ' closes.
                            t.ButtonItem_PrintPreview.RaiseClick()
                            Assert.Equal({"User", "Job", "xTime"}, t.dgv1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name))
                            ' The print grid must hold one row for each row the main window's
                            ' binding source currently shows.
                            Assert.Equal(Main().BindingSource1.Count, t.dgv1.Rows.Count)
                            ' The first cell is compared as text with the xTime field of the main
                            ' window's first row.
                            Assert.Equal(CType(Main().BindingSource1(0), DataRowView)("xTime").ToString(), t.dgv1.Rows(0).Cells("xTime").Value)
                            Assert.True(t.PrintDocument1.DefaultPageSettings.Landscape)
                            ' The preview count is stored and the counter reset, so three preview
                            ' pages, for example, must give exactly three printed pages.
                            previewed = pages
                            pages = 0
                            t.ButtonItem_Print.RaiseClick()
                        End Sub,
                        Use(Of PrintPreviewDialog)(Sub(p) p.Close())))
        Finally
            ' The reset runs even when Run throws, because these flags are shared with every later
            ' test.
            Form1.PrintingFlag_MitarbeiterID = False
            Form1.PrintingFlag_Job = False
            Form1.PrintingFlag_xTime1 = False
        End Try
        Assert.True(previewed > 0)
        Assert.Equal(previewed, pages)
        Assert.Equal(jobs + 1, PrinterJobs().Length)
    End Sub

    <Fact>
    Public Sub ExportWritesXmlAndCsvWithSemicolonOrTab()
        ' The two CSV exports get separate files so each separator can be checked on its own.
        Dim xml As String = TempFile(".xml"), semi As String = TempFile(".csv"), tab As String = TempFile(".csv")
        Dim rows As Integer = 0
        ' Each export takes a file dialog answered by Choose and then one box answered with OK;
        ' Run fails if any of these answers is left over.
        Run(Sub(m) m.MetroTileItem2.RaiseClick(),
            InAdmin(Sub(t)
                        t.ButtonItem_ExportXml.RaiseClick()
                        t.ButtonItem_SaveXlsSemi.RaiseClick()
                        t.ButtonItem_SavelXlsTab.RaiseClick()
                        ' The count is read inside the step because the admin window is disposed
                        ' once it closes.
                        rows = t.DataGridViewX1.Rows.Count
                    End Sub,
                    Choose(xml), Press(DialogResult.OK), Choose(semi), Press(DialogResult.OK), Choose(tab), Press(DialogResult.OK)))
        Dim saved As New DataSet
        saved.ReadXml(xml)
        ' Select() without a filter skips deleted rows, so the saved Data1 table must hold every
        ' live row.
        Assert.Equal(Form1.DT1.Select().Length, saved.Tables("Data1").Rows.Count)
        ' The semicolon file must have as many lines as the grid's Rows.Count.
        Assert.Equal(rows, File.ReadAllLines(semi).Length)
        ' TIME between two semicolons shows the Type values are written as separate fields.
        Assert.Contains(";TIME;", File.ReadAllText(semi))
        Assert.Contains(vbTab & "TIME" & vbTab, File.ReadAllText(tab))
    End Sub

    <Fact>
    Public Sub RawDataIsFilteredByTypeUserDateAndMarksAndTheFilterSwitchesOff()
        ' Starting first ensures DT1 holds the demo data before its rows are counted.
        Start()
        Dim count As Integer = Form1.DT1.Select().Length
        ' The answers after the admin window follow the order of the clicks: the table window, a
        ' type input box, a user input box, a date dialog, then one Yes.
        Run(Sub(m) m.MetroTileItem2.RaiseClick(),
            InAdmin(Sub(t) t.ButtonItem11.RaiseClick(),
                    Use(Of Form3_Tabelle)(Sub(f)
                                              ' The function re-reads the binding source on each
                                              ' call, so it reflects the filter that is active at
                                              ' that moment.
                                              Dim shown = Function() f.BindingSource1.Cast(Of DataRowView)().ToList()
                                              f.ButtonItem_xxType.RaiseClick()
                                              Assert.True(shown().All(Function(r) CStr(r("Type")) = "TIME"))
                                              Assert.True(f.SwitchButton_Filter.Value)
                                              f.ButtonItem_xxPersID.RaiseClick()
                                              ' The pattern 100% typed below must leave only users
                                              ' whose id begins with 100.
                                              Assert.True(shown().All(Function(r) CStr(r("User")).StartsWith("100")))
                                              f.ButtonItem_xxTimeStamp.RaiseClick()
                                              Assert.Equal(2, shown().Count)
                                              Assert.True(shown().All(Function(r) CDate(r("DateStart")).Date = #12/1/2026#))
                                              ' Switching the filter off must show all counted
                                              ' rows again and change the label.
                                              f.SwitchButton_Filter.Value = False
                                              Assert.Equal(count, f.BindingSource1.Count)
                                              Assert.Equal("NO Filter", f.Label_Filter.Text)
                                              f.BindingSource1.Position = 0
                                              f.DataGridViewX1.ClearSelection()
                                              ' Two rows are selected so that ButtonItem6 narrows
                                              ' the view to exactly those two rows.
                                              f.DataGridViewX1.Rows(0).Selected = True
                                              f.DataGridViewX1.Rows(1).Selected = True
                                              f.ButtonItem6.RaiseClick()
                                              Assert.Equal(2, f.BindingSource1.Count)
                                              f.SwitchButton_Filter.Value = False
                                              Assert.Empty(Form1.DT1.Select("Mark1Intern = 'MRK'"))
                                              ' A row added straight to DT1 must then show in the
                                              ' unfiltered grid; Single fails unless exactly one
                                              ' EXTRA row is shown.
                                              Dim extra = Form1.DT1.Rows.Add()
                                              extra("Type") = "EXTRA"
                                              f.DataGridViewX1.ClearSelection()
                                              f.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Type").Value) = "EXTRA").Selected = True
                                              f.BindingNavigatorDeleteItem.RaiseClick()
                                              ' Deleting through the navigator must remove the row
                                              ' from DT1 itself, bringing the live count back to
                                              ' its start value.
                                              Assert.Equal(count, Form1.DT1.Select().Length)
                                              ' Closing the table window lets the admin step go on
                                              ' and close the admin window.
                                              f.Close()
                                          End Sub),
                    Use(Of Form_Input_Box)(Sub(b)
                                               Assert.True(b.ComboBox1.Visible)
                                               Assert.Contains("JOB", b.ComboBox1.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
                                               b.ComboBox1.Text = "TIME"
                                               b.ButtonX_OK.PerformClick()
                                           End Sub),
                    Use(Of Form_Input_Box)(Sub(b)
                                               b.ComboBox1.Text = "100%"
                                               b.ButtonX_OK.PerformClick()
                                           End Sub),
                    Use(Of From_Datum)(Sub(d)
                                           d.DateTimeInput1.Value = #12/1/2026#
                                           d.DateTimeInput2.Value = #12/1/2026#
                                           d.ButtonX_OK.PerformClick()
                                       End Sub),
                    Press(DialogResult.Yes)))
    End Sub

End Class
