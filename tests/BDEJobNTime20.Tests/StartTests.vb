Public Class StartTests

    <Fact>
    Public Sub StartShowsLoginThenOpensDemoDataInDemoMode()
        Run(Sub(m)
                Assert.Same(m, BDE_JobNTime20.My.MyProject.Application.ApplicationContext.MainForm)
                Assert.Equal("tester", m.TextBoxUser.Text)
                Assert.True(m.PanelDemo.Visible)
                Assert.Equal("DemoData.XML", m.LabelDataFile.Text)
                Assert.True(Form1.DT1.Rows.Count >= 5)
                Assert.Equal("DemoData.XML.job.txt", Form1._FileJobList)
                Assert.Contains("Reparatur", Form1._GBListeJobList.Cast(Of String)())
            End Sub)
    End Sub

    <Fact>
    Public Sub LoginWarnsOnAnEmptyNameTurnsDebugModeOnForAdminAndRefusesAWrongProductId()
        Run(Sub(m) Call New Form_User().ShowDialog(),
            Use(Of Form_User)(Sub(f)
                                  f.TextBoxUser.Text = "Admin"
                                  Assert.True(Main().Button_DebugMode.Checked)
                                  f.TextBoxUser.Text = ""
                                  f.TextBoxUser.Focus()
                                  f.TextBoxX_Password.Focus()
                                  f.TextBoxUser.Text = "tester"
                                  Assert.False(Main().Button_DebugMode.Checked)
                                  f.TextBoxX_License.Text = "XX00-7000-0007-0000"
                                  f.BT_SaveId.PerformClick()
                              End Sub),
            Press(DialogResult.OK), Press(DialogResult.OK))
        Assert.Contains("Bitte einen Usernamen eingeben!", Seen(1))
        Assert.Contains("License ERROR!", Seen(2))
    End Sub

End Class
