<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1A_Table
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates every control and assigns it to its WithEvents field, which is
    ''' when the Handles clauses get hooked up. Code that touches a control or expects its events
    ''' must come after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and the components in the
        ' container may already be finalized, so they are released only on an explicit Dispose.
        ' components stays Nothing when the designer placed no component that needs the container,
        ' hence the Nothing check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, outside the If, so the window handle and the child
        ' controls are always released. Skipping it would leak the handle.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DGV_Namen As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBox_Active As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DateTimeInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BT_MitarbeiterEdit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LB_CurrentNameI As DevComponents.DotNetBar.LabelX
    Friend WithEvents PanelNoData As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataGridViewX2 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' The grid columns are fields so code can reach them by name. That keeps working when the
    ''' column order is changed in the designer.
    ''' </summary>
    Friend WithEvents ColumnNameId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnImage1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPresent As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnPictureLabel As DevComponents.DotNetBar.Controls.DataGridViewLabelXColumn
    Friend WithEvents ColumnRfid As System.Windows.Forms.DataGridViewTextBoxColumn

    Private oStringFormat As StringFormat ''Object to align Text in TextBox 
    Private oStringFormatComboBox As StringFormat ' Object to align Text in ComboBox 
    Private oButton As Button  'Object to draw Button 
    Private oCheckbox As CheckBox ' Object to draw CheckBox 
    Private oComboBox As ComboBox 'Object to draw Combobox 

    ''' <summary>
    ''' These Int16 counters hold at most 32,767. With integer overflow checks on, going past that
    ''' raises an OverflowException.
    ''' </summary>
    Private nTotalWidth As Int16 'ComboBox 
    Private nRowPos As Int16
    Private NewPage As Boolean 'Indicates if a new page reached 
    Private nPageNo As Int16  'Count pages 

    ''' <summary>
    ''' These print settings are Public and start as Nothing. A caller has to fill them before
    ''' printing starts.
    ''' </summary>
    Public DruckQuelleDGV As DataGridView
    Public DruckHeader As String
    Public DruckUserName As String
    Public streamToPrint As System.IO.StreamReader
    Public printFont As System.Drawing.Font

End Class
