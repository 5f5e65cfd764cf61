''' <summary>
''' Fills the name label with the program header and version when the form loads.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelX_Name.Text = Class_Texte.t_SWHeader & vbCrLf & "Version " & Class_Texte.t_version
    End Sub

End Class
