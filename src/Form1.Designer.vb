<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem_Datei = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_SaveXls = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_DataPath = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_Exit = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_Extras = New DevComponents.DotNetBar.ButtonItem()
        Me.Button_DebugMode = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemService = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_User = New DevComponents.DotNetBar.ButtonItem()
        Me.LB_User1 = New DevComponents.DotNetBar.LabelItem()
        Me.TextBoxUser = New DevComponents.DotNetBar.TextBoxItem()
        Me.LabelItemPassword = New DevComponents.DotNetBar.LabelItem()
        Me.TextBoxPassword = New DevComponents.DotNetBar.TextBoxItem()
        Me.ButtonItem_Info = New DevComponents.DotNetBar.ButtonItem()
        Me.Label_Version = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BT_Taetigkeit = New DevComponents.DotNetBar.ButtonX()
        Me.BT_TaetigkeitFertig = New DevComponents.DotNetBar.ButtonX()
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.LabelDataFile = New DevComponents.DotNetBar.LabelItem()
        Me.ReflectionLabel1 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.BindingSource_Name = New System.Windows.Forms.BindingSource(Me.components)
        Me.MetroTilePanel1 = New DevComponents.DotNetBar.Metro.MetroTilePanel()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.MetroTileItem1 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.MetroTileItem2 = New DevComponents.DotNetBar.Metro.MetroTileItem()
        Me.PanelDemo = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel2.SuspendLayout()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDemo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_Datei, Me.ButtonItem12, Me.ButtonItem_Extras, Me.ButtonItem5, Me.Label_Version})
        Me.Bar1.ItemSpacing = 10
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1026, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 0
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem_Datei
        '
        Me.ButtonItem_Datei.AutoExpandOnClick = True
        Me.ButtonItem_Datei.Name = "ButtonItem_Datei"
        Me.ButtonItem_Datei.ShowSubItems = False
        Me.ButtonItem_Datei.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_SaveXls, Me.ButtonItem_DataPath, Me.ButtonItem_Exit})
        Me.ButtonItem_Datei.Text = "Datenbank"
        '
        'ButtonItem_SaveXls
        '
        Me.ButtonItem_SaveXls.Image = CType(resources.GetObject("ButtonItem_SaveXls.Image"), System.Drawing.Image)
        Me.ButtonItem_SaveXls.Name = "ButtonItem_SaveXls"
        Me.ButtonItem_SaveXls.Text = "QuickSave"
        '
        'ButtonItem_DataPath
        '
        Me.ButtonItem_DataPath.Name = "ButtonItem_DataPath"
        Me.ButtonItem_DataPath.Text = "DataBase Path"
        '
        'ButtonItem_Exit
        '
        Me.ButtonItem_Exit.BeginGroup = True
        Me.ButtonItem_Exit.Image = CType(resources.GetObject("ButtonItem_Exit.Image"), System.Drawing.Image)
        Me.ButtonItem_Exit.Name = "ButtonItem_Exit"
        Me.ButtonItem_Exit.Text = "-Exit-"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.AutoExpandOnClick = True
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.ShowSubItems = False
        Me.ButtonItem12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem13, Me.ButtonItem14})
        Me.ButtonItem12.Text = "Tätigkeiten"
        Me.ButtonItem12.Visible = False
        '
        'ButtonItem13
        '
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "t_JoblistBearbeiten"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "Erfassen"
        '
        'ButtonItem_Extras
        '
        Me.ButtonItem_Extras.AutoExpandOnClick = True
        Me.ButtonItem_Extras.Name = "ButtonItem_Extras"
        Me.ButtonItem_Extras.ShowSubItems = False
        Me.ButtonItem_Extras.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.Button_DebugMode, Me.ButtonItemService, Me.ButtonItem6})
        Me.ButtonItem_Extras.Text = "Extras"
        '
        'Button_DebugMode
        '
        Me.Button_DebugMode.AutoCheckOnClick = True
        Me.Button_DebugMode.Name = "Button_DebugMode"
        Me.Button_DebugMode.Text = "Debug Mode"
        '
        'ButtonItemService
        '
        Me.ButtonItemService.Name = "ButtonItemService"
        Me.ButtonItemService.Text = "Service Directory"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Test"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.AutoExpandOnClick = True
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.ShowSubItems = False
        Me.ButtonItem5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_User, Me.ButtonItem_Info})
        Me.ButtonItem5.Text = "?"
        '
        'BT_User
        '
        Me.BT_User.BeginGroup = True
        Me.BT_User.Name = "BT_User"
        Me.BT_User.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LB_User1, Me.TextBoxUser, Me.LabelItemPassword, Me.TextBoxPassword})
        Me.BT_User.Text = "t_LabelUser"
        '
        'LB_User1
        '
        Me.LB_User1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LB_User1.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LB_User1.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LB_User1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LB_User1.Name = "LB_User1"
        Me.LB_User1.PaddingBottom = 1
        Me.LB_User1.PaddingLeft = 10
        Me.LB_User1.PaddingTop = 1
        Me.LB_User1.SingleLineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.LB_User1.Text = "t_LabelUser"
        Me.LB_User1.Width = 200
        '
        'TextBoxUser
        '
        Me.TextBoxUser.Name = "TextBoxUser"
        Me.TextBoxUser.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBoxUser.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'LabelItemPassword
        '
        Me.LabelItemPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.LabelItemPassword.BeginGroup = True
        Me.LabelItemPassword.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItemPassword.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItemPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.LabelItemPassword.Name = "LabelItemPassword"
        Me.LabelItemPassword.PaddingBottom = 1
        Me.LabelItemPassword.PaddingLeft = 10
        Me.LabelItemPassword.PaddingTop = 1
        Me.LabelItemPassword.SingleLineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.LabelItemPassword.Text = "Password"
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBoxPassword.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'ButtonItem_Info
        '
        Me.ButtonItem_Info.Name = "ButtonItem_Info"
        Me.ButtonItem_Info.Text = "Info"
        '
        'Label_Version
        '
        Me.Label_Version.BeginGroup = True
        Me.Label_Version.BorderType = DevComponents.DotNetBar.eBorderType.DoubleLine
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Text = "t_version"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.ShowSubItems = False
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2})
        Me.ButtonItem1.Text = "Extras"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Settings"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.AutoExpandOnClick = True
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.ShowSubItems = False
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4})
        Me.ButtonItem3.Text = "Extras"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Settings"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.TextBoxX2)
        Me.GroupPanel2.Controls.Add(Me.BT_Taetigkeit)
        Me.GroupPanel2.Controls.Add(Me.BT_TaetigkeitFertig)
        Me.GroupPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel2.Location = New System.Drawing.Point(794, 479)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(200, 181)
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
        Me.GroupPanel2.TabIndex = 84
        Me.GroupPanel2.Text = "Tätigkeiten / Jobs"
        Me.GroupPanel2.Visible = False
        '
        'TextBoxX2
        '
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX2.Location = New System.Drawing.Point(4, 13)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PreventEnterBeep = True
        Me.TextBoxX2.Size = New System.Drawing.Size(187, 26)
        Me.TextBoxX2.TabIndex = 2
        Me.TextBoxX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BT_Taetigkeit
        '
        Me.BT_Taetigkeit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Taetigkeit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_Taetigkeit.Location = New System.Drawing.Point(28, 45)
        Me.BT_Taetigkeit.Name = "BT_Taetigkeit"
        Me.BT_Taetigkeit.Size = New System.Drawing.Size(133, 31)
        Me.BT_Taetigkeit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Taetigkeit.TabIndex = 0
        Me.BT_Taetigkeit.Text = "t_JoblistErfassen"
        '
        'BT_TaetigkeitFertig
        '
        Me.BT_TaetigkeitFertig.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_TaetigkeitFertig.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.BT_TaetigkeitFertig.Location = New System.Drawing.Point(28, 82)
        Me.BT_TaetigkeitFertig.Name = "BT_TaetigkeitFertig"
        Me.BT_TaetigkeitFertig.Size = New System.Drawing.Size(133, 31)
        Me.BT_TaetigkeitFertig.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_TaetigkeitFertig.TabIndex = 1
        Me.BT_TaetigkeitFertig.Text = "Tätigkeit ausbuchen"
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelDataFile})
        Me.Bar2.ItemSpacing = 5
        Me.Bar2.Location = New System.Drawing.Point(0, 673)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(1026, 20)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar2.TabIndex = 86
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'LabelDataFile
        '
        Me.LabelDataFile.Name = "LabelDataFile"
        Me.LabelDataFile.Text = "LabelFile"
        '
        'ReflectionLabel1
        '
        Me.ReflectionLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.ReflectionLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel1.Location = New System.Drawing.Point(12, 610)
        Me.ReflectionLabel1.Name = "ReflectionLabel1"
        Me.ReflectionLabel1.Size = New System.Drawing.Size(333, 50)
        Me.ReflectionLabel1.TabIndex = 87
        Me.ReflectionLabel1.Text = "<b><font size=""+6""><i>BDE JobNTime 2.0 Win</i><font color=""#B02B2C"">DRAROLIO"& _
            "</font></font></b>"
        '
        'MetroTilePanel1
        '
        Me.MetroTilePanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        '
        '
        '
        Me.MetroTilePanel1.BackgroundStyle.Class = "MetroTilePanel"
        Me.MetroTilePanel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTilePanel1.ContainerControlProcessDialogKey = True
        Me.MetroTilePanel1.DragDropSupport = True
        Me.MetroTilePanel1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        Me.MetroTilePanel1.LicenseKey = "DOTNETBAR-LICENSE-KEY"
        Me.MetroTilePanel1.Location = New System.Drawing.Point(238, 69)
        Me.MetroTilePanel1.Name = "MetroTilePanel1"
        Me.MetroTilePanel1.Size = New System.Drawing.Size(600, 306)
        Me.MetroTilePanel1.TabIndex = 94
        Me.MetroTilePanel1.Text = "MetroTilePanel1"
        '
        'ItemContainer1
        '
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.MultiLine = True
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MetroTileItem1, Me.MetroTileItem2})
        Me.ItemContainer1.TitleStyle.Class = "MetroTileGroupTitle"
        Me.ItemContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'MetroTileItem1
        '
        Me.MetroTileItem1.Name = "MetroTileItem1"
        Me.MetroTileItem1.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem1.Text = "An- / Abmeldung Mitarbeiter"
        Me.MetroTileItem1.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.Blue
        Me.MetroTileItem1.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTileItem1.TitleText = "Zeiterfassung"
        Me.MetroTileItem1.TitleTextFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'MetroTileItem2
        '
        Me.MetroTileItem2.Name = "MetroTileItem2"
        Me.MetroTileItem2.SymbolColor = System.Drawing.Color.Empty
        Me.MetroTileItem2.Text = "Verwaltung"
        Me.MetroTileItem2.TileColor = DevComponents.DotNetBar.Metro.eMetroTileColor.Yellow
        Me.MetroTileItem2.TileStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroTileItem2.TitleText = "Auswertungen"
        Me.MetroTileItem2.TitleTextFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PanelDemo
        '
        Me.PanelDemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelDemo.BackColor = System.Drawing.Color.Black
        Me.PanelDemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelDemo.Controls.Add(Me.Label3)
        Me.PanelDemo.Location = New System.Drawing.Point(12, 510)
        Me.PanelDemo.Name = "PanelDemo"
        Me.PanelDemo.Size = New System.Drawing.Size(449, 39)
        Me.PanelDemo.TabIndex = 95
        Me.PanelDemo.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(37, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(375, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "DemoVersion - Demo Version - Demo Version"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(1026, 693)
        Me.Controls.Add(Me.PanelDemo)
        Me.Controls.Add(Me.MetroTilePanel1)
        Me.Controls.Add(Me.ReflectionLabel1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.Bar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "t_SWHeader"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel2.ResumeLayout(False)
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_Name, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelDemo.ResumeLayout(False)
        Me.PanelDemo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_Datei As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SaveXls As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Exit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Extras As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents BT_Taetigkeit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelDataFile As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Label_Version As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItemService As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DataPath As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Info As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_User As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LB_User1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxUser As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents LabelItemPassword As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxPassword As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BT_TaetigkeitFertig As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BindingSource_Name As System.Windows.Forms.BindingSource
    Friend WithEvents Button_DebugMode As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MetroTilePanel1 As DevComponents.DotNetBar.Metro.MetroTilePanel
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents MetroTileItem1 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents MetroTileItem2 As DevComponents.DotNetBar.Metro.MetroTileItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDemo As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
