Public Class Form_Input_Box

    ''' <summary>
    ''' Shows the box with the header as caption and returns the value entered. With flag set the
    ''' value is chosen or typed in ComboBox1, which the caller has filled with suggestions, and
    ''' TextBoxX1's text stands there in advance.
    ''' </summary>
    Public Function start(header As String, flag As Boolean) As String
        Me.Text = header
        ComboBox1.Visible = flag
        TextBoxX1.Visible = Not flag
        If flag Then ComboBox1.Text = TextBoxX1.Text
        Me.ShowDialog()
        Return If(flag, ComboBox1.Text, TextBoxX1.Text)
    End Function

End Class
