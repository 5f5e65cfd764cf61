Public Class Form_Input_Box

    ''' <summary>
    ''' Shows the box with the header as caption and returns the value entered. With suggestions set
    ''' the value is chosen or typed in ComboBox1, which the caller has filled with suggestions, and
    ''' TextBoxX1's text stands there in advance.
    ''' </summary>
    Public Function start(header As String, suggestions As Boolean) As String
        Me.Text = header
        ComboBox1.Visible = suggestions
        TextBoxX1.Visible = Not suggestions
        If suggestions Then ComboBox1.Text = TextBoxX1.Text
        Me.ShowDialog()
        Return If(suggestions, ComboBox1.Text, TextBoxX1.Text)
    End Function

End Class
