<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Input_Box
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
        Me.TbInfo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ButtonX_OK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Cancel = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'TbInfo
        '
        Me.TbInfo.Location = New System.Drawing.Point(12, 12)
        Me.TbInfo.Multiline = True
        Me.TbInfo.Name = "TbInfo"
        Me.TbInfo.ReadOnly = True
        Me.TbInfo.Size = New System.Drawing.Size(360, 50)
        Me.TbInfo.TabStop = False
        Me.TbInfo.Visible = False
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 70)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(360, 20)
        Me.TextBoxX1.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(12, 70)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(360, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Visible = False
        '
        'ButtonX_OK
        '
        Me.ButtonX_OK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonX_OK.Location = New System.Drawing.Point(216, 100)
        Me.ButtonX_OK.Name = "ButtonX_OK"
        Me.ButtonX_OK.Size = New System.Drawing.Size(75, 25)
        Me.ButtonX_OK.TabIndex = 2
        Me.ButtonX_OK.Text = "OK"
        '
        'ButtonX_Cancel
        '
        Me.ButtonX_Cancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX_Cancel.Location = New System.Drawing.Point(297, 100)
        Me.ButtonX_Cancel.Name = "ButtonX_Cancel"
        Me.ButtonX_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.ButtonX_Cancel.TabIndex = 3
        Me.ButtonX_Cancel.Text = "Abbrechen"
        '
        'Form_Input_Box
        '
        Me.AcceptButton = Me.ButtonX_OK
        Me.CancelButton = Me.ButtonX_Cancel
        Me.ClientSize = New System.Drawing.Size(384, 137)
        Me.Controls.Add(Me.TbInfo)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ButtonX_OK)
        Me.Controls.Add(Me.ButtonX_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Input_Box"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Eingabe"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TbInfo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonX_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Cancel As DevComponents.DotNetBar.ButtonX
End Class
