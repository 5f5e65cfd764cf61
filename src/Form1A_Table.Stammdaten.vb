' Shows the record tables of Form1 in grids, edits the name master data through a Form3Stammdaten
' dialog and offers saving and a print preview. The name grids, both navigators and the add and
' edit paths all work on the shared Form1.BindingSource_Name, so moving in one control moves the
' current row for all of them. Load sets captions, the start month and the navigators; Shown then
' binds the grids and loads the column configuration.
Imports System.Drawing.Printing
Imports System.Windows.Forms.CheckBox


Partial Public Class Form1A_Table
    Inherits System.Windows.Forms.Form

    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox

    Private Sub Form1A_Table_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BT_TableResize.Text = "Tabelle automatisch anpassen"
        LabelDataFile.Text = Form1.LabelDataFile.Text

        'set the starting point for time measurement
        Dim x As DateTime = DateTime.Today 'all start with the first of the month
        ' Builds year-month-01 text, with the month padded to two digits (month 3 gives "03"), so
        ' the start is always the first day of the current month.
        Dim s As String = x.Year.ToString + "-" + x.Month.ToString("00") + "-01"
        DateTimeInput1.Value = s

        ' Both navigators share the name source, so they follow the same current row as DGV_Namen
        ' and DataGridViewX2.
        BindingNavigatorEx1.BindingSource = Form1.BindingSource_Name
        BindingNavigatorEx2.BindingSource = Form1.BindingSource_Name

    End Sub

    Private Sub Form1A_Table_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        With DataGridViewX1
            .DataSource = Form1.BindingSource1
            ' Columns are sized after binding, so the widths fit the loaded data.
            .AutoResizeColumns()
        End With


        ' The configuration path is the data-file label text joined with Form1._INIList, and it is
        ' applied to the main grid only after that grid is bound.
        Konfiguration_Laden(LabelDataFile.Text & Form1._INIList, DataGridViewX1)

        'Namen
        With DGV_Namen
            .DataSource = Form1.BindingSource_Name
        End With

        With DataGridViewX2
            .DataSource = Form1.BindingSource_Name

        End With

    End Sub


    'BT Save
    Private Sub ButtonItem_SaveXls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_SaveXls.Click
        Do_Speichern(True)
    End Sub


    Private Sub ButtonItem_DataPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_DataPath.Click
        ' The box caption comes from the clicked item's Text, read through late binding on sender.
        MessageBox.Show(Form1._DataPath, sender.Text, MessageBoxButtons.OK)
    End Sub

    Private Sub ButtonItem_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Exit.Click
        Me.Close()
    End Sub


    'Stammdaten
    Private Sub ButtonItem2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem2.Click

        ' Adding is blocked only while the demo panel is visible. With Demo_Max 12 and 12 rows,
        ' the 13th add is refused.
        If (Form1.PanelDemo.Visible = True And Form1.BindingSource_Name.Count >= Form1.Demo_Max) Then
            MessageBox.Show("Sorry: Die kostenfreie Demoversion erlaubt nur maximal " & Form1.Demo_Max.ToString & " Datensätze",
                            "Limit Demoversion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim frm As Form3Stammdaten = New Form3Stammdaten
        frm.Text = sender.text
        frm.ShowDialog()
        ' ShowDialog is modal, so DialogResult is read only after the dialog has closed.
        If frm.DialogResult = DialogResult.OK Then

            With Form1.BindingSource_Name
                ' AddNew gives a new row view; the column names must exist in the table behind the
                ' name source.
                Dim v As DataRowView = .AddNew()
                v("NameId") = frm.TB_Id.Text
                v("Name1") = frm.TB_Name1.Text
                v("Rfid1") = frm.TB_RFID.Text
                v("Picture1") = frm.TB_PictureFile.Text
                v("Message1") = frm.TB_Message1.Text
                ' The row view is committed first, then the source, so the new row stays in the
                ' list.
                v.EndEdit()
                .EndEdit()

            End With

        End If
        ' Disposing only after all text boxes have been copied keeps their values readable.
        frm.Dispose()

    End Sub

    'edit Mitarbeiter
    Private Sub BT_MitarbeiterEdit_Click(sender As System.Object, e As System.EventArgs) Handles BT_MitarbeiterEdit.Click
        Mitarbeiter_Edit(BT_MitarbeiterEdit.Text)
    End Sub
    Private Sub Mitarbeiter_Edit(myHeader As String)


        Dim frm As Form3Stammdaten = New Form3Stammdaten

        'controls binden to the binding source
        frm.TB_Id.DataBindings.Add(New Binding("Text", Form1.BindingSource_Name, "NameId"))
        frm.TB_Name1.DataBindings.Add(New Binding("Text", Form1.BindingSource_Name, "Name1"))
        frm.TB_RFID.DataBindings.Add(New Binding("Text", Form1.BindingSource_Name, "Rfid1"))
        frm.TB_PictureFile.DataBindings.Add(New Binding("Text", Form1.BindingSource_Name, "Picture1"))
        frm.TB_Message1.DataBindings.Add(New Binding("Text", Form1.BindingSource_Name, "Message1"))

        ''show the version from the row
        frm.CheckBoxX_IdLocked.Checked = True 'but locked
        frm.Text = myHeader
        ' The edit begins here, so that closing the dialog without OK Exit can discard it.
        TryCast(Form1.BindingSource_Name.Current, System.ComponentModel.IEditableObject)?.BeginEdit()
        frm.ShowDialog()

        ' Only OK Exit commits the edit; closing the dialog otherwise discards it. The boxes are
        ' unbound before the dialog is disposed, so no binding stays on the shared source.
        If frm.DialogResult = DialogResult.OK Then
            Form1.BindingSource_Name.EndEdit()
        Else
            Form1.BindingSource_Name.CancelEdit()
        End If
        For Each box As Control In {frm.TB_Id, frm.TB_Name1, frm.TB_RFID, frm.TB_PictureFile, frm.TB_Message1}
            box.DataBindings.Clear()
        Next
        frm.Dispose()

    End Sub


    'delete
    Private Sub ButtonItem4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem4.Click
        ' Deletion works on the shared name source, with DGV_Namen as the grid.
        Delete_MarkedItems(True, sender.Text, Form1.BindingSource_Name, DGV_Namen)
    End Sub

    'print preview
    Private Sub ButtonItem_PrintPreview_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem_PrintPreview.Click

        PreparePrintArtikel()
        ' The grid to print and the header are set before the preview starts, so printing
        ' PrintDocument1 can use them.
        DruckQuelleDGV = dgv1
        DruckHeader = Me.Text
        With PrintDocument1
            .DefaultPageSettings.Landscape = True

            Dim pp As New PrintPreviewDialog
            With pp
                ' Zoom 1 shows the page at full size in the maximized window.
                .PrintPreviewControl.Zoom = 1
                .Document = PrintDocument1
                .WindowState = FormWindowState.Maximized
                .ShowDialog()
                ' The preview dialog is disposed only after its modal ShowDialog returns.
                .Dispose()
            End With
        End With


    End Sub


End Class
