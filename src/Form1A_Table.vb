' A form showing a data table, with buttons to print it, export it as XML or as semicolon- or
' tab-separated text, autosize its columns, and open a raw-data view or a settings dialog.
' Printing runs in a fixed order. The print click has PreparePrintArtikel copy the selected
' columns of Form1.BindingSource1 into dgv1 as text and make dgv1 the print source. Print then
' raises BeginPrint, which resets the row and page counters. PrintPage follows once per page, and
' the row position it keeps in nRowPos carries from one page to the next.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1A_Table
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposes only the container of designer components, and only on an explicit Dispose, not
        ' during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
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

    Private nTotalWidth As Int16 'ComboBox 
    Private nRowPos As Int16
    Private NewPage As Boolean 'Indicates if a new page reached 
    Private nPageNo As Int16  'Count pages 

    Public DruckQuelleDGV As DataGridView
    Public DruckHeader As String
    Public DruckUserName As String
    Public streamToPrint As System.IO.StreamReader
    Public printFont As System.Drawing.Font

    'print
    Private Sub ButtonItem_Print_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_Print.Click
        ' The print source has to be filled before Print, because PrintPage reads DruckQuelleDGV
        ' and DruckHeader.
        PreparePrintArtikel()
        ' A preview before leaves its own controller on the document, which would print to the screen.
        PrintDocument1.PrintController = New Drawing.Printing.StandardPrintController
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Fills dgv1 with the rows of the times table, in just the columns whose PrintingFlag is set and
    ''' with the values as the grid shows them, and makes it the landscape print source.
    ''' </summary>
    Private Sub PreparePrintArtikel()
        ' The fields and flags arrays are paired by index: flags(i) decides whether the column
        ' named fields(i) is printed, so both arrays must keep the same order and length.
        Dim fields() As String = {"Index", "Id", "Type", "DateStart", "DateEnd", "User", "OrderID", "Job", "xValue", "xTime", "xInfo1"}
        Dim flags() As Boolean = {Form1.PrintingFlag_Index, Form1.PrintingFlag_Id, Form1.PrintingFlag_Type, Form1.PrintingFlag_DateStart, Form1.PrintingFlag_DateEnd,
                                  Form1.PrintingFlag_MitarbeiterID, Form1.PrintingFlag_OrderID, Form1.PrintingFlag_Job, Form1.PrintingFlag_xValue1, Form1.PrintingFlag_xTime1, Form1.PrintingFlag_xInfo1}
        ' Without this, the grid's empty new-row line would count in Rows.Count and print as a
        ' blank row.
        dgv1.AllowUserToAddRows = False
        ' Rows and columns from an earlier print are cleared so that a changed flag selection
        ' takes effect.
        dgv1.Rows.Clear()
        dgv1.Columns.Clear()
        For i As Integer = 0 To fields.Length - 1
            ' The header text is taken from the DataGridViewX1 column of the same name, so every
            ' name in fields must exist there.
            If flags(i) Then dgv1.Columns.Add(fields(i), DataGridViewX1.Columns(fields(i)).HeaderText)
        Next
        ' With no flag set there are no columns, and DataGridView.Rows.Add would throw, so no rows
        ' are added and only the header prints.
        If dgv1.Columns.Count > 0 Then
            For Each drv As DataRowView In Form1.BindingSource1
                ' Each value goes through the type converter of its own runtime type, so a date,
                ' for example, is printed as its converter's string form and not as the grid's
                ' formatted display.
                dgv1.Rows.Add(dgv1.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) ComponentModel.TypeDescriptor.GetConverter(drv(c.Name)).ConvertToString(drv(c.Name))).ToArray())
            Next
        End If
        DruckQuelleDGV = dgv1
        DruckHeader = Me.Text
        PrintDocument1.DefaultPageSettings.Landscape = True
    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Reset for each print job; otherwise a second print would begin at the row where the last
        ' one ended.
        nRowPos = 0
        nPageNo = 1
        ' Text that is too wide stays on one line and ends in an ellipsis rather than wrapping out
        ' of its cell.
        oStringFormat = New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter, .FormatFlags = StringFormatFlags.NoWrap}
    End Sub

    ''' <summary>
    ''' Draws the header, the column titles and as many rows of DruckQuelleDGV as fit on the page;
    ''' the rest follow on the next pages.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Under Mono text is placed in the units of the device whatever the page unit, so a page for
        ' the printer, whose unit is the point, is drawn in points; in the default unit the text left
        ' the cells and was cut away. The preview draws in its own unit.
        If Not PrintDocument1.PrintController.IsPreview Then e.Graphics.PageUnit = GraphicsUnit.Point
        ' MarginBounds is given in hundredths of an inch and a point is 1/72 inch, so in points it
        ' is scaled by 0.72; a 100 margin becomes 72 points.
        Dim scale As Single = If(e.Graphics.PageUnit = GraphicsUnit.Point, 0.72F, 1.0F)
        Dim bounds As Rectangle = Rectangle.Round(New RectangleF(e.MarginBounds.X * scale, e.MarginBounds.Y * scale, e.MarginBounds.Width * scale, e.MarginBounds.Height * scale))
        ' Four units of padding are added to the font height of the grid, in the current page
        ' unit.
        Dim rowHeight As Integer = CInt(DruckQuelleDGV.Font.GetHeight(e.Graphics)) + 4
        ' All columns share the width equally. For example, a width of 720 across 7 columns gives
        ' 102 each, and the remainder of 6 is left blank. Math.Max prevents a division by zero
        ' when there are no columns.
        Dim colWidth As Integer = bounds.Width \ Math.Max(1, DruckQuelleDGV.Columns.Count)
        Dim y As Integer = bounds.Top
        Using headerFont As New Font(DruckQuelleDGV.Font.FontFamily, 12, FontStyle.Bold)
            e.Graphics.DrawString(DruckHeader, headerFont, Brushes.Black, bounds.Left, y)
            y += CInt(headerFont.GetHeight(e.Graphics)) + 7
        End Using
        ' NewPage makes the first pass of the loop on each page draw the column titles instead of
        ' a data row.
        NewPage = True
        Do
            Dim x As Integer = bounds.Left
            For Each col As DataGridViewColumn In DruckQuelleDGV.Columns
                Dim cell As New Rectangle(x, y, colWidth, rowHeight)
                e.Graphics.DrawRectangle(Pens.Black, cell)
                Dim text As String = If(NewPage, col.HeaderText, CStr(DruckQuelleDGV.Rows(nRowPos).Cells(col.Index).Value))
                e.Graphics.DrawString(text, DruckQuelleDGV.Font, Brushes.Black, cell, oStringFormat)
                x += colWidth
            Next
            ' Only data rows advance nRowPos; the title row does not use up a record.
            If Not NewPage Then nRowPos += 1
            NewPage = False
            y += rowHeight
        Loop While nRowPos < DruckQuelleDGV.Rows.Count AndAlso y + rowHeight <= bounds.Bottom
        ' The page number is drawn just below the bottom margin, outside the area used for the
        ' table.
        e.Graphics.DrawString("Seite " & nPageNo.ToString, DruckQuelleDGV.Font, Brushes.Black, bounds.Left, bounds.Bottom + 5)
        nPageNo += 1
        ' True makes the printing system raise PrintPage again, and that call resumes at nRowPos.
        e.HasMorePages = nRowPos < DruckQuelleDGV.Rows.Count
    End Sub

    Private Sub BT_TableResize_Click(sender As System.Object, e As System.EventArgs) Handles BT_TableResize.Click
        ' Sizes every column of the displayed grid to its content.
        DataGridViewX1.AutoResizeColumns()
    End Sub

    'Rohdaten
    Private Sub ButtonItem11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem11.Click
        Dim frm As New Form3_Tabelle
        ' The title is read late-bound from the Text of the clicked item.
        frm.Text = sender.Text
        frm.ShowDialog()
    End Sub

    Private Sub ButtonItem_ExportXml_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_ExportXml.Click
        ' OverwritePrompt asks before an existing file is replaced.
        Dim fSavefile As New SaveFileDialog With {.DefaultExt = "xml", .OverwritePrompt = True, .Filter = "XML Datei (*.xml)|*.xml"}
        If fSavefile.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Saves Form1's dataset and table only if the user confirmed a file name.
            SaveFile2XML(Form1.DS1, Form1._DataTable1, fSavefile.FileName, True)
        End If
    End Sub

    Private Sub ButtonItem_SaveXlsSemi_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_SaveXlsSemi.Click
        ' The same export with a semicolon as the separator; the tab button below differs only in
        ' that character.
        SaveFile2XLS(";"c, DataGridViewX1)
    End Sub

    Private Sub ButtonItem_SavelXlsTab_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_SavelXlsTab.Click
        SaveFile2XLS(ControlChars.Tab, DataGridViewX1)
    End Sub

    Private Sub ButtonItem_Settings_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_Settings.Click
        Dim frm As New Form_Setup
        ' The settings dialog gets a reference to the grid on this form, not a copy of it.
        frm.myDGV = DataGridViewX1
        frm.Text = sender.Text
        frm.ShowDialog()
    End Sub

End Class
