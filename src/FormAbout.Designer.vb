<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAbout
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX_Name = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelX_Name
        '
        Me.LabelX_Name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelX_Name.Name = "LabelX_Name"
        Me.LabelX_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Exit.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(360, 40)
        Me.ButtonX_Exit.Text = "OK"
        '
        'FormAbout
        '
        Me.AcceptButton = Me.ButtonX_Exit
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.LabelX_Name)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Info"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX_Name As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
End Class
