Partial Public Class Form1A_Table
    Inherits System.Windows.Forms.Form

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click

        Dim tmp As String

        If Form1.SecurityMode1 = False Then
            MessageBox.Show("Zusatz Modul nicht vorhanden oder nicht archiviert!", sender.text, _
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Exit Sub

        End If

        ' The .AES file next to the data file marks encryption as already active, so a second
        ' activation is refused.
        If System.IO.File.Exists(LabelDataFile.Text & ".AES") Then
            MessageBox.Show("Security Mode Verschlüsselung für diese Datei bereits aktiviert!" & vbCrLf & _
                             LabelDataFile.Text & ".AES",
                            sender.text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Exit Sub
        End If

        Dim Result As New DialogResult

        Result = MessageBox.Show("Security Verschlüsselung aktivieren für: " & vbCrLf & vbCrLf & LabelDataFile.Text,
                                 sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Result = Windows.Forms.DialogResult.Yes Then
            tmp = InputBox("Bitte Security Password für diese Datei eingeben:", LabelDataFile.Text)

            ' InputBox returns an empty string on Cancel, so nothing is written then.
            If Not String.IsNullOrEmpty(tmp) Then
                ' The marker holds one tab-separated line with the current time, the user name
                ' from Form1 and the machine name.
                System.IO.File.WriteAllText(LabelDataFile.Text & ".AES",
                                                DateTime.Now.ToString & vbTab & Form1.TextBoxUser.Text & vbTab & Environment.MachineName.ToString)

                ' The password is kept in Form1's field only, not in the marker file.
                Form1._AESPassword = tmp

                MessageBox.Show("AES Security Verschlüsselung nun gestartet. Die Verschlüsselung wird beim nächsten Öffnen der Datei verwendet!",
                                sender.text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If

    End Sub

End Class
