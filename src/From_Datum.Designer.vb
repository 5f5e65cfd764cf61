<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class From_Datum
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
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.DateTimeInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.DateTimeInput2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ButtonX_OK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Cancel = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 14)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 20)
        Me.LabelX1.Text = "Von:"
        '
        'DateTimeInput1
        '
        Me.DateTimeInput1.AllowEmptyState = False
        Me.DateTimeInput1.Location = New System.Drawing.Point(80, 12)
        Me.DateTimeInput1.Name = "DateTimeInput1"
        Me.DateTimeInput1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimeInput1.TabIndex = 0
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(12, 44)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(60, 20)
        Me.LabelX2.Text = "Bis:"
        '
        'DateTimeInput2
        '
        Me.DateTimeInput2.AllowEmptyState = False
        Me.DateTimeInput2.Location = New System.Drawing.Point(80, 42)
        Me.DateTimeInput2.Name = "DateTimeInput2"
        Me.DateTimeInput2.Size = New System.Drawing.Size(150, 20)
        Me.DateTimeInput2.TabIndex = 1
        '
        'ButtonX_OK
        '
        Me.ButtonX_OK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonX_OK.Location = New System.Drawing.Point(74, 76)
        Me.ButtonX_OK.Name = "ButtonX_OK"
        Me.ButtonX_OK.Size = New System.Drawing.Size(75, 25)
        Me.ButtonX_OK.TabIndex = 2
        Me.ButtonX_OK.Text = "OK"
        '
        'ButtonX_Cancel
        '
        Me.ButtonX_Cancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Cancel.Location = New System.Drawing.Point(155, 76)
        Me.ButtonX_Cancel.Name = "ButtonX_Cancel"
        Me.ButtonX_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.ButtonX_Cancel.TabIndex = 3
        Me.ButtonX_Cancel.Text = "Abbrechen"
        '
        'From_Datum
        '
        Me.AcceptButton = Me.ButtonX_OK
        Me.CancelButton = Me.ButtonX_Cancel
        Me.ClientSize = New System.Drawing.Size(244, 113)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.DateTimeInput1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.DateTimeInput2)
        Me.Controls.Add(Me.ButtonX_OK)
        Me.Controls.Add(Me.ButtonX_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "From_Datum"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Datum"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DateTimeInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ButtonX_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Cancel As DevComponents.DotNetBar.ButtonX
End Class
