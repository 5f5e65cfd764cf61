Public Class StartTests

    <Fact>
    Public Sub StartShowsLoginThenOpensDemoDataInDemoMode()
        Run(Sub(m)
                Assert.Same(m, BDE_JobNTime20.My.MyProject.Application.ApplicationContext.MainForm)
                Assert.Equal("tester", m.TextBoxUser.Text)
                Assert.True(m.PanelDemo.Visible)
                Assert.Equal("DemoData.XML", m.LabelDataFile.Text)
                Assert.True(Form1.DT1.Rows.Count >= 5)
                Assert.Equal(3, Form1.DT_Names.Rows.Count)
                Assert.Contains("Montage", Form1._GBListeJobList.Cast(Of String)())
            End Sub)
    End Sub

End Class
