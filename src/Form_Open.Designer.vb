<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Open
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Open))
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX_NewFile = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX_SelectOpen = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX_OpenMarked = New DevComponents.DotNetBar.ButtonX
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupPanel_PreOpen = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxVoreinstellung = New System.Windows.Forms.TextBox
        Me.ButtonX_OpenExist = New DevComponents.DotNetBar.ButtonX
        Me.LabelFixed = New System.Windows.Forms.Label
        Me.GroupPanel_Demo = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX_Demo = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel_PreOpen.SuspendLayout()
        Me.GroupPanel_Demo.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.GroupPanel2.Controls.Add(Me.ButtonX_NewFile)
        Me.GroupPanel2.Controls.Add(Me.ButtonX_SelectOpen)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(11, 11)
        Me.GroupPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(372, 214)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 0
        Me.GroupPanel2.Text = "t_FILE"
        '
        'ButtonX_NewFile
        '
        Me.ButtonX_NewFile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_NewFile.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_NewFile.Image = CType(resources.GetObject("ButtonX_NewFile.Image"), System.Drawing.Image)
        Me.ButtonX_NewFile.Location = New System.Drawing.Point(70, 115)
        Me.ButtonX_NewFile.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_NewFile.Name = "ButtonX_NewFile"
        Me.ButtonX_NewFile.Size = New System.Drawing.Size(230, 28)
        Me.ButtonX_NewFile.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_NewFile.TabIndex = 1
        Me.ButtonX_NewFile.Text = "t_NEU_ANLEGEN"
        '
        'ButtonX_SelectOpen
        '
        Me.ButtonX_SelectOpen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_SelectOpen.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_SelectOpen.Image = CType(resources.GetObject("ButtonX_SelectOpen.Image"), System.Drawing.Image)
        Me.ButtonX_SelectOpen.Location = New System.Drawing.Point(70, 44)
        Me.ButtonX_SelectOpen.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_SelectOpen.Name = "ButtonX_SelectOpen"
        Me.ButtonX_SelectOpen.Size = New System.Drawing.Size(230, 28)
        Me.ButtonX_SelectOpen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_SelectOpen.TabIndex = 0
        Me.ButtonX_SelectOpen.Text = "t_SELECT"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.ButtonX_OpenMarked)
        Me.GroupPanel1.Controls.Add(Me.ListBox1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(387, 11)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(372, 214)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 1
        Me.GroupPanel1.Text = "t_RecentLastFiles"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX1.Location = New System.Drawing.Point(318, 148)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(47, 19)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.TabStop = False
        Me.ButtonX1.Text = "CLR List"
        '
        'ButtonX_OpenMarked
        '
        Me.ButtonX_OpenMarked.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_OpenMarked.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_OpenMarked.Location = New System.Drawing.Point(68, 148)
        Me.ButtonX_OpenMarked.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_OpenMarked.Name = "ButtonX_OpenMarked"
        Me.ButtonX_OpenMarked.Size = New System.Drawing.Size(230, 28)
        Me.ButtonX_OpenMarked.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_OpenMarked.TabIndex = 1
        Me.ButtonX_OpenMarked.Text = "t_MarkierteOeffnen"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(2, 23)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(364, 121)
        Me.ListBox1.TabIndex = 0
        '
        'GroupPanel_PreOpen
        '
        Me.GroupPanel_PreOpen.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_PreOpen.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.GroupPanel_PreOpen.Controls.Add(Me.TextBoxVoreinstellung)
        Me.GroupPanel_PreOpen.Controls.Add(Me.ButtonX_OpenExist)
        Me.GroupPanel_PreOpen.Controls.Add(Me.LabelFixed)
        Me.GroupPanel_PreOpen.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_PreOpen.Location = New System.Drawing.Point(11, 242)
        Me.GroupPanel_PreOpen.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel_PreOpen.Name = "GroupPanel_PreOpen"
        Me.GroupPanel_PreOpen.Size = New System.Drawing.Size(372, 103)
        Me.GroupPanel_PreOpen.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_PreOpen.Style.BackColorGradientAngle = 90
        Me.GroupPanel_PreOpen.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_PreOpen.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_PreOpen.Style.BorderBottomWidth = 1
        Me.GroupPanel_PreOpen.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_PreOpen.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_PreOpen.Style.BorderLeftWidth = 1
        Me.GroupPanel_PreOpen.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_PreOpen.Style.BorderRightWidth = 1
        Me.GroupPanel_PreOpen.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_PreOpen.Style.BorderTopWidth = 1
        Me.GroupPanel_PreOpen.Style.CornerDiameter = 4
        Me.GroupPanel_PreOpen.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_PreOpen.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_PreOpen.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_PreOpen.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel_PreOpen.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_PreOpen.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_PreOpen.TabIndex = 84
        Me.GroupPanel_PreOpen.Text = "PreOpen"
        '
        'TextBoxVoreinstellung
        '
        Me.TextBoxVoreinstellung.BackColor = System.Drawing.Color.White
        Me.TextBoxVoreinstellung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVoreinstellung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVoreinstellung.Location = New System.Drawing.Point(2, 11)
        Me.TextBoxVoreinstellung.Name = "TextBoxVoreinstellung"
        Me.TextBoxVoreinstellung.ReadOnly = True
        Me.TextBoxVoreinstellung.Size = New System.Drawing.Size(362, 20)
        Me.TextBoxVoreinstellung.TabIndex = 3
        Me.TextBoxVoreinstellung.TabStop = False
        Me.TextBoxVoreinstellung.Text = "File"
        Me.TextBoxVoreinstellung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonX_OpenExist
        '
        Me.ButtonX_OpenExist.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_OpenExist.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_OpenExist.Location = New System.Drawing.Point(68, 35)
        Me.ButtonX_OpenExist.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_OpenExist.Name = "ButtonX_OpenExist"
        Me.ButtonX_OpenExist.Size = New System.Drawing.Size(230, 28)
        Me.ButtonX_OpenExist.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_OpenExist.TabIndex = 2
        Me.ButtonX_OpenExist.TabStop = False
        Me.ButtonX_OpenExist.Text = "t_OEFFNEN"
        '
        'LabelFixed
        '
        Me.LabelFixed.AutoSize = True
        Me.LabelFixed.BackColor = System.Drawing.Color.Black
        Me.LabelFixed.ForeColor = System.Drawing.Color.White
        Me.LabelFixed.Location = New System.Drawing.Point(334, 32)
        Me.LabelFixed.Name = "LabelFixed"
        Me.LabelFixed.Size = New System.Drawing.Size(32, 13)
        Me.LabelFixed.TabIndex = 4
        Me.LabelFixed.Text = "Fixed"
        Me.LabelFixed.Visible = False
        '
        'GroupPanel_Demo
        '
        Me.GroupPanel_Demo.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Demo.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2000
        Me.GroupPanel_Demo.Controls.Add(Me.ButtonX_Demo)
        Me.GroupPanel_Demo.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Demo.Location = New System.Drawing.Point(387, 242)
        Me.GroupPanel_Demo.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel_Demo.Name = "GroupPanel_Demo"
        Me.GroupPanel_Demo.Size = New System.Drawing.Size(372, 103)
        Me.GroupPanel_Demo.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel_Demo.Style.BackColorGradientAngle = 90
        Me.GroupPanel_Demo.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel_Demo.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Demo.Style.BorderBottomWidth = 1
        Me.GroupPanel_Demo.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel_Demo.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Demo.Style.BorderLeftWidth = 1
        Me.GroupPanel_Demo.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Demo.Style.BorderRightWidth = 1
        Me.GroupPanel_Demo.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Demo.Style.BorderTopWidth = 1
        Me.GroupPanel_Demo.Style.CornerDiameter = 4
        Me.GroupPanel_Demo.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_Demo.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_Demo.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_Demo.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel_Demo.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Demo.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Demo.TabIndex = 86
        Me.GroupPanel_Demo.Text = "Demo"
        '
        'ButtonX_Demo
        '
        Me.ButtonX_Demo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Demo.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX_Demo.Location = New System.Drawing.Point(68, 35)
        Me.ButtonX_Demo.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Demo.Name = "ButtonX_Demo"
        Me.ButtonX_Demo.Size = New System.Drawing.Size(230, 28)
        Me.ButtonX_Demo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Demo.TabIndex = 84
        Me.ButtonX_Demo.Text = "Open DEMO Data"
        '
        'Form_Open
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 418)
        Me.Controls.Add(Me.GroupPanel_Demo)
        Me.Controls.Add(Me.GroupPanel_PreOpen)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Open"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "t_DateiWaehlen"
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel_PreOpen.ResumeLayout(False)
        Me.GroupPanel_PreOpen.PerformLayout()
        Me.GroupPanel_Demo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_NewFile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_SelectOpen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_OpenMarked As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupPanel_PreOpen As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxVoreinstellung As System.Windows.Forms.TextBox
    Friend WithEvents ButtonX_OpenExist As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelFixed As System.Windows.Forms.Label
    Friend WithEvents GroupPanel_Demo As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_Demo As DevComponents.DotNetBar.ButtonX
End Class
