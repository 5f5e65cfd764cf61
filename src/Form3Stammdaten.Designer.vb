<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3Stammdaten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3Stammdaten))
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBoxX_IdLocked = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.BindingNavigatorEx1 = New DevComponents.DotNetBar.Controls.BindingNavigatorEx(Me.components)
        Me.BindingNavigatorAddNewItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorCountItem = New DevComponents.DotNetBar.LabelItem()
        Me.BindingNavigatorDeleteItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMoveFirstItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMovePreviousItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorPositionItem = New DevComponents.DotNetBar.TextBoxItem()
        Me.BindingNavigatorMoveNextItem = New DevComponents.DotNetBar.ButtonItem()
        Me.BindingNavigatorMoveLastItem = New DevComponents.DotNetBar.ButtonItem()
        Me.TB_PictureFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel_Picture = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.ButtonX_PictureEdit = New DevComponents.DotNetBar.ButtonX()
        Me.BT_PictureView = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_PictureSet = New DevComponents.DotNetBar.ButtonItem()
        Me.BT_PictureDel = New DevComponents.DotNetBar.ButtonItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelPicClick = New System.Windows.Forms.Label()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Message1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_RFID = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Name1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_Id = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanel_Picture.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'GroupPanel1
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.ButtonX1)
        Me.GroupPanel1.Controls.Add(Me.CheckBoxX_IdLocked)
        Me.GroupPanel1.Controls.Add(Me.BindingNavigatorEx1)
        Me.GroupPanel1.Controls.Add(Me.TB_PictureFile)
        Me.GroupPanel1.Controls.Add(Me.GroupPanel_Picture)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.TB_Message1)
        Me.GroupPanel1.Controls.Add(Me.TB_RFID)
        Me.GroupPanel1.Controls.Add(Me.TB_Name1)
        Me.GroupPanel1.Controls.Add(Me.TB_Id)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel1.Location = New System.Drawing.Point(11, 31)
        Me.GroupPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(676, 287)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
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
        Me.GroupPanel1.TabIndex = 0
        Me.GroupPanel1.Text = "Personendaten"
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = CType(resources.GetObject("ButtonX1.Image"), System.Drawing.Image)
        Me.ButtonX1.Location = New System.Drawing.Point(592, 3)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 19)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonX1.TabIndex = 60
        Me.ButtonX1.Text = "Undo"
        'CheckBoxX_IdLocked
        Me.CheckBoxX_IdLocked.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX_IdLocked.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX_IdLocked.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxX_IdLocked.Location = New System.Drawing.Point(344, 13)
        Me.CheckBoxX_IdLocked.Name = "CheckBoxX_IdLocked"
        Me.CheckBoxX_IdLocked.Size = New System.Drawing.Size(66, 23)
        Me.CheckBoxX_IdLocked.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.CheckBoxX_IdLocked.TabIndex = 59
        Me.CheckBoxX_IdLocked.Text = "ID Locked"
        'BindingNavigatorEx1
        Me.BindingNavigatorEx1.AddNewRecordButton = Me.BindingNavigatorAddNewItem
        Me.BindingNavigatorEx1.AntiAlias = True
        Me.BindingNavigatorEx1.CountLabel = Me.BindingNavigatorCountItem
        Me.BindingNavigatorEx1.CountLabelFormat = "of {0}"
        Me.BindingNavigatorEx1.DeleteButton = Me.BindingNavigatorDeleteItem
        Me.BindingNavigatorEx1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigatorEx1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorEx1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigatorEx1.Location = New System.Drawing.Point(0, 241)
        Me.BindingNavigatorEx1.MoveFirstButton = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigatorEx1.MoveLastButton = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigatorEx1.MoveNextButton = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigatorEx1.MovePreviousButton = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigatorEx1.Name = "BindingNavigatorEx1"
        Me.BindingNavigatorEx1.PositionTextBox = Me.BindingNavigatorPositionItem
        Me.BindingNavigatorEx1.Size = New System.Drawing.Size(670, 25)
        Me.BindingNavigatorEx1.Stretch = True
        Me.BindingNavigatorEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.BindingNavigatorEx1.TabIndex = 58
        Me.BindingNavigatorEx1.TabStop = False
        Me.BindingNavigatorEx1.Text = "BindingNavigatorEx1"
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.BeginGroup = True
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BindingNavigatorPositionItem.TextBoxWidth = 54
        Me.BindingNavigatorPositionItem.WatermarkColor = System.Drawing.SystemColors.GrayText
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.BeginGroup = True
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'TB_PictureFile
        Me.TB_PictureFile.Border.Class = "TextBoxBorder"
        Me.TB_PictureFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_PictureFile.FocusHighlightEnabled = True
        Me.TB_PictureFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_PictureFile.Location = New System.Drawing.Point(11, 199)
        Me.TB_PictureFile.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_PictureFile.Name = "TB_PictureFile"
        Me.TB_PictureFile.ReadOnly = True
        Me.TB_PictureFile.Size = New System.Drawing.Size(150, 18)
        Me.TB_PictureFile.TabIndex = 47
        Me.TB_PictureFile.TabStop = False
        Me.TB_PictureFile.WatermarkText = "Picture"
        'GroupPanel_Picture
        Me.GroupPanel_Picture.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel_Picture.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel_Picture.Controls.Add(Me.ButtonX_PictureEdit)
        Me.GroupPanel_Picture.Controls.Add(Me.PictureBox1)
        Me.GroupPanel_Picture.Controls.Add(Me.LabelPicClick)
        Me.GroupPanel_Picture.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanel_Picture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupPanel_Picture.Location = New System.Drawing.Point(11, 2)
        Me.GroupPanel_Picture.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupPanel_Picture.Name = "GroupPanel_Picture"
        Me.GroupPanel_Picture.Size = New System.Drawing.Size(150, 193)
        Me.GroupPanel_Picture.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel_Picture.Style.BackColorGradientAngle = 90
        Me.GroupPanel_Picture.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GroupPanel_Picture.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Picture.Style.BorderBottomWidth = 1
        Me.GroupPanel_Picture.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel_Picture.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Picture.Style.BorderLeftWidth = 1
        Me.GroupPanel_Picture.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Picture.Style.BorderRightWidth = 1
        Me.GroupPanel_Picture.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel_Picture.Style.BorderTopWidth = 1
        Me.GroupPanel_Picture.Style.CornerDiameter = 4
        Me.GroupPanel_Picture.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel_Picture.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel_Picture.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel_Picture.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel_Picture.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Picture.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel_Picture.TabIndex = 57
        Me.GroupPanel_Picture.Text = "Picture"
        'ButtonX_PictureEdit
        Me.ButtonX_PictureEdit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_PictureEdit.AutoExpandOnClick = True
        Me.ButtonX_PictureEdit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_PictureEdit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_PictureEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_PictureEdit.Location = New System.Drawing.Point(0, 149)
        Me.ButtonX_PictureEdit.Name = "ButtonX_PictureEdit"
        Me.ButtonX_PictureEdit.Size = New System.Drawing.Size(144, 23)
        Me.ButtonX_PictureEdit.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX_PictureEdit.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.BT_PictureView, Me.BT_PictureSet, Me.BT_PictureDel})
        Me.ButtonX_PictureEdit.TabIndex = 19
        Me.ButtonX_PictureEdit.TabStop = False
        Me.ButtonX_PictureEdit.Text = "Edit"
        'BT_PictureView
        Me.BT_PictureView.GlobalItem = False
        Me.BT_PictureView.Image = CType(resources.GetObject("BT_PictureView.Image"), System.Drawing.Image)
        Me.BT_PictureView.Name = "BT_PictureView"
        Me.BT_PictureView.Text = "View"
        'BT_PictureSet
        Me.BT_PictureSet.GlobalItem = False
        Me.BT_PictureSet.Name = "BT_PictureSet"
        Me.BT_PictureSet.Text = "Set"
        'BT_PictureDel
        Me.BT_PictureDel.GlobalItem = False
        Me.BT_PictureDel.Image = CType(resources.GetObject("BT_PictureDel.Image"), System.Drawing.Image)
        Me.BT_PictureDel.Name = "BT_PictureDel"
        Me.BT_PictureDel.Text = "Del"
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 116)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        'LabelPicClick
        Me.LabelPicClick.AutoSize = True
        Me.LabelPicClick.BackColor = System.Drawing.Color.Transparent
        Me.LabelPicClick.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPicClick.Location = New System.Drawing.Point(3, 123)
        Me.LabelPicClick.Name = "LabelPicClick"
        Me.LabelPicClick.Size = New System.Drawing.Size(58, 12)
        Me.LabelPicClick.TabIndex = 46
        Me.LabelPicClick.Text = "Click for XXL"
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.Location = New System.Drawing.Point(176, 84)
        Me.LabelX4.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(56, 20)
        Me.LabelX4.TabIndex = 7
        Me.LabelX4.Text = "Message"
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(176, 60)
        Me.LabelX3.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(56, 20)
        Me.LabelX3.TabIndex = 6
        Me.LabelX3.Text = "RFID Code"
        'LabelX2
        Me.LabelX2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(176, 36)
        Me.LabelX2.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(56, 20)
        Me.LabelX2.TabIndex = 5
        Me.LabelX2.Text = "Name"
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(176, 11)
        Me.LabelX1.Margin = New System.Windows.Forms.Padding(2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(56, 20)
        Me.LabelX1.TabIndex = 4
        Me.LabelX1.Text = "Personal ID"
        'TB_Message1
        Me.TB_Message1.Border.Class = "TextBoxBorder"
        Me.TB_Message1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Message1.FocusHighlightEnabled = True
        Me.TB_Message1.Location = New System.Drawing.Point(252, 86)
        Me.TB_Message1.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Message1.Multiline = True
        Me.TB_Message1.Name = "TB_Message1"
        Me.TB_Message1.Size = New System.Drawing.Size(299, 58)
        Me.TB_Message1.TabIndex = 3
        Me.TB_Message1.WatermarkText = "Message1"
        'TB_RFID
        Me.TB_RFID.Border.Class = "TextBoxBorder"
        Me.TB_RFID.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_RFID.FocusHighlightEnabled = True
        Me.TB_RFID.Location = New System.Drawing.Point(252, 62)
        Me.TB_RFID.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_RFID.Name = "TB_RFID"
        Me.TB_RFID.Size = New System.Drawing.Size(130, 20)
        Me.TB_RFID.TabIndex = 2
        Me.TB_RFID.WatermarkText = "RFID"
        'TB_Name1
        Me.TB_Name1.Border.Class = "TextBoxBorder"
        Me.TB_Name1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Name1.FocusHighlightEnabled = True
        Me.TB_Name1.Location = New System.Drawing.Point(252, 37)
        Me.TB_Name1.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Name1.Name = "TB_Name1"
        Me.TB_Name1.Size = New System.Drawing.Size(299, 20)
        Me.TB_Name1.TabIndex = 1
        Me.TB_Name1.WatermarkText = "Name"
        'TB_Id
        Me.TB_Id.Border.Class = "TextBoxBorder"
        Me.TB_Id.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Id.FocusHighlightEnabled = True
        Me.TB_Id.Location = New System.Drawing.Point(252, 13)
        Me.TB_Id.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Id.Name = "TB_Id"
        Me.TB_Id.Size = New System.Drawing.Size(87, 20)
        Me.TB_Id.TabIndex = 0
        Me.TB_Id.WatermarkText = "Personal ID"
        'ButtonX_Exit
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 343)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(735, 50)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX_Exit.TabIndex = 21
        Me.ButtonX_Exit.Text = "OK E&xit"
        'Form3Stammdaten
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(735, 393)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.GroupPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3Stammdaten"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form3Stammdaten"
        Me.GroupPanel1.ResumeLayout(False)
        CType(Me.BindingNavigatorEx1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanel_Picture.ResumeLayout(False)
        Me.GroupPanel_Picture.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TB_Message1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_RFID As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Name1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_Id As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupPanel_Picture As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ButtonX_PictureEdit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_PictureView As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_PictureSet As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_PictureDel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelPicClick As System.Windows.Forms.Label
    Friend WithEvents TB_PictureFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BindingNavigatorEx1 As DevComponents.DotNetBar.Controls.BindingNavigatorEx
    Friend WithEvents BindingNavigatorAddNewItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorCountItem As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BindingNavigatorDeleteItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveFirstItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMovePreviousItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorPositionItem As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents BindingNavigatorMoveNextItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BindingNavigatorMoveLastItem As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxX_IdLocked As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
End Class
