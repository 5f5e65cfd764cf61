' Implements a clock-in/clock-out dialog. A user is identified by the NameId or Rfid1 text box and
' looked up in Form1's name binding source. Then either the user's existing entry in
' Form1.BindingSource1 is handed to ZeitAbmeldung, or a new TIME row is added. The filter on
' BindingSource1 is removed for the lookup and restored afterwards on every path past the input
' check. The date and time labels are refreshed on load and on each timer tick.
Option Explicit On

Imports System.Windows.Forms
Imports System.Data

Public Class Form4_Zeit

    Private Sub Form4_Zeit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Tab captions reuse the column headers of the main grid, so both forms show the same
        ' labels.
        SuperTabItem1.Text = Form1A_Table.DGV_Namen.Columns("ColumnNameId").HeaderText
        SuperTabItem2.Text = Form1A_Table.DGV_Namen.Columns("ColumnRfid").HeaderText

        LabelX2.Text = "Bemerkung & Tätigkeit"
        UpdateTime(Label_Date, Label_Time)

    End Sub

    Private Sub BT_Time1_Click(sender As Object, e As System.EventArgs) Handles BT_Time1.Click
        ' The clicked button's text becomes the caption of the not-found message box and is also
        ' passed to ZeitAbmeldung.
        Do_AnAbmeldung(sender.text)
    End Sub

    Private Sub Do_AnAbmeldung(ByVal myText As String)

        Dim Mydrv As DataRowView 'Name/User
        Dim Mydrv_Time As DataRowView

        Dim FilterLast As String

        Dim Mysearch As Integer, MyAbsenceSearch As Integer
        Dim MyTime As Integer
        Dim MyGreeting As String

        Dim MyUserName1 As String
        Dim MyUserName As String = ""

        Dim MyMessage1 As String

        ' The NameId box takes precedence and the Rfid box is only used when it is empty; with
        ' both empty nothing happens.
        If Not String.IsNullOrEmpty(TextBoxX1.Text) Then
            MyUserName = TextBoxX1.Text
            Mysearch = Form1.BindingSource_Name.Find("NameId", MyUserName)
        ElseIf Not String.IsNullOrEmpty(TextBoxX3.Text) Then
            MyUserName = TextBoxX3.Text
            Mysearch = Form1.BindingSource_Name.Find("Rfid1", MyUserName)
        Else
            Exit Sub
        End If

        ' The current filter is saved so the search sees all rows, and it is reapplied only when
        ' it was non-empty.
        FilterLast = Form1.BindingSource1.Filter

        Form1.BindingSource1.RemoveFilter()
        ' Find returns -1 when no row matches.
        If Mysearch < 0 Then
            '''''''MY USER NICHT VORHANDEN
            If Not String.IsNullOrEmpty(FilterLast) Then
                Form1.BindingSource1.Filter = FilterLast
            End If
            MessageBox.Show("User nicht vorhanden!" & vbCrLf & MyUserName, myText, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        '''''''''''''''''''MY NAME TEXT
        Mydrv = Form1.BindingSource_Name.Item(Mysearch)
        ' MyUserName is overwritten with the stored NameId, so an Rfid entry becomes the name key
        ' used for the attendance search and for the new row's User.
        MyUserName = ParseValueDRV(Mydrv, "NameId")
        MyUserName1 = ParseValueDRV(Mydrv, "Name1")
        '''''''''''''''''''''NACHRICHT LADEN
        MyMessage1 = ParseValueDRV(Mydrv, "Message1")

        '''''''''''''''''''''GRUß LADEN
        MyGreeting = "Hallo "
        ' Hour bands are 0–11 morning, 12–17 day and 18–22 evening; at hour 23 the default "Hallo
        ' " stays, e.g. 23:30 gives "Hallo ".
        MyTime = Date.Now.Hour
        If MyTime < 12 Then
            MyGreeting = "Guten Morgen "
        ElseIf MyTime < 18 Then
            MyGreeting = "Guten Tag "
        ElseIf MyTime < 23 Then
            MyGreeting = "Guten Abend "
        End If

        ''''''''''''AM ODER ABMELDEN?
        MyAbsenceSearch = CheckUserAngemeldet(MyUserName, Form1.BindingSource1)
        ' A non-negative index means a matching entry for this user exists in BindingSource1, so
        ' this press logs the user out instead of in.
        If MyAbsenceSearch >= 0 Then
            ''''Abmeldung'''''
            If Form1.Button_DebugMode.Checked = True Then
                MessageBox.Show("Anmeldung gefunden. Abmeldung starten" & vbCrLf & MyAbsenceSearch.ToString)
            End If

            Mydrv_Time = Form1.BindingSource1.Item(MyAbsenceSearch)
            ZeitAbmeldung(Mydrv_Time, myText)

            Dim xinfo1 As String

            If Not String.IsNullOrEmpty(TextBox_Bemerkung.Text) Then
                xinfo1 = ParseValueDRV(Mydrv_Time, "xInfo1")
                ' The remark is appended to any existing xInfo1 with a " - " separator, e.g. "a"
                ' plus "b" gives "a - b".
                xinfo1 = xinfo1 & " - " & TextBox_Bemerkung.Text
                Mydrv_Time.Item("xInfo1") = xinfo1

            End If


            If Not String.IsNullOrEmpty(FilterLast) Then
                Form1.BindingSource1.Filter = FilterLast
            End If

            MessageBox.Show("Hallo " & MyUserName1 & vbCrLf & vbCrLf & "Sie wurden abgemeldet. Wir wünschen Ihnen einen schönen Tag", "Auf Wiedersehen!", MessageBoxButtons.OK)

            If Not String.IsNullOrEmpty(MyMessage1) Then
                ''''''''Msg2
                MessageBox.Show("Es liegt eine Nachricht vor: " & vbCrLf & vbCrLf & MyMessage1, "Nachricht für " & MyUserName1, MessageBoxButtons.OK)
            End If


            TextBoxX1.Text = ""
            TextBox_Bemerkung.Text = ""
            TextBoxX3.Text = ""
            TextBoxX1.Focus()

            Exit Sub
        End If

        '''''''''''''''ANmeldung'''''''
        Mydrv_Time = Form1.BindingSource1.AddNew()
        Mydrv_Time.Item("Id") = "T1"
        Mydrv_Time.Item("Type") = "TIME"
        Mydrv_Time.Item("DateStart") = Date.Now
        Mydrv_Time.Item("Job") = "Start"
        Mydrv_Time.Item("User") = MyUserName

        If Not String.IsNullOrEmpty(TextBox_Bemerkung.Text) Then
            Mydrv_Time.Item("xInfo1") = TextBox_Bemerkung.Text
        End If

        ' EndEdit commits the new row before the saved filter is reapplied.
        Mydrv_Time.EndEdit()
        If Not String.IsNullOrEmpty(FilterLast) Then
            Form1.BindingSource1.Filter = FilterLast
        End If
        MessageBox.Show(MyGreeting & MyUserName1 & vbCrLf & vbCrLf & "Schön dass Sie wieder da sind. Sie wurden angemeldet.", "Willkommen", MessageBoxButtons.OK)
        If Not String.IsNullOrEmpty(MyMessage1) Then
            ''''''''Msg2
            MessageBox.Show("Es liegt eine Nachricht vor: " & vbCrLf & vbCrLf & MyMessage1, "Nachricht für " & MyUserName1, MessageBoxButtons.OK)
        End If

        ' The input fields are cleared and focus returns to the NameId box for the next entry.
        TextBoxX1.Text = ""
        TextBox_Bemerkung.Text = ""
        TextBoxX3.Text = ""
        TextBoxX1.Focus()

    End Sub


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick refreshes the date and time labels.
        UpdateTime(Label_Date, Label_Time)
    End Sub


    Private Sub TextBoxX1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX1.KeyPress, TextBoxX3.KeyPress
        ' Pressing Enter in either ID box moves focus to the remark box; it does not submit.
        Select Case e.KeyChar
            Case ControlChars.Cr
                TextBox_Bemerkung.Focus()

            Case ControlChars.Tab

                MsgBox("aa")
                TextBox_Bemerkung.Focus()
        End Select

    End Sub
End Class
