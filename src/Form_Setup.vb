' Provides a setup dialog for a grid owned by another form, where the user edits each column's
' header text and visibility, the print flags, the start/stop logging option and the admin
' password. Load labels the print checkboxes from the grid's header texts. Shown fills dgvKonfig
' with one row per column and loads the current settings from Form1. Only ButtonX_Exit_Click
' applies the edits to the grid and Form1 and then writes them to the INI file, so closing the
' window any other way discards them. The caller must assign myDGV before the form loads.
Option Strict Off
Option Explicit On
Public Class Form_Setup
    ''' <summary>
    ''' Assigned by the caller before showing the form. Load and Shown look up its columns by name
    ''' ("Index", "Id", "Type", "Job", "User", …), and a name the grid lacks returns Nothing, so
    ''' reading HeaderText throws.
    ''' </summary>
    Public myDGV As DevComponents.DotNetBar.Controls.DataGridViewX

    Dim myPW As String = "<DEFAULT_PASSWORD>"

    Private Sub Form_Setup_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        TabItem1.Text = Class_Texte.t_Tabelle
        LabelX_Note1.Text = "* Änderungen erfordern Neustart der Software!"

        ' Captions are built from the header text at load time, so a header "Auftrag" gives
        ' "Drucken Auftrag". Header edits made in this dialog appear in the captions only the next
        ' time it opens.
        CB_PrintIndex.Text = "Drucken " & myDGV.Columns("Index").HeaderText

        CB_PrintId.Text = "Drucken " & myDGV.Columns("Id").HeaderText
        CB_PrintType.Text = "Drucken " & myDGV.Columns("Type").HeaderText
        CB_PrintJob.Text = "Drucken " & myDGV.Columns("Job").HeaderText
        CB_PrintMitarbeiter.Text = "Drucken " & myDGV.Columns("User").HeaderText
        CB_PrintDateStart.Text = "Drucken " & myDGV.Columns("DateStart").HeaderText
        CB_PrintDateEnd.Text = "Drucken " & myDGV.Columns("DateEnd").HeaderText
        CB_PrintTime1.Text = "Drucken " & myDGV.Columns("xTime").HeaderText
        CB_PrintxValue1.Text = "Drucken " & myDGV.Columns("xValue").HeaderText
        CB_PrintInfo1.Text = "Drucken " & myDGV.Columns("xInfo1").HeaderText
        CB_PrintOrderID.Text = "Drucken " & myDGV.Columns("OrderID").HeaderText

    End Sub

    Private Sub Form_Setup_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Dim dgvColumnSpaltenName As DataGridViewColumn
        ' Rows follow the collection order, not the display order. Each row holds name, header
        ' text and visibility, and the Exit handler uses the name cell to find the column again.
        For Each dgvColumnSpaltenName In myDGV.Columns
            dgvKonfig.Rows.Add(dgvColumnSpaltenName.Name, dgvColumnSpaltenName.HeaderText, dgvColumnSpaltenName.Visible)
        Next

        CB_PrintIndex.Checked = Form1.PrintingFlag_Index
        CB_PrintId.Checked = Form1.PrintingFlag_Id
        CB_PrintType.Checked = Form1.PrintingFlag_Type
        CB_PrintJob.Checked = Form1.PrintingFlag_Job

        CB_PrintMitarbeiter.Checked = Form1.PrintingFlag_MitarbeiterID

        CB_PrintDateStart.Checked = Form1.PrintingFlag_DateStart
        CB_PrintDateEnd.Checked = Form1.PrintingFlag_DateEnd
        CB_PrintTime1.Checked = Form1.PrintingFlag_xTime1
        CB_PrintOrderID.Checked = Form1.PrintingFlag_OrderID
        CB_PrintxValue1.Checked = Form1.PrintingFlag_xValue1
        CB_PrintInfo1.Checked = Form1.PrintingFlag_xInfo1

        CB_LogStartStop.Checked = Form1.LogStartStop

        TextBoxX_Password.Text = Form1._GBAdminPassword

    End Sub

    Private Sub Form_Setup_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Commits a cell still in edit mode. On the Exit path this runs after the rows have
        ' already been copied, because Me.Close is the last step there.
        dgvKonfig.EndEdit()
    End Sub

    Private Sub ButtonX_Exit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX_Exit.Click
        For Each Zeile As DataGridViewRow In dgvKonfig.Rows
            Dim Field As String = Zeile.Cells("ColFeldname").Value.ToString
            Dim Headertext As String
            ' An empty header cell holds Nothing, so ToString throws and the header is set to an
            ' empty string instead.
            Try
                Headertext = Zeile.Cells("ColHeadertext").Value.ToString
            Catch ex As Exception
                Headertext = ""
            End Try
            myDGV.Columns(Field).HeaderText = Headertext
            ' With Option Strict Off, the checkbox cell's value converts to Boolean at run time.
            myDGV.Columns(Field).Visible = Zeile.Cells("ColVisible").Value
        Next

        ' These copies must come before SaveINIValues, which reads the flags back from Form1
        ' rather than from the checkboxes.
        Form1.PrintingFlag_Index = CB_PrintIndex.Checked
        Form1.PrintingFlag_Id = CB_PrintId.Checked
        Form1.PrintingFlag_Type = CB_PrintType.Checked

        Form1.PrintingFlag_Job = CB_PrintJob.Checked

        Form1.PrintingFlag_MitarbeiterID = CB_PrintMitarbeiter.Checked

        Form1.PrintingFlag_DateStart = CB_PrintDateStart.Checked
        Form1.PrintingFlag_DateEnd = CB_PrintDateEnd.Checked
        Form1.PrintingFlag_xTime1 = CB_PrintTime1.Checked
        Form1.PrintingFlag_OrderID = CB_PrintOrderID.Checked
        Form1.PrintingFlag_xValue1 = CB_PrintxValue1.Checked
        Form1.PrintingFlag_xInfo1 = CB_PrintInfo1.Checked

        Form1.LogStartStop = CB_LogStartStop.Checked

        Form1._GBAdminPassword = TextBoxX_Password.Text

        ' The path is the label text joined directly to Form1._INIList, with no separator added
        ' here.
        SaveINIValues(My.Forms.Form1.LabelDataFile.Text & Form1._INIList)

        ' Runs even when the file could not be opened, so the applied changes stay in memory
        ' without being saved.
        Me.Close()
    End Sub

    Private Sub SaveINIValues(myFile As String)
        Dim sw As System.IO.StreamWriter
        Try
            ' This constructor overwrites an existing file. If opening fails, the error is shown
            ' and nothing is written.
            sw = New System.IO.StreamWriter(myFile)
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "**ERROR**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        sw.WriteLine(vbNewLine & "[01 Table]")

        Dim myCollection As New System.Collections.Specialized.StringCollection()
        Dim dgvColumnSpaltenName As DataGridViewColumn
        For Each dgvColumnSpaltenName In myDGV.Columns
            ' Each entry reads "Index:Name:Header:Visible:Width", for example DisplayIndex 3,
            ' column Job, header "Auftrag", visible, width 120 gives "03:Job:Auftrag:True:120". A
            ' colon inside a header adds an extra field to the line.
            myCollection.Add(dgvColumnSpaltenName.DisplayIndex.ToString("D2") & ":" & dgvColumnSpaltenName.Name & ":" & dgvColumnSpaltenName.HeaderText & ":" & dgvColumnSpaltenName.Visible & ":" & dgvColumnSpaltenName.Width)
        Next
        ' Sorting ArrayList
        System.Collections.ArrayList.Adapter(myCollection).Sort()

        Dim myEntry As String
        ' Iterate through each element in the collection
        Dim myEnumerator As System.Collections.Specialized.StringEnumerator = myCollection.GetEnumerator()
        Do While myEnumerator.MoveNext()
            myEntry = myEnumerator.Current
            sw.WriteLine("COLUMN: " & myEntry)
        Loop

        sw.WriteLine(vbNewLine & "[03 Printing]")
        ' Boolean.ToString writes "True" or "False".
        sw.WriteLine("PrintIndex: " & Form1.PrintingFlag_Index.ToString)
        sw.WriteLine("PrintId: " & Form1.PrintingFlag_Id.ToString)
        sw.WriteLine("PrintType: " & Form1.PrintingFlag_Type.ToString)

        sw.WriteLine("PrintDateStart: " & Form1.PrintingFlag_DateStart.ToString)
        sw.WriteLine("PrintDateEnd: " & Form1.PrintingFlag_DateEnd.ToString)
        sw.WriteLine("PrintPersID: " & Form1.PrintingFlag_MitarbeiterID.ToString)
        sw.WriteLine("PrintOrderID: " & Form1.PrintingFlag_OrderID.ToString)
        sw.WriteLine("PrintJob: " & Form1.PrintingFlag_Job.ToString)

        sw.WriteLine("PrintxValue1: " & Form1.PrintingFlag_xValue1.ToString)
        sw.WriteLine("PrintxTime1: " & Form1.PrintingFlag_xTime1.ToString)
        sw.WriteLine("PrintxInfo1: " & Form1.PrintingFlag_xInfo1.ToString)

        sw.WriteLine(vbNewLine & "[04 Addon]")
        sw.WriteLine("LogStartStop: " & Form1.LogStartStop.ToString)

        ' The password is taken straight from the text box and passed through
        ' AE_Secure.SimpleString2Code before it is written.
        sw.WriteLine("Administration: " & AE_Secure.SimpleString2Code(TextBoxX_Password.Text))

        sw.Close()

        ' Reached only when every write succeeded, and it shows the full path of the file.
        MessageBox.Show("INI Values Saved:" & vbCrLf & myFile, "Exit Setup", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

    Private Sub CheckBoxPassword_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxPassword.CheckedChanged
        ' A checked box reveals the password text.
        If CheckBoxPassword.Checked = True Then
            ' NullChar turns masking off, and "*" restores the mask set in the designer.
            TextBoxX_Password.PasswordChar = ControlChars.NullChar
        Else
            TextBoxX_Password.PasswordChar = "*"c
        End If
    End Sub

    ''' <summary>
    ''' The cleared value reaches Form1 and the file only when Exit is clicked.
    ''' </summary>
    Private Sub TextBoxX_Password_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxX_Password.ButtonCustomClick
        TextBoxX_Password.Text = ""

    End Sub
End Class
