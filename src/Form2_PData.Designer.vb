<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2_PData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2_PData))
        Me.TextBoxX_OrderNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_Value = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_Mitarbeiter = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Zeit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_Time = New DevComponents.DotNetBar.LabelX()
        Me.Label_Date = New DevComponents.DotNetBar.LabelX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonX_Exit = New DevComponents.DotNetBar.ButtonX()
        Me.CB_Joblist = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem_Joblist = New DevComponents.DotNetBar.ButtonItem()
        Me.RichTextBoxEx_Bemerkung = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LB_Date1 = New DevComponents.DotNetBar.LabelX()
        Me.Panel1.SuspendLayout()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxX_OrderNo
        '
        '
        '
        '
        Me.TextBoxX_OrderNo.Border.Class = "TextBoxBorder"
        Me.TextBoxX_OrderNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_OrderNo.FocusHighlightEnabled = True
        Me.TextBoxX_OrderNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_OrderNo.Location = New System.Drawing.Point(160, 141)
        Me.TextBoxX_OrderNo.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_OrderNo.Name = "TextBoxX_OrderNo"
        Me.TextBoxX_OrderNo.Size = New System.Drawing.Size(216, 23)
        Me.TextBoxX_OrderNo.TabIndex = 1
        '
        'TextBoxX_Value
        '
        '
        '
        '
        Me.TextBoxX_Value.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Value.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Value.FocusHighlightEnabled = True
        Me.TextBoxX_Value.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_Value.Location = New System.Drawing.Point(160, 195)
        Me.TextBoxX_Value.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_Value.Name = "TextBoxX_Value"
        Me.TextBoxX_Value.Size = New System.Drawing.Size(80, 23)
        Me.TextBoxX_Value.TabIndex = 3
        Me.TextBoxX_Value.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxX_Mitarbeiter
        '
        '
        '
        '
        Me.TextBoxX_Mitarbeiter.Border.Class = "TextBoxBorder"
        Me.TextBoxX_Mitarbeiter.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_Mitarbeiter.FocusHighlightEnabled = True
        Me.TextBoxX_Mitarbeiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX_Mitarbeiter.Location = New System.Drawing.Point(160, 114)
        Me.TextBoxX_Mitarbeiter.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBoxX_Mitarbeiter.Name = "TextBoxX_Mitarbeiter"
        Me.TextBoxX_Mitarbeiter.Size = New System.Drawing.Size(216, 23)
        Me.TextBoxX_Mitarbeiter.TabIndex = 0
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(12, 114)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(143, 23)
        Me.LabelX1.TabIndex = 24
        Me.LabelX1.Text = "Personal ID"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(12, 141)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(143, 23)
        Me.LabelX2.TabIndex = 25
        Me.LabelX2.Text = "Kunde / Auftrag"
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(10, 168)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(143, 23)
        Me.LabelX3.TabIndex = 26
        Me.LabelX3.Text = "Tätigkeit"
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(12, 195)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(143, 23)
        Me.LabelX4.TabIndex = 27
        Me.LabelX4.Text = "Anzahl / Menge"
        '
        'TB_Zeit
        '
        '
        '
        '
        Me.TB_Zeit.Border.Class = "TextBoxBorder"
        Me.TB_Zeit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Zeit.FocusHighlightEnabled = True
        Me.TB_Zeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Zeit.Location = New System.Drawing.Point(160, 222)
        Me.TB_Zeit.Margin = New System.Windows.Forms.Padding(2)
        Me.TB_Zeit.Name = "TB_Zeit"
        Me.TB_Zeit.Size = New System.Drawing.Size(80, 23)
        Me.TB_Zeit.TabIndex = 4
        Me.TB_Zeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(12, 224)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(143, 23)
        Me.LabelX5.TabIndex = 29
        Me.LabelX5.Text = "Zeit (Min)"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LB_Date1)
        Me.Panel1.Controls.Add(Me.Label_Time)
        Me.Panel1.Controls.Add(Me.Label_Date)
        Me.Panel1.Location = New System.Drawing.Point(12, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(364, 65)
        Me.Panel1.TabIndex = 31
        '
        'Label_Time
        '
        '
        '
        '
        Me.Label_Time.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time.Location = New System.Drawing.Point(108, 3)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(99, 23)
        Me.Label_Time.TabIndex = 33
        Me.Label_Time.Text = "12:59:00"
        '
        'Label_Date
        '
        '
        '
        '
        Me.Label_Date.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Label_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date.Location = New System.Drawing.Point(3, 3)
        Me.Label_Date.Name = "Label_Date"
        Me.Label_Date.Size = New System.Drawing.Size(99, 23)
        Me.Label_Date.TabIndex = 32
        Me.Label_Date.Text = "12.12.2000"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ButtonX_Exit
        '
        Me.ButtonX_Exit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX_Exit.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX_Exit.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Exit.Image = CType(resources.GetObject("ButtonX_Exit.Image"), System.Drawing.Image)
        Me.ButtonX_Exit.Location = New System.Drawing.Point(0, 368)
        Me.ButtonX_Exit.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonX_Exit.Name = "ButtonX_Exit"
        Me.ButtonX_Exit.Size = New System.Drawing.Size(524, 50)
        Me.ButtonX_Exit.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX_Exit.TabIndex = 6
        Me.ButtonX_Exit.Text = "Exit"
        '
        'CB_Joblist
        '
        Me.CB_Joblist.DisplayMember = "Text"
        Me.CB_Joblist.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CB_Joblist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Joblist.FocusHighlightEnabled = True
        Me.CB_Joblist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Joblist.FormattingEnabled = True
        Me.CB_Joblist.ItemHeight = 16
        Me.CB_Joblist.Location = New System.Drawing.Point(160, 168)
        Me.CB_Joblist.Margin = New System.Windows.Forms.Padding(2)
        Me.CB_Joblist.Name = "CB_Joblist"
        Me.CB_Joblist.Size = New System.Drawing.Size(247, 22)
        Me.CB_Joblist.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_Joblist.TabIndex = 2
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_Joblist})
        Me.Bar1.ItemSpacing = 10
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(524, 25)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 34
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem_Joblist
        '
        Me.ButtonItem_Joblist.Name = "ButtonItem_Joblist"
        Me.ButtonItem_Joblist.Text = "Joblist"
        '
        'RichTextBoxEx_Bemerkung
        '
        '
        '
        '
        Me.RichTextBoxEx_Bemerkung.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.RichTextBoxEx_Bemerkung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RichTextBoxEx_Bemerkung.Location = New System.Drawing.Point(160, 251)
        Me.RichTextBoxEx_Bemerkung.Name = "RichTextBoxEx_Bemerkung"
        Me.RichTextBoxEx_Bemerkung.Rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Microsoft San" & _
            "s Serif;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RichTextBoxEx_Bemerkung.Size = New System.Drawing.Size(352, 88)
        Me.RichTextBoxEx_Bemerkung.TabIndex = 5
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(10, 253)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(143, 23)
        Me.LabelX6.TabIndex = 36
        Me.LabelX6.Text = "Bemerkung"
        '
        'LB_Date1
        '
        '
        '
        '
        Me.LB_Date1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LB_Date1.Location = New System.Drawing.Point(4, 33)
        Me.LB_Date1.Name = "LB_Date1"
        Me.LB_Date1.Size = New System.Drawing.Size(165, 23)
        Me.LB_Date1.TabIndex = 34
        Me.LB_Date1.Text = "LabelX7"
        '
        'Form2_PData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGreen
        Me.ClientSize = New System.Drawing.Size(524, 418)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.RichTextBoxEx_Bemerkung)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.CB_Joblist)
        Me.Controls.Add(Me.ButtonX_Exit)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.TB_Zeit)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.TextBoxX_OrderNo)
        Me.Controls.Add(Me.TextBoxX_Value)
        Me.Controls.Add(Me.TextBoxX_Mitarbeiter)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2_PData"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form2_PData"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxX_OrderNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_Value As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_Mitarbeiter As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Zeit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Time As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_Date As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonX_Exit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CB_Joblist As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_Joblist As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RichTextBoxEx_Bemerkung As DevComponents.DotNetBar.Controls.RichTextBoxEx
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LB_Date1 As DevComponents.DotNetBar.LabelX
End Class
