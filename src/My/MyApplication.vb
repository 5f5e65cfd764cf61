Namespace My

    ' Starts the program with Form1 as its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BDE_JobNTime20.Form1
        End Sub

    End Class

End Namespace
