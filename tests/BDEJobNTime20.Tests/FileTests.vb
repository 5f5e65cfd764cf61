''' <summary>
''' Tests the recent-files dialog and saving. In Form_Open, opening a marked path that does not
''' exist drops it from the list after a Yes answer, and New File makes the chosen path the data
''' file and the first line of Form1.RecentFiles_Filename, with no blank lines. ButtonX1 empties the
''' list and deletes that file but leaves PreOpen.TXT. Quick save writes DT1 as windows-1252 XML and
''' the staff table to the path plus ".user.txt"; the XML is deleted after it, so the file read at
''' the end is written by Exit, while a FormClosing handler keeps the form open.
''' </summary>
Public Class FileTests

    <Fact>
    Public Sub OpenDialogOffersToRemoveAMissingFileAndOpensANewOne()
        Dim missing As String = TempFile(".xml"), neu As String = TempFile(".xml"), before As String = Nothing
        Run(Sub(m)
                before = m.LabelDataFile.Text
                Call New Form_Open().ShowDialog()
                Assert.Equal(neu, m.LabelDataFile.Text)
                m.LabelDataFile.Text = before
            End Sub,
            Use(Of Form_Open)(Sub(f)
                                  f.ListBox1.Items.Insert(0, missing)
                                  f.ListBox1.SelectedIndex = 0
                                  f.ButtonX_OpenMarked.PerformClick()
                                  Assert.DoesNotContain(missing, f.ListBox1.Items.Cast(Of String)())
                                  f.ButtonX_NewFile.PerformClick()
                              End Sub),
            Press(DialogResult.Yes), Choose(neu))
        Assert.Equal(neu, File.ReadAllLines(Form1.RecentFiles_Filename)(0))
        Assert.DoesNotContain("", File.ReadAllLines(Form1.RecentFiles_Filename))
    End Sub

    <Fact>
    Public Sub OpenDialogOpensTheMarkedFileAndClearsTheList()
        Dim existing As String = TempFile(".xml"), before As String = Nothing
        File.WriteAllText(existing, "")
        File.WriteAllText("PreOpen.TXT", "")
        Run(Sub(m)
                before = m.LabelDataFile.Text
                Call New Form_Open().ShowDialog()
                Assert.Equal(existing, m.LabelDataFile.Text)
                m.LabelDataFile.Text = before
                Call New Form_Open().ShowDialog()
            End Sub,
            Use(Of Form_Open)(Sub(f)
                                  f.ListBox1.Items.Insert(0, existing)
                                  f.ListBox1.SelectedIndex = 0
                                  f.ButtonX_OpenMarked.PerformClick()
                              End Sub),
            Use(Of Form_Open)(Sub(f)
                                  Assert.Equal(existing, f.ListBox1.Items(0))
                                  f.ButtonX1.PerformClick()
                                  Assert.Equal(0, f.ListBox1.Items.Count)
                                  f.Close()
                              End Sub),
            Press(DialogResult.Yes))
        Assert.False(File.Exists(Form1.RecentFiles_Filename))
        Assert.True(File.Exists("PreOpen.TXT"))
        File.Delete("PreOpen.TXT")
    End Sub

    <Fact>
    Public Sub QuickSaveAndExitWriteTheTablesAsXmlAndKeepTheUserId()
        Dim data As String = TempFile(".xml")
        Dim keepOpen As FormClosingEventHandler = Sub(s, e) e.Cancel = True
        Run(Sub(m)
                Dim before As String = m.LabelDataFile.Text
                m.LabelDataFile.Text = data
                m.ButtonItem_SaveXls.RaiseClick()
                File.Delete(data)
                AddHandler m.FormClosing, keepOpen
                m.ButtonItem_Exit.RaiseClick()
                RemoveHandler m.FormClosing, keepOpen
                m.LabelDataFile.Text = before
                Assert.Equal("tester", BDE_JobNTime20.My.MySettings.Default.UserId)
                m.ButtonItem_DataPath.RaiseClick()
            End Sub,
            Press(DialogResult.OK), Press(DialogResult.OK), Press(DialogResult.OK))
        Assert.Contains("Daten gespeichert in: " & data, Seen(0))
        Assert.Equal("DataBase Path: " & Form1._DataPath, Seen(2))
        Dim xml As String = File.ReadAllText(data, Text.Encoding.GetEncoding(1252))
        Assert.StartsWith("<?xml version=""1.0"" encoding=""windows-1252""?>", xml, StringComparison.OrdinalIgnoreCase)
        Dim saved As New DataSet
        saved.ReadXml(data)
        Assert.Equal(Form1.DT1.Select().Length, saved.Tables("Data1").Rows.Count)
        saved = New DataSet
        saved.ReadXml(data & ".user.txt")
        Assert.Equal(Form1.DT_Names.Rows.Count, saved.Tables("UserName").Rows.Count)
    End Sub

End Class
