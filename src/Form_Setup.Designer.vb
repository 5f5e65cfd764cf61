<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Setup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Setup))
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CheckBoxPassword = New System.Windows.Forms.CheckBox()
        Me.TextBoxX_Password = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_LogStartStop = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_PrintDateEnd = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintType = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintId = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintIndex = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintInfo1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintTime1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintxValue1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintJob = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintOrderID = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintMitarbeiter = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_PrintDateStart = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.dgvKonfig = New System.Windows.Forms.DataGridView()
        Me.ColFeldname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColHeadertext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColVisible = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX_Note1 = New DevComponents.DotNetBar.LabelX()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        CType(Me.dgvKonfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 10)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(637, 465)
        Me.TabControl1.TabIndex = 8
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel4)
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel1)
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel2)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(637, 439)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.CheckBoxPassword)
        Me.GroupPanel4.Controls.Add(Me.TextBoxX_Password)
        Me.GroupPanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel4.Location = New System.Drawing.Point(3, 172)
        Me.GroupPanel4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(299, 93)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 4
        Me.GroupPanel4.Text = "Sicherheits Password Verwaltungsbereich"
        '
        'CheckBoxPassword
        '
        Me.CheckBoxPassword.AutoSize = True
        Me.CheckBoxPassword.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxPassword.Location = New System.Drawing.Point(142, 47)
        Me.CheckBoxPassword.Name = "CheckBoxPassword"
        Me.CheckBoxPassword.Size = New System.Drawing.Size(102, 17)
        Me.CheckBoxPassword.TabIndex = 74
        Me.CheckBoxPassword.TabStop = False
        Me.CheckBoxPassword.Text = "Show Password"
        Me.CheckBoxPassword.UseVisualStyleBackColor = False
        '
        'TextBoxX_Password
        '
        Me.TextBoxX_Password.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Password.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Password.ButtonCustom.Image = CType(resources.GetObject("TextBoxX_Password.ButtonCustom.Image"), System.Drawing.Image)
        Me.TextBoxX_Password.ButtonCustom.Visible = True
        Me.TextBoxX_Password.FocusHighlightEnabled = True
        Me.TextBoxX_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_Password.Location = New System.Drawing.Point(53, 16)
        Me.TextBoxX_Password.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_Password.Name = "TextBoxX_Password"
        Me.TextBoxX_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxX_Password.Size = New System.Drawing.Size(191, 26)
        Me.TextBoxX_Password.TabIndex = 2
        Me.TextBoxX_Password.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxX_Password.WatermarkText = "Password"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(307, 10)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(326, 129)
        '
        '
        '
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
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 3
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.CB_LogStartStop)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(3, 10)
        Me.GroupPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(299, 129)
        '
        '
        '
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
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 2
        '
        'CB_LogStartStop
        '
        Me.CB_LogStartStop.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_LogStartStop.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_LogStartStop.Location = New System.Drawing.Point(12, 16)
        Me.CB_LogStartStop.Name = "CB_LogStartStop"
        Me.CB_LogStartStop.Size = New System.Drawing.Size(147, 14)
        Me.CB_LogStartStop.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_LogStartStop.TabIndex = 2
        Me.CB_LogStartStop.TabStop = False
        Me.CB_LogStartStop.Text = "Auto Log Start / Stop"
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "Addon"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.GroupPanel3)
        Me.TabControlPanel1.Controls.Add(Me.dgvKonfig)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(637, 439)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.CB_PrintDateEnd)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintType)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintId)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintIndex)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintInfo1)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintTime1)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintxValue1)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintJob)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintOrderID)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintMitarbeiter)
        Me.GroupPanel3.Controls.Add(Me.CB_PrintDateStart)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(372, 13)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(216, 365)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 10
        Me.GroupPanel3.Text = "Printings *"
        '
        'CB_PrintDateEnd
        '
        Me.CB_PrintDateEnd.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintDateEnd.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintDateEnd.Location = New System.Drawing.Point(3, 140)
        Me.CB_PrintDateEnd.Name = "CB_PrintDateEnd"
        Me.CB_PrintDateEnd.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintDateEnd.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintDateEnd.TabIndex = 11
        Me.CB_PrintDateEnd.TabStop = False
        Me.CB_PrintDateEnd.Text = "CB_PrintDateEnd"
        '
        'CB_PrintType
        '
        Me.CB_PrintType.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintType.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintType.Location = New System.Drawing.Point(3, 60)
        Me.CB_PrintType.Name = "CB_PrintType"
        Me.CB_PrintType.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintType.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintType.TabIndex = 10
        Me.CB_PrintType.TabStop = False
        Me.CB_PrintType.Text = "CB_PrintType"
        '
        'CB_PrintId
        '
        Me.CB_PrintId.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintId.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintId.Location = New System.Drawing.Point(3, 40)
        Me.CB_PrintId.Name = "CB_PrintId"
        Me.CB_PrintId.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintId.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintId.TabIndex = 9
        Me.CB_PrintId.TabStop = False
        Me.CB_PrintId.Text = "CB_PrintId"
        '
        'CB_PrintIndex
        '
        Me.CB_PrintIndex.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintIndex.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintIndex.Location = New System.Drawing.Point(3, 20)
        Me.CB_PrintIndex.Name = "CB_PrintIndex"
        Me.CB_PrintIndex.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintIndex.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintIndex.TabIndex = 8
        Me.CB_PrintIndex.TabStop = False
        Me.CB_PrintIndex.Text = "CB_PrintIndex"
        '
        'CB_PrintInfo1
        '
        Me.CB_PrintInfo1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintInfo1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintInfo1.Location = New System.Drawing.Point(3, 200)
        Me.CB_PrintInfo1.Name = "CB_PrintInfo1"
        Me.CB_PrintInfo1.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintInfo1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintInfo1.TabIndex = 7
        Me.CB_PrintInfo1.TabStop = False
        Me.CB_PrintInfo1.Text = "CB_PrintInfo1"
        '
        'CB_PrintTime1
        '
        Me.CB_PrintTime1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintTime1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintTime1.Location = New System.Drawing.Point(3, 160)
        Me.CB_PrintTime1.Name = "CB_PrintTime1"
        Me.CB_PrintTime1.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintTime1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintTime1.TabIndex = 6
        Me.CB_PrintTime1.TabStop = False
        Me.CB_PrintTime1.Text = "CB_PrintTime1"
        '
        'CB_PrintxValue1
        '
        Me.CB_PrintxValue1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintxValue1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintxValue1.Location = New System.Drawing.Point(3, 180)
        Me.CB_PrintxValue1.Name = "CB_PrintxValue1"
        Me.CB_PrintxValue1.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintxValue1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintxValue1.TabIndex = 5
        Me.CB_PrintxValue1.TabStop = False
        Me.CB_PrintxValue1.Text = "CB_PrintxValue1"
        '
        'CB_PrintJob
        '
        Me.CB_PrintJob.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintJob.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintJob.Location = New System.Drawing.Point(3, 80)
        Me.CB_PrintJob.Name = "CB_PrintJob"
        Me.CB_PrintJob.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintJob.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintJob.TabIndex = 4
        Me.CB_PrintJob.TabStop = False
        Me.CB_PrintJob.Text = "CB_PrintJob"
        '
        'CB_PrintOrderID
        '
        Me.CB_PrintOrderID.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintOrderID.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintOrderID.Location = New System.Drawing.Point(3, 220)
        Me.CB_PrintOrderID.Name = "CB_PrintOrderID"
        Me.CB_PrintOrderID.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintOrderID.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintOrderID.TabIndex = 3
        Me.CB_PrintOrderID.TabStop = False
        Me.CB_PrintOrderID.Text = "CB_PrintOrderID"
        '
        'CB_PrintMitarbeiter
        '
        Me.CB_PrintMitarbeiter.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintMitarbeiter.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintMitarbeiter.Location = New System.Drawing.Point(3, 100)
        Me.CB_PrintMitarbeiter.Name = "CB_PrintMitarbeiter"
        Me.CB_PrintMitarbeiter.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintMitarbeiter.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintMitarbeiter.TabIndex = 2
        Me.CB_PrintMitarbeiter.TabStop = False
        Me.CB_PrintMitarbeiter.Text = "CB_PrintMitarbeiter"
        '
        'CB_PrintDateStart
        '
        Me.CB_PrintDateStart.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CB_PrintDateStart.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_PrintDateStart.Location = New System.Drawing.Point(3, 120)
        Me.CB_PrintDateStart.Name = "CB_PrintDateStart"
        Me.CB_PrintDateStart.Size = New System.Drawing.Size(147, 14)
        Me.CB_PrintDateStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_PrintDateStart.TabIndex = 1
        Me.CB_PrintDateStart.TabStop = False
        Me.CB_PrintDateStart.Text = "CB_PrintDateStart"
        '
        'dgvKonfig
        '
        Me.dgvKonfig.AllowUserToAddRows = False
        Me.dgvKonfig.AllowUserToDeleteRows = False
        Me.dgvKonfig.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKonfig.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColFeldname, Me.ColHeadertext, Me.ColVisible})
        Me.dgvKonfig.Location = New System.Drawing.Point(17, 13)
        Me.dgvKonfig.Name = "dgvKonfig"
        Me.dgvKonfig.RowHeadersVisible = False
        Me.dgvKonfig.RowTemplate.Height = 24
        Me.dgvKonfig.Size = New System.Drawing.Size(278, 408)
        Me.dgvKonfig.TabIndex = 7
        '
        'ColFeldname
        '
        Me.ColFeldname.HeaderText = "Field internal"
        Me.ColFeldname.Name = "ColFeldname"
        Me.ColFeldname.ReadOnly = True
        '
        'ColHeadertext
        '
        Me.ColHeadertext.HeaderText = "Field TEXT"
        Me.ColHeadertext.Name = "ColHeadertext"
        '
        'ColVisible
        '
        Me.ColVisible.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColVisible.HeaderText = "VISIBLE"
        Me.ColVisible.Name = "ColVisible"
        Me.ColVisible.Width = 53
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "TabItem1"
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 518)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(655, 50)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Exit.TabIndex = 21
        Me.ButtonX_Exit.Text = "OK"
        '
        'LabelX_Note1
        '
        '
        '
        '
        Me.LabelX_Note1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX_Note1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX_Note1.Location = New System.Drawing.Point(12, 482)
        Me.LabelX_Note1.Name = "LabelX_Note1"
        Me.LabelX_Note1.Size = New System.Drawing.Size(199, 23)
        Me.LabelX_Note1.TabIndex = 22
        Me.LabelX_Note1.Text = "t_Aenderungen_neu_starten"
        '
        'Form_Setup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 568)
        Me.Controls.Add(Me.LabelX_Note1)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form_Setup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        CType(Me.dgvKonfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents dgvKonfig As System.Windows.Forms.DataGridView
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ColFeldname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColHeadertext As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColVisible As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CB_PrintInfo1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintTime1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintxValue1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintJob As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintOrderID As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintMitarbeiter As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintDateStart As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX_Note1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CB_LogStartStop As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CB_PrintIndex As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintId As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintType As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CB_PrintDateEnd As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX_Password As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxPassword As System.Windows.Forms.CheckBox
End Class
