' Shows a person's time records and their total. A name grid bound to Form1.BindingSource_Name
' picks the person. ReadMitarbeiterValues turns that choice into a row filter on the shared
' Form1.BindingSource1, and CalcZeiten then adds up xTime over the rows that pass. The
' context-menu handlers add, edit, close or delete time rows through that same binding source, so
' every Current and row index they use points into the filtered view. Konfiguration_Laden is a
' shared reader that sets grid columns and the static print flags on Form1 from a key:value text
' file. Both places that build a filter first remove the old one and then call SetFilter, which
' ANDs onto whatever filter is still set.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO

Partial Public Class Form1A_Table
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each line is "KEY:rest" and is split at the first colon only. Lines with no colon, or with a
    ''' colon in the first position, are ignored. COLUMN lines set the columns of myDGV; the read at
    ''' the start passes no grid and leaves them to the admin area.
    ''' </summary>
    Friend Shared Sub Konfiguration_Laden(ByVal dateiname As String, ByVal myDGV As DataGridView)

        Dim colonIndex As Int16
        Dim Value1 As String
        Dim Value2 As String
        Dim x As StreamReader

        ' A missing file is not an error for the caller: it returns at once, and the message
        ' appears only in debug mode.
        If File.Exists(dateiname) = False Then
            If Form1.Button_DebugMode.Checked = True Then
                MessageBox.Show("Konfigurationsdatei nicht vorhanden! Bitte zuerst anlegen!", "Konfiguration lesen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            Exit Sub
        Else

            ' If the reader cannot be opened, the method also returns silently, so the columns and
            ' flags keep their current values.
            Try
                x = New StreamReader(dateiname)
            Catch ex As Exception
                Exit Sub
            End Try

            ' The file is closed also when a line cannot be read, e.g. a flag that is not True or
            ' False.
            Try
                While x.Peek() > -1
                    Value2 = x.ReadLine()
                    ' Only the first colon counts here, so for "COLUMN:2:DateStart:..." Value1 is
                    ' "COLUMN" and Value2 keeps the remaining colon-separated fields.
                    colonIndex = Value2.IndexOf(":")
                    If colonIndex > 0 Then
                        Value1 = Value2.Substring(0, colonIndex)
                        Value2 = Value2.Substring(colonIndex + 1)
                        ' Keys that match no Case are skipped, so unknown lines in the file do no
                        ' harm.
                        Select Case Value1
                            Case "COLUMN"
                                If myDGV Is Nothing Then Exit Select
                                Try
                                    ' After the key is removed, the fields are
                                    ' displayIndex:columnName:header:visible:width. For example, "
                                    ' 2 : DateStart : Beginn : True : 120" moves DateStart to
                                    ' position 2, titles it Beginn, shows it and makes it 120
                                    ' wide. A header that contains a colon shifts all later
                                    ' fields.
                                    Dim myString() As String = Value2.Split(":"c)
                                    myString(0) = myString(0).Trim(" "c)
                                    myString(1) = myString(1).Trim(" "c)
                                    myDGV.Columns(myString(1)).DisplayIndex = CInt(myString(0))
                                    myDGV.Columns(myString(1)).HeaderText = myString(2).Trim(" "c)
                                    myDGV.Columns(myString(1)).Visible = CType(myString(3), Boolean)
                                    myDGV.Columns(myString(1)).Width = CType(myString(4), Integer)
                                Catch ex As Exception
                                    If Form1.Button_DebugMode.Checked = True Then
                                        MessageBox.Show(Value2 & vbCrLf & ex.Message)
                                    End If
                                End Try
                            Case "PrintIndex"
                                ' Wert
                                Form1.PrintingFlag_Index = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintId"
                                ' Wert
                                Form1.PrintingFlag_Id = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintType"
                                ' Wert
                                Form1.PrintingFlag_Type = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintDateStart"
                                ' Wert
                                Form1.PrintingFlag_DateStart = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintDateEnd"
                                ' Wert
                                Form1.PrintingFlag_DateEnd = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintPersID"
                                ' Wert
                                Form1.PrintingFlag_MitarbeiterID = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintOrderID"
                                ' Wert
                                Form1.PrintingFlag_OrderID = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintJob"
                                ' Wert
                                Form1.PrintingFlag_Job = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintxValue1"
                                ' Wert
                                Form1.PrintingFlag_xValue1 = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintxTime1"
                                ' Wert
                                Form1.PrintingFlag_xTime1 = Boolean.Parse(Value2.Trim(" "c))

                            Case "PrintxInfo1"
                                ' Wert
                                Form1.PrintingFlag_xInfo1 = Boolean.Parse(Value2.Trim(" "c))

                            Case "LogStartStop"
                                ' Wert
                                Form1.LogStartStop = Boolean.Parse(Value2.Trim(" "c))

                            Case "Administration"
                                ' Wert
                                Form1._GBAdminPassword = AE_Secure.SimpleStringDecode(Value2.Trim(" "c))

                        End Select
                    End If
                End While
                If Form1.Button_DebugMode.Checked = True Then
                    MessageBox.Show("Konfiguration geladen")
                End If
            Finally
                x.Close()
            End Try
        End If
    End Sub


    Private Sub ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        ' The filter has to be set before CalcZeiten runs, because the sum covers only the rows
        ' that pass it.
        ReadMitarbeiterValues()
        Call CalcZeiten()
        SuperTabControl1.SelectedTabIndex = 1
    End Sub

#Region "Form1ETableMitarbeiter"


#End Region

#Region "Delete"

    ' MARKIERTE ELEMENTE LÖSCHEN
    Private Sub Delete_MarkedItems(ByVal Verbose As Boolean, ByVal myTitle As String, ByVal myBS1 As BindingSource, ByVal myDGV As DevComponents.DotNetBar.Controls.DataGridViewX)
        ' An empty binding source returns without asking anything.
        If myBS1.Count <= 0 Then Exit Sub
        If myDGV.SelectedRows.Count <= 0 Then
            ' With no row selected, the current row is selected instead, so the question below
            ' refers to that one row.
            myDGV.CurrentRow.Selected = True
        End If
        Dim result As DialogResult = MessageBox.Show( _
                            "Markierte Einträge löschen?", myTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = Windows.Forms.DialogResult.Yes Then
            Me.Cursor = Cursors.WaitCursor
            For Each row As DataGridViewRow In myDGV.SelectedRows
                ' Removing a row from the bound grid also removes it from the underlying binding
                ' source.
                myDGV.Rows.Remove(row)
            Next
            Me.Cursor = Cursors.Default
        End If
    End Sub


#End Region

#Region "ColumnDefinieren"

#End Region

#Region "LoadMitarbeiterAuswahl"

    Private Sub ReadMitarbeiterValues()

        ' The old filter is removed first, so SetFilter below assigns the new expression rather
        ' than ANDing it onto a filter for a different person.
        Form1.BindingSource1.RemoveFilter()
        SetFilterAllOff()


        ' The person is the current row of the name binding source, which the name grid and the
        ' navigator move.
        Dim zs As System.Data.DataRowView = _
            CType(Form1.BindingSource_Name.Current, System.Data.DataRowView)
        Dim strNameId As String = ParseValueDRV(zs, "NameId")
        If Form1.Button_DebugMode.Checked = True Then
            MsgBox(Form1.BindingSource_Name.Position.ToString, MsgBoxStyle.ApplicationModal)
        End If
        LB_CurrentNameId.Text = strNameId
        LB_CurrentNameI.Text = ParseValueDRV(zs, "Name1")
        ' Person laden
        Try
            ' A missing or unreadable picture path shows no image. The one shown before is
            ' released.
            If Me.pictureBox1.Image IsNot Nothing Then Me.pictureBox1.Image.Dispose()
            ' An empty or invalid path throws, and the Catch then leaves the box empty.
            Me.pictureBox1.Image = Image.FromFile(ParseValueDRV(zs, "Picture1"))
        Catch ex As Exception
            Me.pictureBox1.Image = Nothing
        End Try

        Dim strUser As String = "User"
        Dim myFilter As String = ""

        ' User Filter
        If Me.CheckBox_Active.Checked = True Then
            Dim dateA As String
            Dim dateE As String

            ' The range covers whole days: the start date begins at 00:00 and the end date runs to
            ' 23:59, each written as "dd.MM.yyyy HH:mm".
            dateA = Me.DateTimeInput1.Value.Date.ToString("dd.MM.yyyy") & " 00:00"
            dateE = Me.DateTimeInput2.Value.Date.ToString("dd.MM.yyyy") & " 23:59"
            ' Without wildcards LIKE behaves like equality, so only rows whose Type is exactly
            ' TIME and whose User equals the chosen NameId pass.
            myFilter = "(Type like 'TIME') AND (" & strUser & " like '" & strNameId & "') AND DateStart >= '" & dateA & "' AND DateStart <= '" & dateE & "'"
        Else

            myFilter = "(Type like 'TIME') AND (" & strUser & " like '" & strNameId & "')"
        End If
        SetFilter(myFilter)

    End Sub

    Public Sub SetFilter(ByVal myFilter As String)
        Try
            ' An existing filter is kept and the new one is added with "and". With "(A)" already
            ' set and "(B)" passed in, the result is "(A) and (B)".
            If Not String.IsNullOrEmpty(Form1.BindingSource1.Filter) Then
                Form1.BindingSource1.Filter = Form1.BindingSource1.Filter & " and " & myFilter
            Else
                Form1.BindingSource1.Filter = myFilter
            End If
        Catch ex As Exception
            ' An invalid expression is reported here. The label below then shows whatever filter
            ' the binding source still holds.
            MessageBox.Show(ex.Message, "**ERROR Filter**", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        If String.IsNullOrEmpty(Form1.BindingSource1.Filter) Then
            Label_Filter.Text = "Filter OFF"
        Else
            Label_Filter.Text = Form1.BindingSource1.Filter
        End If

    End Sub
    Public Sub SetFilterAllOff()

        ' Only the label changes here. Callers remove the filter itself through
        ' BindingSource1.RemoveFilter.
        Label_Filter.Text = "NO Filter"
    End Sub


#End Region

#Region "CalcZeiten"

    ''' <summary>
    ''' This runs from the Math button and is also called directly after each filter change.
    ''' </summary>
    Private Sub CalcZeiten() Handles ButtonItem_Math.Click
        PanelNoData.Visible = False

        Me.Cursor = Cursors.WaitCursor
        Dim xValue As Double = 0
        Dim xTime As TimeSpan
        ' Only the rows that pass the current BindingSource1 filter are summed.
        For Each arow As DataRowView In Form1.BindingSource1
            Try
                xValue += Double.Parse(ParseValueDRV(arow, "xValue"))
            Catch ex As Exception
            End Try
            Try

                ' Rows whose xTime is not a TimeSpan, such as open entries without an end, are
                ' skipped and do not count toward the total.
                xTime = xTime.Add(CType(arow("xTime"), TimeSpan))
            Catch ex As Exception
                Continue For
            End Try

        Next
        ' The total appears in two forms. Entries of 10:00 and 16:30 give "1.02:30:00" here and
        ' 26.5 hours below.
        Me.TextBoxX3.Text = xTime.ToString
        ' "N1" rounds to one decimal with the current culture's separator, so under German
        ' settings 26.5 hours shows as "26,5".
        Me.TextBoxX4.Text = xTime.TotalHours.ToString("N1")

        ' The panel is shown only when the filter leaves no rows.
        If Form1.BindingSource1.Count <= 0 Then
            PanelNoData.Visible = True
        End If

        Me.Cursor = Cursors.Default
    End Sub


