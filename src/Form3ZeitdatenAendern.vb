''' <summary>
''' Form whose exit button closes it and reports OK to the caller.
''' </summary>
Public Class Form3ZeitdatenAendern

    Private Sub Form3ZeitdatenAendern_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub ButtonX_Exit_Click(sender As Object, e As EventArgs) Handles ButtonX_Exit.Click

        ' Set first, because otherwise closing a modal dialog reports Cancel.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub
End Class
