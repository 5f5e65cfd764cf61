''' <summary>
''' Tests of the start sequence that Ui.Start runs, of the login dialog's checks and of reading the
''' ini settings at start. Seen holds every dialog of a step in opening order, so the opened dialog
''' itself is entry 0 and its message boxes follow it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsLoginThenOpensDemoDataInDemoMode()
        Run(Sub(m)
                Assert.Same(m, BDE_JobNTime20.My.MyProject.Application.ApplicationContext.MainForm)
                Assert.Equal("tester", m.TextBoxUser.Text)
                Assert.True(m.PanelDemo.Visible)
                Assert.Equal("DemoData.XML", m.LabelDataFile.Text)
                Assert.True(Form1.DT1.Rows.Count >= 5)
                ' The job list is named after the data file plus .job.txt; Ui.Start waits for this
                ' name to change.
                Assert.Equal("DemoData.XML.job.txt", Form1._FileJobList)
                Assert.Contains("Reparatur", Form1._GBListeJobList.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub LoginWarnsOnAnEmptyNameTurnsDebugModeOnForAdminAndRefusesAWrongProductId()
        ' The login dialog is opened by hand. Its two message boxes take the two OK answers.
        Run(Sub(m) Call New Form_User().ShowDialog(),
            Use(Of Form_User)(Sub(f)
                                  f.TextBoxUser.Text = "Admin"
                                  Assert.True(Main().Button_DebugMode.Checked)
                                  ' Leaving the emptied name box for the password box raises the
                                  ' empty-name warning.
                                  f.TextBoxUser.Text = ""
                                  f.TextBoxUser.Focus()
                                  f.TextBoxX_Password.Focus()
                                  f.TextBoxUser.Text = "tester"
                                  Assert.False(Main().Button_DebugMode.Checked)
                                  ' The entered id must be refused, which raises the license error
                                  ' box.
                                  f.TextBoxX_License.Text = "XX00-7000-0007-0000"
                                  f.BT_SaveId.PerformClick()
                              End Sub),
            Press(DialogResult.OK), Press(DialogResult.OK))
        Assert.Contains("Bitte einen Usernamen eingeben!", Seen(1))
        Assert.Contains("License ERROR!", Seen(2))
    End Sub

    <Fact>
    Public Sub StartReadsTheSettingsBesideTheDataFileWithoutErrorsInDebugModeAndNamesItsFolder()
        ' The temp name without an extension serves as a folder.
        Dim folder As String = TempFile("")
        Dim data As String = Path.Combine(folder, "zeiten.xml")
        Directory.CreateDirectory(folder)
        ' The ini turns LogStartStop on and stores the admin password coded, so the start must log
        ' and must load the password.
        File.WriteAllLines(data & ".ini", {"[01 Table]", "COLUMN: 00:Index:Nr:True:40", "[04 Addon]", "LogStartStop: True", "Administration: " & AE_Secure.SimpleString2Code("pw2")})
        Dim rows As Integer = 0, before As String = Nothing, dataPath As String = Nothing
        Try
            Run(Sub(m)
                    rows = Form1.DT1.Rows.Count
                    before = m.LabelDataFile.Text
                    dataPath = Form1._DataPath
                    ' The start handler is invoked by reflection to run the start again: login as
                    ' admin, a new file at data, then four boxes. After the handler returns, the
                    ' data path button adds one more box.
                    GetType(Form1).GetMethod("Form1_Shown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {m, EventArgs.Empty})
                    m.ButtonItem_DataPath.RaiseClick()
                End Sub,
                Use(Of Form_User)(Sub(f)
                                      f.TextBoxUser.Text = "admin"
                                      f.ButtonX1.PerformClick()
                                  End Sub),
                Use(Of Form_Open)(Sub(f) f.ButtonX_NewFile.PerformClick()), Choose(data),
                Press(DialogResult.OK), Press(DialogResult.OK), Press(DialogResult.OK), Press(DialogResult.OK))
            Assert.Equal("pw2", Form1._GBAdminPassword)
            ' The first row added after the old count is the start record for admin.
            Assert.Equal({"Software Start", "admin"}, {Form1.DT1.Rows(rows)("Job"), Form1.DT1.Rows(rows)("User")})
            Assert.Equal(": Konfiguration geladen", Seen(5))
            Assert.Equal("DataBase Path: " & folder, Seen(6))
        Finally
            ' Undoes the rerun start: removes the added rows and restores the file name, user,
            ' debug mode, job list, data path, logging and password.
            Run(Sub(m)
                    While Form1.DT1.Rows.Count > rows
                        Form1.DT1.Rows.RemoveAt(rows)
                    End While
                    m.LabelDataFile.Text = before
                    m.TextBoxUser.Text = "tester"
                    m.Button_DebugMode.Checked = False
                    Form1._FileJobList = before & ".job.txt"
                    Form1._DataPath = dataPath
                    Form1.LogStartStop = False
                    Form1._GBAdminPassword = ""
                End Sub)
        End Try
    End Sub

End Class