#End Region

#Region "ContextDGV_Zeiten"

    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        Try
            ' With no current row this throws, and the edit is abandoned before any dialog opens.
            DataGridViewX1.CurrentRow.Selected = True
        Catch ex As Exception
            Exit Sub
        End Try
        Dim f3 As New Form3ZeitdatenAendern
        f3.Text = sender.text

        f3.GroupPanel1.Text = DataGridViewX1.Columns("DateStart").HeaderText
        f3.GroupPanel2.Text = DataGridViewX1.Columns("DateEnd").HeaderText

        ' Current comes from the filtered BindingSource1, so this is the same record as the grid's
        ' current row.
        Dim drv As DataRowView = CType(Form1.BindingSource1.Current, DataRowView)
        Dim myDate1 As Date
        Dim myDate2 As Date
        Try
            ' A start that does not parse stops the edit with a message, and the dialog is never
            ' shown.
            myDate1 = CDate(ParseValueDRV(drv, "DateStart"))

            f3.DateTimeInput1.Text = myDate1.Date.ToString
            f3.MaskedTextBox1.Text = myDate1.TimeOfDay.ToString


        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Try
            ' A missing or unparsable end is ignored, so the end fields in the dialog stay empty.
            myDate2 = CDate(ParseValueDRV(drv, "DateEnd"))

            f3.DateTimeInput2.Text = myDate2.Date.ToString
            f3.MaskedTextBox2.Text = myDate2.TimeOfDay.ToString
        Catch ex As Exception

        End Try


        f3.ShowDialog()
        If f3.DialogResult = DialogResult.OK Then
            If Not String.IsNullOrEmpty(f3.DateTimeInput1.Text) Then

                ' The date part and the masked time are joined and parsed under the current
                ' culture.
                Dim myIn As String = f3.DateTimeInput1.Text & " " & f3.MaskedTextBox1.Text
                myDate1 = DateTime.Parse(myIn)
                drv("DateStart") = myDate1
                ' An entry with only a start is marked "Start". The end branch below overwrites
                ' this with "Start-Stop".
                drv("Job") = "Start"
            End If
            If Not String.IsNullOrEmpty(f3.DateTimeInput2.Text) Then

                myDate2 = DateTime.Parse(f3.DateTimeInput2.Text & " " & f3.MaskedTextBox2.Text)
                drv("DateEnd") = myDate2
                drv("Job") = "Start-Stop"

                ' If the start field was left empty, myDate1 still holds the start read from the
                ' row above. For example, 08:00 to 16:30 gives 08:30:00, and that text goes to
                ' TimeSpanKorrektur.
                Dim myTime As TimeSpan = myDate2.Subtract(myDate1)
                drv("xTime") = TimeSpanKorrektur(myTime.ToString())

            End If

            ' Nothing is written back to the row until EndEdit commits the changes.
            drv.EndEdit()

        End If
        f3.Dispose()
    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        ' Any answer other than No closes the current entry through ZeitAbmeldung.
        Dim result As DialogResult = MessageBox.Show("Sind Sie sicher?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else


            Dim drv As DataRowView = CType(Form1.BindingSource1.Current, DataRowView)

            ZeitAbmeldung(drv, sender.text)
        End If
    End Sub

    Private Sub ButtonItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click
        Delete_MarkedItems(True, ButtonItem16.Text, Form1.BindingSource1, DataGridViewX1)
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        Dim f3 As New Form3ZeitdatenAendern
        f3.Text = sender.text

        f3.GroupPanel1.Text = DataGridViewX1.Columns("DateStart").HeaderText
        f3.GroupPanel2.Text = DataGridViewX1.Columns("DateEnd").HeaderText

        f3.ShowDialog()

        If f3.DialogResult = DialogResult.OK Then
            ' The new row starts in the binding source and is committed only by EndEdit below. If
            ' the dialog is cancelled, no row is added.
            Dim drv As DataRowView = CType(Form1.BindingSource1.AddNew(), DataRowView)

            drv("Id") = "T1"
            drv("Type") = "TIME"
            ' The new entry belongs to whoever is shown in LB_CurrentNameId. If ButtonX3 cleared
            ' that label, User is empty.
            drv("User") = LB_CurrentNameId.Text

            Dim myDate1 As Date
            If Not String.IsNullOrEmpty(f3.DateTimeInput1.Text) Then

                Dim myIn As String = f3.DateTimeInput1.Text & " " & f3.MaskedTextBox1.Text
                myDate1 = DateTime.Parse(myIn)
                drv("DateStart") = myDate1
                drv("Job") = "Start"
            End If
            Dim myDate2 As Date
            If Not String.IsNullOrEmpty(f3.DateTimeInput2.Text) Then

                myDate2 = DateTime.Parse(f3.DateTimeInput2.Text & " " & f3.MaskedTextBox2.Text)
                drv("DateEnd") = myDate2
                drv("Job") = "Start-Stop"

                Dim myTime As TimeSpan = myDate2.Subtract(myDate1)
                drv("xTime") = TimeSpanKorrektur(myTime.ToString())

            End If

            drv.EndEdit()
        End If
        f3.Dispose()
    End Sub

#End Region

#Region "ContextDGV_Namen"

    Private Sub ButtonItem_Extras_PopupOpen(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.PopupOpenEventArgs) Handles ButtonItem_Extras.PopupOpen
        ' The check mark is refreshed each time the menu opens, so it always shows the grid's
        ' current ReadOnly state.
        ButtonItem_ReadOnly.Checked = DataGridViewX1.ReadOnly
    End Sub

    Private Sub ButtonItem_ReadOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_ReadOnly.CheckedChanged
        DataGridViewX1.ReadOnly = ButtonItem_ReadOnly.Checked
    End Sub

#End Region

#Region "LoadSpecificTimes"

    Private Sub CheckBox_Active_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Active.CheckedChanged
        ' The date pickers matter only while the box is checked, because only then does
        ' ReadMitarbeiterValues add the date range to the filter.
        Me.DateTimeInput1.Enabled = Me.CheckBox_Active.Checked
        Me.DateTimeInput2.Enabled = Me.CheckBox_Active.Checked
    End Sub


#End Region

#Region "DGV_Namen_Def"

    Private Sub DGV_Namen_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DGV_Namen.DataBindingComplete
        ' bilder laden
        For Each row As DataGridViewRow In Me.DGV_Namen.Rows
            Try
                ' The image already in the cell is disposed before a new one is loaded, so
                ' rebinding does not keep old bitmaps.
                If row.Cells("ColumnImage1").Value IsNot Nothing Then CType(row.Cells("ColumnImage1").Value, Image).Dispose()
                Dim pic As String = CType(row.Cells("ColumnPictureLabel").Value, String)
                Dim myBild As Image = Image.FromFile(pic)
                row.Cells("ColumnImage1").Value = myBild
            Catch ex As Exception
                ' A missing or unreadable picture path leaves the cell empty instead of stopping
                ' the loop.
                row.Cells("ColumnImage1").Value = Nothing
            End Try
        Next
        ' After each rebinding, the first person becomes current.
        Form1.BindingSource_Name.MoveFirst()

    End Sub


#End Region

#Region "LoadMitarbeiterAuswahl1"


    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ReadMitarbeiterValues()
        Call CalcZeiten()
        SuperTabControl1.SelectedTabIndex = 1
    End Sub


    Private Sub BindingNavigatorPositionItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorPositionItem.TextChanged
        ' Each time the navigator position changes, the filter and the total are rebuilt for the
        ' newly current person.
        ReadMitarbeiterValues()
        Call CalcZeiten()
    End Sub

    Private Sub pictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pictureBox1.DoubleClick
        Dim zs As System.Data.DataRowView = _
            CType(Form1.BindingSource_Name.Current, System.Data.DataRowView)
        Dim picName As String = ParseValueDRV(zs, "Picture1")
        Try
            ' The picture file is opened with the program that the system associates with its
            ' type.
            Process.Start(picName)
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & picName, "Picture Box", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem14.Click
        Dim myId As String = LB_CurrentNameId.Text
        ' An empty label, for example after ButtonX3 cleared it, means no person is chosen, and
        ' nothing happens.
        If String.IsNullOrEmpty(myId) Then
            Exit Sub
        End If
        Dim myIndex As Integer
        ' A result of 0 or more is used as an index into the filtered BindingSource1, so it is
        ' only valid for the current filter.
        myIndex = CheckUserAngemeldet(myId, Form1.BindingSource1)

        If myIndex >= 0 Then
            If Form1.Button_DebugMode.Checked = True Then
                MessageBox.Show("Anmeldung gefunden. Abmeldung starten" & vbCrLf & myIndex.ToString)
            End If

            Dim myDRV As DataRowView
            myDRV = CType(Form1.BindingSource1.Item(myIndex), DataRowView)
            ' An open entry was found, so this click closes it instead of starting a new one.
            ZeitAbmeldung(myDRV, sender.text)

        Else
            ' With no open entry, a new one is started at the current time and committed right
            ' away by EndEdit.
            Dim drv As DataRowView = CType(Form1.BindingSource1.AddNew(), DataRowView)

            drv("Id") = "T1"
            drv("Type") = "TIME"

            drv("DateStart") = Date.Now
            drv("Job") = "Start"
            drv("User") = myId
            drv.EndEdit()
        End If
    End Sub

    Private Sub DGV_Namen_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGV_Namen.RowHeaderMouseDoubleClick
        Call Mitarbeiter_Edit(BT_MitarbeiterEdit.Text)
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ReadMitarbeiterValues()
        CalcZeiten()
        SuperTabControl1.SelectedTabIndex = 1
    End Sub

#End Region

#Region "ShowAllActiveUser"
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Dim drv As DataRowView
        Dim dgvrow As DataGridViewRow
        Dim strUser As String
        PanelNoData.Visible = False

        Form1.BindingSource1.RemoveFilter()

        SetFilterAllOff()
        Dim strFieldname1 As String = "Job"
        Dim strValue1 As String = "Start"

        ' LIKE without wildcards matches exactly "Start", so closed entries marked "Start-Stop"
        ' are left out.
        Dim strFilter1 As String = "(" & strFieldname1 & " like '" & strValue1 & "')"
        SetFilter(strFilter1)

        ' alle auf false
        For Each dgvrow In DGV_Namen.Rows
            ' Every flag is cleared first, so people with no open entry end up unmarked.
            dgvrow.Cells("ColumnPresent").Value = False
        Next


        For Each drv In Form1.BindingSource1
            strUser = ParseValueDRV(drv, "User")

            For Each dgvrow In DGV_Namen.Rows
                ' The name rows are compared with every open entry. Duplicate entries for one
                ' person simply set the same flag again.
                If dgvrow.Cells("ColumnNameId").Value = strUser Then
                    dgvrow.Cells("ColumnPresent").Value = True
                End If
            Next

        Next
        ' The labels are cleared because the filter no longer belongs to one person, and actions
        ' that read LB_CurrentNameId then do nothing.
        LB_CurrentNameId.Text = ""
        LB_CurrentNameI.Text = ""


    End Sub

#End Region

End Class
