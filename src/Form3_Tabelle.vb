' Shows Form1.DT1 in a sortable grid through BindingSource1, and lets the user filter, mark and
' delete its rows. Every filter path ends in SetFilter, which ANDs a new clause onto
' BindingSource1.Filter and keeps Label_Filter and SwitchButton_Filter in step with it. Marking
' writes "MRK" into Mark1Intern and sets Form1._MarkerFilter. Turning the switch off uses that
' flag to clear the marks before the filter is dropped. Date-range choices are kept in
' Form1.Filter_DateStart and Filter_DateEnd, so the dialog reopens with the last range.
Imports DevComponents.DotNetBar

Public Class Form3_Tabelle


    Private Sub Form3_Tabelle_Load(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load
        With BindingSource1
            ' The DataView wraps the shared Form1.DT1, so edits, marks and deletes made here
            ' change that table's rows, and filtering or sorting here affects only this view.
            .DataSource = New DataView(Form1.DT1)
            .Sort = "DateStart"
        End With


    End Sub

    Private Sub Form3_Tabelle_Shown(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Me.Shown

        With DataGridViewX1
            .DataSource = BindingSource1
            .AutoResizeColumns()
        End With


        ' Header text and visibility come from the Form1A_Table grid, matched by column name, so
        ' both grids label and hide the same columns.
        For Each DgColumn As DataGridViewColumn In Form1A_Table.DataGridViewX1.Columns
            DataGridViewX1.Columns(DgColumn.Name).HeaderText = DgColumn.HeaderText
            DataGridViewX1.Columns(DgColumn.Name).Visible = DgColumn.Visible
        Next

    End Sub



    Private Sub BT_Exit_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles BT_Exit.Click
        Me.Close()
    End Sub

    Private Sub SwitchButton_Filter_ValueChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles SwitchButton_Filter.ValueChanged

        ' Only switching the filter off does anything here; while the value is True, SetFilter has
        ' already applied the filter.
        If SwitchButton_Filter.Value = True Then Exit Sub

        If BindingSource1.Count > 0 Then

            ' The current row's DateStart is saved before the filter is removed, because removing
            ' it changes positions and the row must be found again afterwards.
            Dim rowView_Source As DataRowView = CType(BindingSource1.Current, DataRowView)

            Dim currentDate As String = CType( _
            rowView_Source.Item("DateStart"), String)

            ' Marks are cleared while the view is still limited to the marked rows, so only those
            ' rows are touched, and only once.
            If Form1._MarkerFilter = True Then
                For Each R As DataRowView In BindingSource1
                    R("Mark1Intern") = DBNull.Value
                Next
                BindingSource1.EndEdit()
                Form1._MarkerFilter = False
            End If

            BindingSource1.RemoveFilter()


            'Set focus to same row anchored by DateStart 
            Dim index As Integer = BindingSource1.Find("DateStart", currentDate)
            ' Find returns the first match, so if DateStart values repeat, the cursor lands on the
            ' first row with that value; -1 leaves the position unchanged.
            If index > -1 Then
                BindingSource1.Position = index
                DataGridViewX1.CurrentRow.Selected = True
            End If


        Else
            ' An empty view holds no row to re-anchor, so the filter is just removed.
            BindingSource1.RemoveFilter()
        End If

        SetFilterAllOff()

        LimitDemo()


    End Sub

    ''' <summary>
    ''' The switch is disabled here and is enabled again only by SetFilter once a non-empty filter
    ''' exists.
    ''' </summary>
    Public Sub SetFilterAllOff()
        SwitchButton_Filter.Value = False
        SwitchButton_Filter.Enabled = False
        Label_Filter.Text = "NO Filter"
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Delete_MarkedItems(True, BindingNavigatorDeleteItem.Text)
    End Sub

    Private Sub Delete_MarkedItems(ByVal Verbose As Boolean, _
    ByVal myTitle As String)

        If BindingSource1.Count <= 0 Then Exit Sub
        ' With nothing selected, the current row is selected so the delete acts on it.
        If DataGridViewX1.SelectedRows.Count <= 0 Then
            DataGridViewX1.CurrentRow.Selected = True
        End If

        Dim MyDecision As DialogResult

        MyDecision = MessageBox.Show("Markierte Einträge löschen?", myTitle, _
        MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
        MessageBoxDefaultButton.Button2)

        If MyDecision = DialogResult.Yes Then
            Me.Cursor = Cursors.WaitCursor


            For Each rowSelected As DataGridViewRow In DataGridViewX1.SelectedRows
                ' The grid is bound, so removing a grid row removes it through BindingSource1 from
                ' the view and its table.
                DataGridViewX1.Rows.Remove(rowSelected)

            Next

            Me.Cursor = Cursors.Default

        End If

    End Sub


    Private Sub ButtonItem6_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ButtonItem6.Click

        ' Mark selected records 

        If BindingSource1.Count <= 0 Then Exit Sub

        If DataGridViewX1.SelectedRows.Count <= 0 Then _
        DataGridViewX1.CurrentRow.Selected = True

        Dim rowView_Source As DataRowView
        Dim SetValue As String = "MRK"

        For Each rowSelected As DataGridViewRow In DataGridViewX1.SelectedRows

            ' Grid row indexes match BindingSource1 positions because the grid is bound to it, so
            ' Item(index) gives the same record.
            rowView_Source = CType(BindingSource1.Item(rowSelected.Index), DataRowView)

            rowView_Source.Item("Mark1Intern") = SetValue
            Form1._MarkerFilter = True
        Next

        ' EndEdit commits the pending Mark1Intern edits before the filter is applied, so the new
        ' values are filtered on.
        BindingSource1.EndEdit()

        If Form1._MarkerFilter = True Then
            Dim myField As String = "Mark1Intern"
            Dim myValue As String = SetValue
            ' This yields "(Mark1Intern like 'MRK')", and SetFilter ANDs it onto any existing
            ' filter, narrowing the view to the marked rows.
            Dim myFilter As String = "(" & myField & _
            " like '" & myValue & "')"
            SetFilter(myFilter)

        End If


    End Sub


    Private Sub FilterSetOn(ByVal myField As String, _
    ByVal myHeader As String, _
    ByVal myAnzeige As String)

        Dim myvalue As String

        Dim ifbox As New Form_Input_Box
        ifbox.TbInfo.Text = "Verwenden Sie % für Wildcard " & _
        "(beliebige Zeichenkette) am Anfang oder Ende! " & _
        "Beispiel: %tee% findet Eistee, Bergteenager etc"
        ifbox.TbInfo.Visible = True
        ifbox.TextBoxX1.Text = myAnzeige


        If Form1._FilterAutoSuggest = True Then
            ifbox.ComboBox1.AutoCompleteMode = AutoCompleteMode.Suggest
            ifbox.ComboBox1.AutoCompleteSource = AutoCompleteSource.CustomSource

            ' Suggestions come from the rows visible now, so an existing filter narrows them; each
            ' distinct value goes into the combo list once.
            For Each D As DataRowView In BindingSource1 'iterate over rowsview

                ' A value that cannot be cast to String (for example DBNull) throws here and is
                ' skipped, so the other rows still feed the suggestions.
                Try

                    ifbox.ComboBox1.AutoCompleteCustomSource.Add(CType(D.Item(myField), String))
                    If Not ifbox.ComboBox1.Items.Contains(D.Item(myField)) Then
                        ifbox.ComboBox1.Items.Add(D.Item(myField))
                    End If

                Catch ex As Exception
                End Try

            Next
        End If

        myvalue = ifbox.start(myHeader & DataGridViewX1.Columns(myField).HeaderText, True)
        ' Cancelling the dialog leaves the current filter as it is.
        If ifbox.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Single quotes are doubled for the LIKE literal: O'Brien gives "(User like 'O''Brien')";
        ' % wildcards typed by the user pass through.
        Dim myFilter As String = "(" & myField & _
           " like '" & Replace(myvalue, "'", "''") & "')"

        SetFilter(myFilter)


    End Sub

    Public Sub SetFilter(ByVal myFilter As String)


        Try
            ' Clauses accumulate: an existing "(Type like 'A')" plus "(User like 'B')" becomes
            ' "(Type like 'A') and (User like 'B')".
            If Not String.IsNullOrEmpty(BindingSource1.Filter) Then

                BindingSource1.Filter = BindingSource1.Filter & " and " & myFilter

            Else
                BindingSource1.Filter = myFilter
            End If
        Catch ex As Exception
            ' An invalid expression is reported and not rethrown; the block below still syncs the
            ' label and switch to whatever Filter now holds.
            MessageBox.Show(ex.Message, "**ERROR Filter**", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try

        If String.IsNullOrEmpty(BindingSource1.Filter) = True Then
            Label_Filter.Text = "Filter OFF"
            SwitchButton_Filter.Value = False
            SwitchButton_Filter.Enabled = False
        Else
            Label_Filter.Text = BindingSource1.Filter
            SwitchButton_Filter.Value = True
            SwitchButton_Filter.Enabled = True
        End If


    End Sub

    '----------------------Filter------------------------------
    Private Sub ButtonItem_Filter_PopupOpen(ByVal sender As Object, _
    ByVal e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem_Filter.PopupOpen


        ' This runs on every popup open, pairing each menu item with its grid column by name.
        ConfigureButton(DataGridViewX1.Columns("DateStart"), ButtonItem_xxTimeStamp)
        ConfigureButton(DataGridViewX1.Columns("Type"), ButtonItem_xxType)
        ConfigureButton(DataGridViewX1.Columns("User"), ButtonItem_xxPersID)
        ConfigureButton(DataGridViewX1.Columns("OrderID"), ButtonItem_xxOrderID)
        ConfigureButton(DataGridViewX1.Columns("Job"), ButtonItem_xxJob)
        ConfigureButton(DataGridViewX1.Columns("xInfo1"), ButtonItem_xxInfo1)

    End Sub

    Private Sub ButtonItem_xxTimeStamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_xxTimeStamp.Click


        Dim sInput As String = ""

        ' The dialog starts on the last chosen range stored in Form1.
        Dim frmBox As New From_Datum

        frmBox.Text = "FILTER " & ButtonItem_xxTimeStamp.Text
        frmBox.DateTimeInput1.Value = Form1.Filter_DateStart
        frmBox.DateTimeInput2.Value = Form1.Filter_DateEnd

        Dim MyDecision As DialogResult = frmBox.ShowDialog()
        If MyDecision = DialogResult.OK Then

            ' A midnight Date converts to text without a time, so the range runs from 00:00 on the
            ' first day to 23:59 on the last; picking the same day for both gives that one whole
            ' day.
            Dim DateStart As String = frmBox.DateTimeInput1.Value.Date & " 00:00"
            Dim DateEnd As String = frmBox.DateTimeInput2.Value.Date & " 23:59"

            sInput = " DateStart >= '" & DateStart & "'" & _
            " AND DateStart <= '" & DateEnd & "'"

            SetFilter(sInput)

            ' The range is stored only on OK, after the filter has been applied, so Cancel keeps
            ' the previous range.
            Form1.Filter_DateStart = frmBox.DateTimeInput1.Value
            Form1.Filter_DateEnd = frmBox.DateTimeInput2.Value


        End If
        ' The dialog is disposed on both outcomes, because ShowDialog does not dispose the form.
        frmBox.Dispose()

    End Sub


    Private Sub ButtonItem_xxType_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ButtonItem_xxType.Click
        ' The current row's Type value pre-fills the input box; the handlers below do the same for
        ' their own column.
        Dim RowView As DataRowView = CType(BindingSource1.Current, DataRowView)
        FilterSetOn("Type", "Filter Type: ", ParseValueDRV(RowView, "Type"))
    End Sub

    Private Sub ButtonItem_xxPersID_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ButtonItem_xxPersID.Click
        Dim RowView As DataRowView = CType(BindingSource1.Current, DataRowView)
        FilterSetOn("User", "Filter User: ", ParseValueDRV(RowView, "User"))
    End Sub


    Private Sub ButtonItem_xxOrderID_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ButtonItem_xxOrderID.Click
        Dim RowView As DataRowView = CType(BindingSource1.Current, DataRowView)
        FilterSetOn("OrderID", "Filter Order ID: ", ParseValueDRV(RowView, "OrderID"))
    End Sub

    Private Sub ButtonItem_xxJob_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ButtonItem_xxJob.Click
        Dim RowView As DataRowView = CType(BindingSource1.Current, DataRowView)
        FilterSetOn("Job", "Filter Job ID: ", ParseValueDRV(RowView, "Job"))
    End Sub


    Private Sub ButtonItem_xxInfo1_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ButtonItem_xxInfo1.Click
        Dim RowView As DataRowView = CType(BindingSource1.Current, DataRowView)
        FilterSetOn("xInfo1", "Filter Info: ", ParseValueDRV(RowView, "xInfo1"))
    End Sub

End Class
