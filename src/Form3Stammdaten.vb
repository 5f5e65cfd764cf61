''' <summary>
''' Edits a record through a navigator attached to Form1.BindingSource_Name, with text boxes for id,
''' name, RFID, message and a picture file path. The picture box follows the path text box: each
''' change of that text reloads the image, and both the view button and a double-click on the
''' picture open the file with the shell. The exit button fills an empty RFID and returns OK to the
''' caller.
''' </summary>
Public Class Form3Stammdaten

    Public PictureFile As String = ""
    ''' <summary>
    ''' When True, the id box accepts only digits and control keys; otherwise every key passes.
    ''' </summary>
    Public AddFlag As Boolean = False

    Private Sub Form3Stammdaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The navigator shares Form1's binding source object, so moving the position here also
        ' moves the current record seen by Form1.
        BindingNavigatorEx1.BindingSource = Form1.BindingSource_Name
    End Sub

    Private Sub TB_Id_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Id.KeyPress
        If AddFlag Then
            ' Control characters such as Backspace still pass so the entry stays editable; setting
            ' Handled drops the rejected key.
            If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
                MessageBox.Show("Nur Ziffern erlaubt!")
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub ButtonX_Exit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX_Exit.Click
        ' An empty RFID takes the id, e.g. id "42" gives RFID "42" before the dialog closes with
        ' OK.
        If String.IsNullOrEmpty(TB_RFID.Text) Then
            TB_RFID.Text = TB_Id.Text
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BT_PictureView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PictureView.Click
        Dim FileName As String = TB_PictureFile.Text
        Try
            System.Diagnostics.Process.Start(FileName)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & FileName, "Picture Box", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BT_PictureSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PictureSet.Click
        Dim pbd As New OpenFileDialog()

        With pbd
            .Filter = "Pictures (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
        End With

        If pbd.ShowDialog = DialogResult.OK Then
            Try
                ' Setting this text already raises TB_PictureFile_TextChanged, which disposes and
                ' loads the image; the block below repeats that load.
                TB_PictureFile.Text = pbd.FileName
            Catch ex As Exception

            End Try
            Try
                If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
                PictureBox1.Image = Image.FromFile(TB_PictureFile.Text)
            Catch ex As Exception
                PictureBox1.Image = Nothing
            End Try
        End If

    End Sub

    Private Sub BT_PictureDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_PictureDel.Click
        ' Clearing the text then runs TextChanged, whose load of an empty path fails and leaves
        ' the box empty.
        PictureBox1.Image = Nothing
        TB_PictureFile.Text = ""
    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        Dim FileName As String = TB_PictureFile.Text
        Try
            System.Diagnostics.Process.Start(FileName)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & FileName, "Picture Box", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TB_PictureFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_PictureFile.TextChanged
        Try
            ' The picture shown before is released, so its file is not kept open.
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            ' Any failed load, such as an empty path, a missing file or a non-image, ends in the
            ' catch, so the box shows nothing instead of an error.
            PictureBox1.Image = Image.FromFile(TB_PictureFile.Text)
        Catch ex As Exception
            PictureBox1.Image = Nothing
        End Try
    End Sub

    Private Sub CheckBoxX_IdLocked_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX_IdLocked.CheckedChanged
        Select Case CheckBoxX_IdLocked.Checked
            Case False
                TB_Id.Enabled = True
                TB_Id.Focus()

            Case True
                TB_Id.Enabled = False
        End Select
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Each Undo reverts only that text box's last edit.
        TB_Id.Undo()
        TB_Name1.Undo()
        TB_RFID.Undo()
        TB_Message1.Undo()
    End Sub
End Class
