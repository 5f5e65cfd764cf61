Partial Class Form1A_Table
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1A_Table))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.ButtonItem_Datei = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_SaveXls = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_DataPath = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Exit = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.BT_MitarbeiterEdit = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Daten = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_PrintPreview = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Print = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_ExportXml = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_ExportXls = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_SavelXlsTab = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_SaveXlsSemi = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Math = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Extras = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_ReadOnly = New DevComponents.DotNetBar.ButtonItem
        Me.BT_TableResize = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem_Settings = New DevComponents.DotNetBar.ButtonItem
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.LabelDataFile = New DevComponents.DotNetBar.LabelItem
        Me.Label_Filter = New DevComponents.DotNetBar.LabelItem
        Me.LabelDemo = New DevComponents.DotNetBar.LabelItem
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.DataGridViewX2 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.CheckBox_Active = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.DateTimeInput2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DateTimeInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.LB_CurrentNameI = New DevComponents.DotNetBar.LabelX
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelNoData = New System.Windows.Forms.Panel
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.LB_CurrentNameId = New DevComponents.DotNetBar.LabelX
        Me.dgv1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.BindingNavigatorEx2 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingNavigatorAddNewItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorCountItem1 = New DevComponents.DotNetBar.LabelItem
        Me.BindingNavigatorMoveFirstItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMovePreviousItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorPositionItem1 = New DevComponents.DotNetBar.TextBoxItem
        Me.BindingNavigatorMoveNextItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorMoveLastItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.BindingNavigatorDeleteItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.DGV_Namen = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem
        Me.ColumnNameId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnImage1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.ColumnName1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnPresent = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColumnPictureLabel = New DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
        Me.ColumnRfid = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.DataGridViewX2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel3.SuspendLayout()
        CType(Me.DateTimeInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNoData.SuspendLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel5.SuspendLayout()
        CType(Me.BindingNavigatorEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV_Namen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_Datei, Me.ButtonItem1, Me.ButtonItem_Daten, Me.ButtonItem_Math, Me.ButtonItem_Extras})
        Me.Bar1.ItemSpacing = 10
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1026, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar1.TabIndex = 1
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
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.ShowSubItems = False
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.BT_MitarbeiterEdit, Me.ButtonItem4})
        Me.ButtonItem1.Text = "Mitarbeiter"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Mitarbeiter neu anlegen"
        '
        'BT_MitarbeiterEdit
        '
        Me.BT_MitarbeiterEdit.Name = "BT_MitarbeiterEdit"
        Me.BT_MitarbeiterEdit.Text = "Mitarbeiter verwalten"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Image = CType(resources.GetObject("ButtonItem4.Image"), System.Drawing.Image)
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "Mitarbeiter löschen"
        '
        'ButtonItem_Daten
        '
        Me.ButtonItem_Daten.AutoExpandOnClick = True
        Me.ButtonItem_Daten.Name = "ButtonItem_Daten"
        Me.ButtonItem_Daten.ShowSubItems = False
        Me.ButtonItem_Daten.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_PrintPreview, Me.ButtonItem_Print, Me.ButtonItem_ExportXml, Me.ButtonItem_ExportXls, Me.ButtonItem11})
        Me.ButtonItem_Daten.Text = "Daten"
        '
        'ButtonItem_PrintPreview
        '
        Me.ButtonItem_PrintPreview.Image = CType(resources.GetObject("ButtonItem_PrintPreview.Image"), System.Drawing.Image)
        Me.ButtonItem_PrintPreview.Name = "ButtonItem_PrintPreview"
        Me.ButtonItem_PrintPreview.Text = "Tabelle Seitenansicht"
        '
        'ButtonItem_Print
        '
        Me.ButtonItem_Print.Image = CType(resources.GetObject("ButtonItem_Print.Image"), System.Drawing.Image)
        Me.ButtonItem_Print.Name = "ButtonItem_Print"
        Me.ButtonItem_Print.Text = "Tabelle Drucken"
        '
        'ButtonItem_ExportXml
        '
        Me.ButtonItem_ExportXml.BeginGroup = True
        Me.ButtonItem_ExportXml.Image = CType(resources.GetObject("ButtonItem_ExportXml.Image"), System.Drawing.Image)
        Me.ButtonItem_ExportXml.Name = "ButtonItem_ExportXml"
        Me.ButtonItem_ExportXml.Text = "Export XML"
        '
        'ButtonItem_ExportXls
        '
        Me.ButtonItem_ExportXls.Image = CType(resources.GetObject("ButtonItem_ExportXls.Image"), System.Drawing.Image)
        Me.ButtonItem_ExportXls.Name = "ButtonItem_ExportXls"
        Me.ButtonItem_ExportXls.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_SavelXlsTab, Me.ButtonItem_SaveXlsSemi})
        Me.ButtonItem_ExportXls.Text = "Export XLS CSV..."
        '
        'ButtonItem_SavelXlsTab
        '
        Me.ButtonItem_SavelXlsTab.Name = "ButtonItem_SavelXlsTab"
        Me.ButtonItem_SavelXlsTab.Text = "Delimiter TAB"
        '
        'ButtonItem_SaveXlsSemi
        '
        Me.ButtonItem_SaveXlsSemi.Name = "ButtonItem_SaveXlsSemi"
        Me.ButtonItem_SaveXlsSemi.Text = "Delimiter ;"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.BeginGroup = True
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Text = "Rohdaten anzeigen / Alle"
        '
        'ButtonItem_Math
        '
        Me.ButtonItem_Math.Name = "ButtonItem_Math"
        Me.ButtonItem_Math.Text = "Summen"
        Me.ButtonItem_Math.Visible = False
        '
        'ButtonItem_Extras
        '
        Me.ButtonItem_Extras.AutoExpandOnClick = True
        Me.ButtonItem_Extras.Name = "ButtonItem_Extras"
        Me.ButtonItem_Extras.ShowSubItems = False
        Me.ButtonItem_Extras.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_ReadOnly, Me.BT_TableResize, Me.ButtonItem8, Me.ButtonItem3, Me.ButtonItem_Settings})
        Me.ButtonItem_Extras.Text = "Extras"
        '
        'ButtonItem_ReadOnly
        '
        Me.ButtonItem_ReadOnly.AutoCheckOnClick = True
        Me.ButtonItem_ReadOnly.Name = "ButtonItem_ReadOnly"
        Me.ButtonItem_ReadOnly.Text = "Table Read Only"
        '
        'BT_TableResize
        '
        Me.BT_TableResize.Name = "BT_TableResize"
        Me.BT_TableResize.Text = "t_TabelleAutomatischAnpassen"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "Namen Synchronisieren"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "AES Security aktivieren"
        '
        'ButtonItem_Settings
        '
        Me.ButtonItem_Settings.BeginGroup = True
        Me.ButtonItem_Settings.Image = CType(resources.GetObject("ButtonItem_Settings.Image"), System.Drawing.Image)
        Me.ButtonItem_Settings.Name = "ButtonItem_Settings"
        Me.ButtonItem_Settings.Text = "Settings"
        '
        'Bar2
        '
        Me.Bar2.AntiAlias = True
        Me.Bar2.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelDataFile, Me.Label_Filter, Me.LabelDemo})
        Me.Bar2.ItemSpacing = 5
        Me.Bar2.Location = New System.Drawing.Point(0, 673)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(1026, 20)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.Bar2.TabIndex = 87
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'LabelDataFile
        '
        Me.LabelDataFile.Name = "LabelDataFile"
        Me.LabelDataFile.Text = "LabelFile"
        '
        'Label_Filter
        '
        Me.Label_Filter.BeginGroup = True
        Me.Label_Filter.Name = "Label_Filter"
        Me.Label_Filter.Text = "FILTER OFF"
        '
        'LabelDemo
        '
        Me.LabelDemo.Name = "LabelDemo"
        Me.LabelDemo.Text = "DEMO"
        Me.LabelDemo.Visible = False
        '
        'GroupPanel1
        '
        Me.GroupPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.DataGridViewX2)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel3)
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.LB_CurrentNameI)
        Me.GroupPanel1.Controls.Add(Me.pictureBox1)
        Me.GroupPanel1.Controls.Add(Me.PanelNoData)
        Me.GroupPanel1.Controls.Add(Me.LB_CurrentNameId)
        Me.GroupPanel1.Controls.Add(Me.dgv1)
        Me.GroupPanel1.Controls.Add(Me.DataGridViewX1)
        Me.GroupPanel1.Controls.Add(Me.BindingNavigatorEx1)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(3, 3)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(996, 559)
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
        Me.GroupPanel1.TabIndex = 88
        '
        'DataGridViewX2
        '
        Me.DataGridViewX2.AllowUserToAddRows = False
        Me.DataGridViewX2.AllowUserToDeleteRows = False
        Me.DataGridViewX2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewX2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX2.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewX2.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX2.Location = New System.Drawing.Point(3, 31)
        Me.DataGridViewX2.Name = "DataGridViewX2"
        Me.DataGridViewX2.ReadOnly = True
        Me.DataGridViewX2.Size = New System.Drawing.Size(310, 511)
        Me.DataGridViewX2.TabIndex = 96
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.TextBoxX4)
        Me.GroupPanel3.Controls.Add(Me.LabelX5)
        Me.GroupPanel3.Controls.Add(Me.CheckBox_Active)
        Me.GroupPanel3.Controls.Add(Me.LabelX4)
        Me.GroupPanel3.Controls.Add(Me.DateTimeInput2)
        Me.GroupPanel3.Controls.Add(Me.TextBoxX3)
        Me.GroupPanel3.Controls.Add(Me.Label1)
        Me.GroupPanel3.Controls.Add(Me.Label8)
        Me.GroupPanel3.Controls.Add(Me.DateTimeInput1)
        Me.GroupPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel3.Location = New System.Drawing.Point(448, 60)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(539, 83)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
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
        Me.GroupPanel3.TabIndex = 93
        Me.GroupPanel3.Text = "Auswertung"
        '
        'TextBoxX4
        '
        Me.TextBoxX4.Border.Class = "TextBoxBorder"
        Me.TextBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX4.Location = New System.Drawing.Point(295, 35)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.PreventEnterBeep = True
        Me.TextBoxX4.ReadOnly = True
        Me.TextBoxX4.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxX4.TabIndex = 94
        Me.TextBoxX4.TabStop = False
        Me.TextBoxX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(372, 31)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(88, 23)
        Me.LabelX5.TabIndex = 95
        Me.LabelX5.Text = "Stunden"
        '
        'CheckBox_Active
        '
        Me.CheckBox_Active.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.CheckBox_Active.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBox_Active.Checked = True
        Me.CheckBox_Active.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Active.CheckValue = "Y"
        Me.CheckBox_Active.Location = New System.Drawing.Point(6, 3)
        Me.CheckBox_Active.Name = "CheckBox_Active"
        Me.CheckBox_Active.Size = New System.Drawing.Size(57, 23)
        Me.CheckBox_Active.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.CheckBox_Active.TabIndex = 97
        Me.CheckBox_Active.Text = "Activ?"
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(201, 33)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(88, 23)
        Me.LabelX4.TabIndex = 93
        Me.LabelX4.Text = "Tage. Std:Min:Sec"
        '
        'DateTimeInput2
        '
        '
        '
        '
        Me.DateTimeInput2.AllowEmptyState = False
        '
        '
        '
        Me.DateTimeInput2.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput2.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInput2.ButtonDropDown.Visible = True
        Me.DateTimeInput2.Format = DevComponents.Editors.eDateTimePickerFormat.[Long]
        Me.DateTimeInput2.IsPopupCalendarOpen = False
        Me.DateTimeInput2.Location = New System.Drawing.Point(356, 6)
        Me.DateTimeInput2.Margin = New System.Windows.Forms.Padding(2)
        '
        '
        '
        Me.DateTimeInput2.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInput2.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput2.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput2.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInput2.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput2.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInput2.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInput2.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInput2.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput2.MonthCalendar.DisplayMonth = New Date(2013, 4, 1, 0, 0, 0, 0)
        Me.DateTimeInput2.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInput2.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInput2.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInput2.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInput2.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput2.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInput2.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput2.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput2.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInput2.Name = "DateTimeInput2"
        Me.DateTimeInput2.Size = New System.Drawing.Size(155, 20)
        Me.DateTimeInput2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.DateTimeInput2.TabIndex = 95
        '
        'TextBoxX3
        '
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3.Location = New System.Drawing.Point(124, 35)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.PreventEnterBeep = True
        Me.TextBoxX3.ReadOnly = True
        Me.TextBoxX3.Size = New System.Drawing.Size(71, 20)
        Me.TextBoxX3.TabIndex = 92
        Me.TextBoxX3.TabStop = False
        Me.TextBoxX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(69, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 18)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Start...:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(294, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 18)
        Me.Label8.TabIndex = 93
        Me.Label8.Text = "...End:"
        '
        'DateTimeInput1
        '
        '
        '
        '
        Me.DateTimeInput1.AllowEmptyState = False
        '
        '
        '
        Me.DateTimeInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInput1.ButtonDropDown.Visible = True
        Me.DateTimeInput1.Format = DevComponents.Editors.eDateTimePickerFormat.[Long]
        Me.DateTimeInput1.IsPopupCalendarOpen = False
        Me.DateTimeInput1.Location = New System.Drawing.Point(138, 6)
        Me.DateTimeInput1.Margin = New System.Windows.Forms.Padding(2)
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.DisplayMonth = New Date(2013, 4, 1, 0, 0, 0, 0)
        Me.DateTimeInput1.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInput1.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInput1.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput1.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInput1.Name = "DateTimeInput1"
        Me.DateTimeInput1.Size = New System.Drawing.Size(151, 20)
        Me.DateTimeInput1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.DateTimeInput1.TabIndex = 94
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(319, 146)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(112, 42)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonX1.TabIndex = 95
        Me.ButtonX1.Text = "Update Zeitauswertung "
        '
        'LB_CurrentNameI
        '
        Me.LB_CurrentNameI.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        '
        '
        '
        Me.LB_CurrentNameI.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_CurrentNameI.Location = New System.Drawing.Point(586, 31)
        Me.LB_CurrentNameI.Name = "LB_CurrentNameI"
        Me.LB_CurrentNameI.Size = New System.Drawing.Size(272, 23)
        Me.LB_CurrentNameI.TabIndex = 92
        '
        'pictureBox1
        '
        Me.pictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pictureBox1.Location = New System.Drawing.Point(322, 31)
        Me.pictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(112, 112)
        Me.pictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureBox1.TabIndex = 94
        Me.pictureBox1.TabStop = False
        '
        'PanelNoData
        '
        Me.PanelNoData.BackColor = System.Drawing.Color.Red
        Me.PanelNoData.Controls.Add(Me.TextBox2)
        Me.PanelNoData.Location = New System.Drawing.Point(457, 201)
        Me.PanelNoData.Name = "PanelNoData"
        Me.PanelNoData.Size = New System.Drawing.Size(241, 100)
        Me.PanelNoData.TabIndex = 93
        Me.PanelNoData.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Red
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(13, 18)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(170, 66)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = "Keine Zeitdaten für die Person vorhanden!"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB_CurrentNameId
        '
        Me.LB_CurrentNameId.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        '
        '
        '
        Me.LB_CurrentNameId.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_CurrentNameId.Location = New System.Drawing.Point(457, 31)
        Me.LB_CurrentNameId.Name = "LB_CurrentNameId"
        Me.LB_CurrentNameId.Size = New System.Drawing.Size(100, 23)
        Me.LB_CurrentNameId.TabIndex = 91
        '
        'dgv1
        '
        Me.dgv1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Location = New System.Drawing.Point(693, 330)
        Me.dgv1.Name = "dgv1"
        Me.dgv1.RowTemplate.Height = 24
        Me.dgv1.Size = New System.Drawing.Size(218, 65)
        Me.dgv1.TabIndex = 23
        Me.dgv1.TabStop = False
        Me.dgv1.Visible = False
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.AllowUserToOrderColumns = True
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(448, 149)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        Me.DataGridViewX1.Size = New System.Drawing.Size(539, 393)
        Me.DataGridViewX1.TabIndex = 24
        '
        'BindingNavigatorEx1
        '
        Me.BindingNavigatorEx1.AntiAlias = True
        Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx1.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ButtonItem7, Me.ButtonItem14})
        Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
        Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx1.Size = New System.Drawing.Size(990, 25)
        Me.BindingNavigatorEx1.Stretch = True
        Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.BindingNavigatorEx1.TabIndex = 2
        Me.BindingNavigatorEx1.TabStop = False
        Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.BeginGroup = True
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BindingNavigatorPositionItem.TextBoxWidth = 54
        Me.BindingNavigatorPositionItem.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.BeginGroup = True
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'ButtonItem7
        '
        Me.ButtonItem7.AutoExpandOnClick = True
        Me.ButtonItem7.BeginGroup = True
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.ShowSubItems = False
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem10, Me.ButtonItem6, Me.ButtonItem16, Me.ButtonItem9})
        Me.ButtonItem7.Text = "Datensatz..."
        '
        'ButtonItem5
        '
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "Datensatz ändern"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "Anlegen: Anmeldung"
        Me.ButtonItem10.Visible = False
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Zwangsweise Ausbuchen"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Text = "Entfernen"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "Hinzufügen"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.BeginGroup = True
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Text = "An- / Abmeldung"
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.ButtonX3)
        Me.GroupPanel5.Controls.Add(Me.ButtonX2)
        Me.GroupPanel5.Controls.Add(Me.BindingNavigatorEx2)
        Me.GroupPanel5.Controls.Add(Me.DGV_Namen)
        Me.GroupPanel5.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupPanel5.Location = New System.Drawing.Point(0, 0)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(1002, 580)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 92
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(145, 32)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(135, 23)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonX3.TabIndex = 3
        Me.ButtonX3.TabStop = False
        Me.ButtonX3.Text = "&Check Anwesenheit"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(4, 32)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(135, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonX2.TabIndex = 2
        Me.ButtonX2.TabStop = False
        Me.ButtonX2.Text = "&Zeiten anzeigen"
        '
        'BindingNavigatorEx2
        '
        Me.BindingNavigatorEx2.AddNewRecordButton = Me.BindingNavigatorAddNewItem1
        Me.BindingNavigatorEx2.AntiAlias = True
        Me.BindingNavigatorEx2.CountLabel = Me.BindingNavigatorCountItem1
        Me.BindingNavigatorEx2.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.BindingNavigatorEx2.DockSide = DevComponents.DotNetBar.eDockSide.Document
        Me.BindingNavigatorEx2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1})
        Me.BindingNavigatorEx2.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorEx2.MoveFirstButton = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigatorEx2.MoveLastButton = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigatorEx2.MoveNextButton = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigatorEx2.MovePreviousButton = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigatorEx2.Name = "BindingNavigatorEx2"
        Me.BindingNavigatorEx2.PositionTextBox = Me.BindingNavigatorPositionItem1
        Me.BindingNavigatorEx2.Size = New System.Drawing.Size(996, 25)
        Me.BindingNavigatorEx2.Stretch = True
        Me.BindingNavigatorEx2.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.BindingNavigatorEx2.TabIndex = 1
        Me.BindingNavigatorEx2.TabStop = False
        Me.BindingNavigatorEx2.Text = "BindingNavigatorEx2"
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.Text = "Add new"
        Me.BindingNavigatorAddNewItem1.Visible = False
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.BeginGroup = True
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BindingNavigatorPositionItem1.TextBoxWidth = 54
        Me.BindingNavigatorPositionItem1.WatermarkColor = System.Drawing.SystemColors.GrayText
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.BeginGroup = True
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
        Me.BindingNavigatorDeleteItem1.Visible = False
        '
        'DGV_Namen
        '
        Me.DGV_Namen.AllowUserToAddRows = False
        Me.DGV_Namen.AllowUserToDeleteRows = False
        Me.DGV_Namen.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV_Namen.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGV_Namen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_Namen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnNameId, Me.ColumnImage1, Me.ColumnName1, Me.ColumnPresent, Me.ColumnPictureLabel, Me.ColumnRfid})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV_Namen.DefaultCellStyle = DataGridViewCellStyle12
        Me.DGV_Namen.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DGV_Namen.Location = New System.Drawing.Point(3, 61)
        Me.DGV_Namen.Name = "DGV_Namen"
        Me.DGV_Namen.RowHeadersWidth = 30
        Me.DGV_Namen.RowTemplate.Height = 35
        Me.DGV_Namen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_Namen.Size = New System.Drawing.Size(984, 490)
        Me.DGV_Namen.TabIndex = 0
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Location = New System.Drawing.Point(12, 31)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(1002, 617)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabHorizontalSpacing = 20
        Me.SuperTabControl1.TabIndex = 94
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2})
        Me.SuperTabControl1.TabVerticalSpacing = 10
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.GroupPanel5)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 37)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(1002, 580)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Mitarbeiter"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.GroupPanel1)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 37)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(1002, 580)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Zeiten"
        '
        'ColumnNameId
        '
        Me.ColumnNameId.DataPropertyName = "NameId"
        Me.ColumnNameId.HeaderText = "Name / ID"
        Me.ColumnNameId.Name = "ColumnNameId"
        '
        'ColumnImage1
        '
        Me.ColumnImage1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColumnImage1.HeaderText = "View"
        Me.ColumnImage1.Image = CType(resources.GetObject("ColumnImage1.Image"), System.Drawing.Image)
        Me.ColumnImage1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.ColumnImage1.Name = "ColumnImage1"
        Me.ColumnImage1.Width = 36
        '
        'ColumnName1
        '
        Me.ColumnName1.DataPropertyName = "Name1"
        Me.ColumnName1.HeaderText = "Name"
        Me.ColumnName1.Name = "ColumnName1"
        Me.ColumnName1.Width = 200
        '
        'ColumnPresent
        '
        Me.ColumnPresent.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColumnPresent.HeaderText = "Angemeldet"
        Me.ColumnPresent.Name = "ColumnPresent"
        Me.ColumnPresent.ReadOnly = True
        Me.ColumnPresent.Width = 69
        '
        'ColumnPictureLabel
        '
        Me.ColumnPictureLabel.DataPropertyName = "Picture1"
        Me.ColumnPictureLabel.HeaderText = "Picture1"
        Me.ColumnPictureLabel.Name = "ColumnPictureLabel"
        Me.ColumnPictureLabel.ReadOnly = True
        '
        'ColumnRfid
        '
        Me.ColumnRfid.DataPropertyName = "Rfid1"
        Me.ColumnRfid.HeaderText = "RFID Code"
        Me.ColumnRfid.Name = "ColumnRfid"
        '
        'Form1A_Table
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1026, 693)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "Form1A_Table"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form1A_Table"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.DataGridViewX2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        CType(Me.DateTimeInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNoData.ResumeLayout(False)
        Me.PanelNoData.PerformLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel5.ResumeLayout(False)
        CType(Me.BindingNavigatorEx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV_Namen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
