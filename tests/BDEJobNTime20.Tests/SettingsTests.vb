''' <summary>
''' Tests of settings stored in the ini file beside the data file, AES protection of saves, the
''' password coding and logging at exit. The settings test edits the admin window and Form_Setup,
''' then reads the written ini lines. It then blanks the shared values in memory and reopens the
''' admin area to show they are read back. The AES tests save through the program and call AE_Secure
''' directly, and they reach the private OpenFile method by reflection. The tests that switch shared
''' Form1 fields reset them in Finally blocks, because later tests share the one running program.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsAreSavedToTheIniFileAndReadBackWhenTheAdminAreaOpens()
        ' The ini name is the data file name plus .ini, for example DemoData.XML.ini. It is read
        ' inside the step because the name sits in a label.
        Dim ini As String = Nothing
        Try
            Run(Sub(m)
                    ini = m.LabelDataFile.Text & ".ini"
                    m.MetroTileItem2.RaiseClick()
                End Sub,
                InAdmin(Sub(t)
                            ' The width is set before the settings are saved, so 222 must come
                            ' back after the admin area reopens.
                            t.DataGridViewX1.Columns("Job").Width = 222
                            t.ButtonItem_Settings.RaiseClick()
                            ' Header and visibility must already apply once Form_Setup closes,
                            ' before any reload.
                            Assert.Equal("Info", t.DataGridViewX1.Columns("xInfo1").HeaderText)
                            Assert.False(t.DataGridViewX1.Columns("xInfo1").Visible)
                        End Sub,
                        Use(Of Form_Setup)(Sub(s)
                                               Assert.Equal("Drucken Job", s.CB_PrintJob.Text)
                                               s.CB_PrintJob.Checked = True
                                               s.TextBoxX_Password.Text = "pw1"
                                               Dim row = s.dgvKonfig.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("ColFeldname").Value) = "xInfo1")
                                               row.Cells("ColHeadertext").Value = "Info"
                                               row.Cells("ColVisible").Value = False
                                               ' Exit ends the setup dialog; the OK answer that
                                               ' follows is for the one message box it leaves.
                                               s.ButtonX_Exit.PerformClick()
                                           End Sub),
                        Press(DialogResult.OK)))
            Dim lines As String() = File.ReadAllLines(ini)
            ' The password is stored coded with SimpleString2Code, not as typed.
            Assert.Contains("Administration: " & AE_Secure.SimpleString2Code("pw1"), lines)
            Assert.Contains("PrintJob: True", lines)
            ' COLUMN lines are colon-separated, so only the field, header and visible part is
            ' matched.
            Assert.Contains(lines, Function(l) l.StartsWith("COLUMN: ") AndAlso l.Contains(":xInfo1:Info:False:"))
            ' Blanking the flag and setting the password in memory forces the reopened admin area
            ' to take its values from the ini. InAdmin reads the password when it is called, so
            ' pw1 is typed.
            Form1.PrintingFlag_Job = False
            Form1._GBAdminPassword = "pw1"
            Run(Sub(m) m.MetroTileItem2.RaiseClick(),
                InAdmin(Sub(t)
                            Assert.True(Form1.PrintingFlag_Job)
                            Assert.Equal("pw1", Form1._GBAdminPassword)
                            t.SuperTabControl1.SelectedTabIndex = 1
                            Dim info = t.DataGridViewX1.Columns("xInfo1")
                            Assert.Equal({"Info", "False", "222"}, {info.HeaderText, CStr(info.Visible), CStr(t.DataGridViewX1.Columns("Job").Width)})
                        End Sub))
        Finally
            File.Delete(ini)
            Form1.PrintingFlag_Job = False
            Form1._GBAdminPassword = ""
        End Try
    End Sub

    <Fact>
    Public Sub AesProtectionEncryptsTheSavesAndTheNextOpenNeedsThePassword()
        Dim data As String = TempFile(".xml"), plain As String = TempFile(".xml")
        Dim before As String = Nothing
        ' The step points the data file at a new temp path and turns protection on in the admin
        ' area with the password geheim. After the admin window closes, it saves through the main
        ' window.
        Run(Sub(m)
                before = m.LabelDataFile.Text
                m.LabelDataFile.Text = data
                m.MetroTileItem2.RaiseClick()
                m.ButtonItem_SaveXls.RaiseClick()
            End Sub,
            InAdmin(Sub(t) t.ButtonItem3.RaiseClick(), Press(DialogResult.Yes), Type("geheim"), Press(DialogResult.OK)))
        ' Saving under protection leaves a marker file named after the data file plus .AES.
        Assert.True(File.Exists(data & ".AES"))
        Dim encrypted As Byte() = File.ReadAllBytes(data)
        Assert.False(Text.Encoding.ASCII.GetString(encrypted).Contains("<NewDataSet>"))
        ' The key is Form1.KeyAddon followed by the typed password.
        Assert.True(AE_Secure.DecryptFile(data, plain, Form1.KeyAddon & "geheim", 4096))
        Assert.Contains("<Data1>", File.ReadAllText(plain))
        Dim openFile As Reflection.MethodInfo = GetType(Form1).GetMethod("OpenFile", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim rows As Integer = Form1.DT1.Rows.Count, names As Integer = Form1.DT_Names.Rows.Count, current As Integer = Form1.DT1.Select().Length, staff As Integer = Form1.DT_Names.Select().Length
        Try
            ' A wrong password makes OpenFile return False. The error box follows the input box,
            ' so it is second in Seen.
            Run(Sub(m) Assert.False(CBool(openFile.Invoke(m, Nothing))), Type("falsch"), Press(DialogResult.OK))
            Assert.Contains("Eingabe fehlerhaft!", Seen(1))
            Assert.Equal(encrypted, File.ReadAllBytes(data))
            Assert.Equal(rows, Form1.DT1.Rows.Count)
            ' Opening appends the file's rows to the rows already loaded, so 12 live rows, for
            ' example, become 24.
            Run(Sub(m) Assert.True(CBool(openFile.Invoke(m, Nothing))), Type("geheim"))
            Assert.Equal(2 * current, Form1.DT1.Select().Length)
            Assert.Equal(2 * staff, Form1.DT_Names.Select().Length)
            Dim temp As String = Path.GetTempPath() & "jobntime.tmp"
            Assert.False(File.Exists(temp))
            ' A temp file that cannot be written is not encrypted into the data file.
            File.WriteAllText(temp, "alt")
            ' The read handle shares only reading, so the save cannot write the temp file, and the
            ' data file must stay byte for byte as before.
            Using held As New FileStream(temp, FileMode.Open, FileAccess.Read, FileShare.Read)
                Run(Sub(m) Do_Speichern(False))
            End Using
            File.Delete(temp)
            Assert.Equal(encrypted, File.ReadAllBytes(data))
        Finally
            ' Rows from the index of the old count onward are removed on the program's thread,
            ' undoing the appended open.
            Run(Sub(m)
                    While Form1.DT1.Rows.Count > rows
                        Form1.DT1.Rows.RemoveAt(rows)
                    End While
                    While Form1.DT_Names.Rows.Count > names
                        Form1.DT_Names.Rows.RemoveAt(names)
                    End While
                    m.LabelDataFile.Text = before
                    Form1._AESPassword = ""
                End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub EncryptedFilesOpenOnlyWithTheirPasswordAndNothingIsWrittenOtherwise()
        Dim source As String = TempFile(".txt"), coded As String = TempFile(".aes"), target As String = TempFile(".txt")
        ' There are 500 lines with umlauts, so the round trip covers longer, non-ASCII content.
        Dim text As String = String.Join(vbCrLf, Enumerable.Range(1, 500).Select(Function(i) "Zeile " & i & " äöü"))
        File.WriteAllText(source, text)
        Assert.True(AE_Secure.EncryptFile(source, coded, "pw", 64))
        ' A wrong password, and a file that was never encrypted, must both fail without creating
        ' the target file.
        Assert.False(AE_Secure.DecryptFile(coded, target, "falsch", 64))
        Assert.False(File.Exists(target))
        Assert.False(AE_Secure.DecryptFile(source, target, "pw", 64))
        Assert.False(File.Exists(target))
        Assert.True(AE_Secure.DecryptFile(coded, target, "pw", 64))
        Assert.Equal(text, File.ReadAllText(target))
    End Sub

    <Fact>
    Public Sub PasswordCodingRoundTripsAndHoldsNoColonOrLineBreak()
        ' The empty text and a text holding a colon, a line break and non-ASCII letters must all
        ' decode back to the same text. The code must hold no colon or line feed, since ini lines
        ' are colon-separated.
        For Each text As String In {"", "geheim", "a:b" & vbCrLf & "Größe"}
            Dim code As String = AE_Secure.SimpleString2Code(text)
            Assert.DoesNotContain(":", code)
            Assert.DoesNotContain(vbLf, code)
            Assert.Equal(text, AE_Secure.SimpleStringDecode(code))
        Next
        Assert.NotEqual("geheim", AE_Secure.SimpleString2Code("geheim"))
    End Sub

    <Fact>
    Public Sub LogStartStopWritesASoftwareExitRecord()
        ' Start runs first so the row count is taken after the data is loaded.
        Start()
        ' Cancelling FormClosing keeps the program, which later tests share, running through Exit.
        Dim keepOpen As FormClosingEventHandler = Sub(s, e) e.Cancel = True
        Dim rows As Integer = Form1.DT1.Rows.Count
        Dim before As String = Nothing
        Form1.LogStartStop = True
        Try
            Run(Sub(m)
                    before = m.LabelDataFile.Text
                    ' A temp data file keeps anything written at exit away from the demo file.
                    m.LabelDataFile.Text = TempFile(".xml")
                    AddHandler m.FormClosing, keepOpen
                    m.ButtonItem_Exit.RaiseClick()
                    RemoveHandler m.FormClosing, keepOpen
                    m.LabelDataFile.Text = before
                End Sub)
        Finally
            Form1.LogStartStop = False
        End Try
        ' The log record is the first row added after the counted rows; tester is the user that
        ' Start logs in.
        Dim logged As DataRow = Form1.DT1.Rows(rows)
        Assert.Equal({"Software Exit", "tester"}, {logged("Job"), logged("User")})
    End Sub

End Class
