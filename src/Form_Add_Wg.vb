''' <summary>
''' Lets the user maintain a list of text entries in ListBox1. Entries can be added or edited
''' through a Form_Input_Box dialog, deleted after confirmation, or sorted alphabetically. Each
''' input dialog is disposed once its text has been read, and the count label is refreshed on load,
''' add and delete. ButtonX3 closes the form with DialogResult.OK, while ButtonItem_Exit closes it
''' without setting a result.
''' </summary>
Public Class Form_Add_Wg
    Public FileName_Show As String

    Private Sub Form_Add_Wg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows how many entries the list already holds when the form opens, so an empty list
        ' shows 0.
        LabelItem_Count.Text = ListBox1.Items.Count.ToString()
        LB_FileInfo.Text = Form1._FileJobList
    End Sub

    ''' <summary>
    ''' deselect selected row
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ListBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDoubleClick
        ' Double-clicking clears the selection; the check skips the assignment when nothing is
        ' selected.
        If ListBox1.SelectedIndex >= 0 Then
            ListBox1.SelectedIndex = -1
        End If
    End Sub

    Private Sub Form_Add_Wg_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        MessageBox.Show("Bearbeiten Sie hier Ihre zulässigen Listen. Sie müssen Listen zuerst definieren, bevor Sie diese verwenden können.")
        ' Setting Cancel suppresses the form's default help processing once the message has been
        ' shown.
        e.Cancel = True
    End Sub

    Private Sub ButtonItem_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Exit.Click
        Me.Close()
    End Sub

    Private Sub ButtonItem_New_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_New.Click
        Dim frmInputBox As New Form_Input_Box

        frmInputBox.Text = "Add " & Me.Text
        frmInputBox.ShowDialog()

        ' Only OK adds the typed text; it is added as is, so adding "A" twice gives two entries.
        If frmInputBox.DialogResult = Windows.Forms.DialogResult.OK Then
            ListBox1.Items.Add(frmInputBox.TextBoxX1.Text)
        End If
        frmInputBox.Dispose()
        LabelItem_Count.Text = ListBox1.Items.Count.ToString()

    End Sub

    Private Sub ButtonItem_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Edit.Click
        Dim strSelectedItem As String = ""
        Dim frmInputBox As New Form_Input_Box

        Try
            ' SelectedItem is Nothing when no row is marked, so IsNullOrEmpty shows the hint; the
            ' Catch covers an item that cannot be converted to String.
            strSelectedItem = ListBox1.SelectedItem  'Auslesen des Influencing Factor
            If String.IsNullOrEmpty(strSelectedItem) Then
                MessageBox.Show("Bitte gewünschten Eintrag markieren!", sender.Text)
                frmInputBox.Dispose()
                Exit Sub
            Else
                frmInputBox.TextBoxX1.Text = strSelectedItem 'Vorbelegung der Texbox im Input Dialog
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Edit Fail")
            frmInputBox.Dispose()
            Exit Sub
        End Try

        frmInputBox.ShowDialog()

        If frmInputBox.DialogResult = Windows.Forms.DialogResult.OK Then

            Try
                ' The old text is removed and the new text appended, so the edited entry moves to
                ' the end unless Sorted is on.
                ListBox1.Items.Remove(strSelectedItem)
            Catch ex As Exception

            End Try
            ListBox1.Items.Add(frmInputBox.TextBoxX1.Text)

        End If
        frmInputBox.Dispose()

    End Sub

    Private Sub ButtonItem_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Del.Click
        ' No confirmation appears without a selection; Button2 makes No the default answer.
        If ListBox1.SelectedIndex < 0 Then 'Keine Auswahl vorhanden
            Exit Sub
        End If

        Dim dlgresult As DialogResult = MessageBox.Show("Markierte Einträge löschen?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If dlgresult = Windows.Forms.DialogResult.Yes Then
            DeleteSelectedItemsInListbox(ListBox1)
        End If
        LabelItem_Count.Text = ListBox1.Items.Count.ToString()

    End Sub

    Private Sub ButtonItem_SortAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_SortAlpha.Click
        ' Sorted sorts the current items and keeps later additions in order as well.
        ListBox1.Sorted = True
        ListBox1.SelectedItem = Nothing ' Unmark all selected
        ListBox1.EndUpdate()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' The caller of ShowDialog can tell this close from ButtonItem_Exit by the OK result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
