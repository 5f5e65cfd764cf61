' Shared helpers for Form1: saving the data set's time and user tables as XML (encrypted through a
' temp file when required), finding and closing a user's open time record, exporting grid contents
' as delimited text, reading and writing the job-list file, and small UI and conversion helpers.
' Do_Speichern drives saving by calling SaveFile2XML once per table and, in security mode,
' AE_Secure.EncryptFile. CheckUserAngemeldet and ZeitAbmeldung read row fields through
' ParseValueDRV, which turns any lookup failure into an empty string. All state is shared through
' Form1's fields, such as DS1, LabelDataFile, _GBListeJobList and its binding sources.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.Metro
Imports System.Data.OleDb.OleDbType
Imports System.Data.OleDb
Imports System.IO
Imports System.IO.File
Imports System.Xml
Imports System.Collections.Specialized
Imports System.Globalization.CultureInfo
Imports System.Text.Encoding

Module Module1

    ''' <summary>
    ''' Encryption is chosen only when SecurityMode1 is set and a file named as the data path plus
    ''' ".AES" already exists. Otherwise both tables are written as plain XML: the time table to the
    ''' data path, and the user table to the same path with _USERList appended. If writing or
    ''' encrypting fails, the temp file is left in place.
    ''' </summary>
    Public Sub Do_Speichern(verbose As Boolean)
        If Form1.SecurityMode1 And System.IO.File.Exists(Form1.LabelDataFile.Text & ".AES") Then
            Dim tempfolder As String = System.IO.Path.GetTempPath
            Dim tempFileName As String = tempfolder & "\" & "jobntime" & ".tmp"
            ' Plaintext goes to a temp file first, and EncryptFile writes the result to the real
            ' data path only when the temp file was written. verbose is False here, so no message
            ' box is shown for the temp file.
            'Verschlüsselung
            If SaveFile2XML(Form1.DS1, Form1._DataTable1, tempFileName, False) AndAlso AE_Secure.EncryptFile(tempFileName, Form1.LabelDataFile.Text, Form1.KeyAddon & Form1._AESPassword, 4096) Then
                System.IO.File.Delete(tempFileName)
            End If
            ' The same temp path is reused for the user list. FileMode.Create in SaveFile2XML
            ' overwrites whatever is still there.
            'Verschlüsselung
            If SaveFile2XML(Form1.DS1, Form1._DataTableName, tempFileName, False) AndAlso AE_Secure.EncryptFile(tempFileName, Form1.LabelDataFile.Text & Form1._USERList, Form1.KeyAddon & Form1._AESPassword, 4096) Then
                System.IO.File.Delete(tempFileName)
            End If
        Else
            SaveFile2XML(Form1.DS1, Form1._DataTable1, Form1.LabelDataFile.Text, verbose)
            SaveFile2XML(Form1.DS1, Form1._DataTableName, Form1.LabelDataFile.Text & Form1._USERList, verbose)
        End If
    End Sub


    ''' <summary>
    ''' Walks the binding source in its current view order and returns the zero-based position of
    ''' the first row whose Job is "Start" and whose User equals myUser, ignoring case. It returns
    ''' -1 when no row matches. For example, if rows 0 and 1 belong to other users and row 2 is this
    ''' user's open "Start" row, the result is 2. The result is a position in the BindingSource
    ''' view, not in the DataTable. Rows lacking these fields read as "" and never match.
    ''' </summary>
    Public Function CheckUserAngemeldet(myUser As String, myBS As BindingSource) As Integer
        Dim rowindex As Integer = 0, vorhanden As Boolean = False

        For Each drv As DataRowView In myBS
            If ParseValueDRV(drv, "Job") = "Start" AndAlso ParseValueDRV(drv, "User").ToLower = myUser.ToLower Then
                vorhanden = True
                Exit For
            End If
            rowindex += 1
        Next
        ' When nothing matched, rowindex here equals the number of rows walked.
        If Form1.Button_DebugMode.Checked Then
            MessageBox.Show(rowindex.ToString & vbCrLf & vorhanden.ToString, "Status CheckUserAngemeldet")
        End If
        If vorhanden Then Return rowindex Else Return -1
    End Function


    ''' <summary>
    ''' Closes a time record. Only rows with Id "T1" are accepted, and a row that already has a
    ''' DateEnd is closed again with the current time only after the user confirms. EndEdit commits
    ''' the new Job, DateEnd and xTime values to the row.
    ''' </summary>
    Public Sub ZeitAbmeldung(myadv1 As DataRowView, SenderText As String)
        Dim diff As TimeSpan
        Dim JobEndTime As DateTime
        Dim duration As String
        Dim JobStartTime As Date

        If ParseValueDRV(myadv1, "Id") <> "T1" Then MessageBox.Show("GEHT Erfassung nur bei Zeitdatensätzen möglich!", SenderText, MessageBoxButtons.OK) : Exit Sub
        If Not String.IsNullOrEmpty(ParseValueDRV(myadv1, "DateEnd")) Then
            Dim xresult As System.Windows.Forms.DialogResult = MessageBox.Show("Satz wurde bereits ausgebucht!" & vbCrLf & "Neu ausbuchen mit aktueller Zeit?", SenderText, System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
            If xresult = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        'Aktuelle Zeit
        JobEndTime = DateTime.Now()

        'Startzeit holen und festes Datum erzeugen
        JobStartTime = myadv1("DateStart")

        'Getaetigt als Zeit-Time-Span
        diff = JobEndTime.Subtract(JobStartTime)

        'erzeuge die Dauer der Taetigkeit
        duration = TimeSpanKorrektur(diff.ToString)

        'Job abmelden
        myadv1("Job") = "Start-Stop"
        myadv1("DateEnd") = JobEndTime
        myadv1("xTime") = duration
        myadv1.EndEdit()
    End Sub

    ''' <summary>
    ''' Cuts at the last '.' only when it sits at index 3 or later, so a leading day separator
    ''' survives while fractional seconds are dropped. For example, "1.02:03:04.5" has its last '.'
    ''' at index 10 and becomes "1.02:03:04". In "1.02:03:04" the last '.' is at index 1, so the
    ''' text is returned unchanged.
    ''' </summary>
    Public Function TimeSpanKorrektur(wert As String) As String
        Dim P As Integer
        P = wert.LastIndexOf("."c)
        If P >= 3 Then
            wert = wert.Substring(0, wert.LastIndexOf("."c))
        End If
        Return wert
    End Function


    ''' <summary>
    ''' TimeString is Visual Basic's current time of day as HH:mm:ss; the date is written day first
    ''' with dots.
    ''' </summary>
    Public Sub UpdateTime(xDate As LabelX, xTime As LabelX)
        xDate.Text = System.DateTime.Now.Date.ToString("dd.MM.yyyy")
        xTime.Text = TimeString
    End Sub

    ''' <summary>
    ''' Any exception, such as an unknown column or a value that cannot convert to String, makes the
    ''' function fall through to return "".
    ''' </summary>
    Public Function ParseValueDRV(myAdv As DataRowView, xitem As String) As String
        Try
            Return myAdv(xitem)
        Catch ex As Exception
        Finally
        End Try
        Return ""
    End Function


    ''' <summary>
    ''' Writes one table as Windows-1252 XML, headed by a comment with the form title and version.
    ''' An existing file is truncated. Errors are shown only when verbose is set; the result tells
    ''' whether the file was written.
    ''' </summary>
    Public Function SaveFile2XML(ByVal myDS As DataSet, ByVal myTable As String, filename As String, verbose As Boolean) As Boolean
        'myTable ist der Tabellenname der uebergeordneten Tabelle fuer die Main
        Dim xComment As String = "Created with  "

        xComment &= Form1.Text & " " & Class_Texte.t_version
        Try
            Dim yFilestream As New FileStream(filename, FileMode.Create)
            Dim xEncoding = System.Text.Encoding.GetEncoding(1252)
            Dim yXmlTextWriter As XmlTextWriter = New XmlTextWriter(yFilestream, xEncoding)
            With yXmlTextWriter
                .Formatting = System.Xml.Formatting.Indented
                .Indentation = 2
                .WriteStartDocument()
                .WriteComment(xComment)
            End With
            ' WriteXml goes through the same writer, so the XML declaration and the version
            ' comment stay ahead of the table's row elements.
            myDS.Tables(myTable).WriteXml(yXmlTextWriter)
            yXmlTextWriter.WriteEndDocument()
            yXmlTextWriter.Flush()
            ' Closing the XmlTextWriter also closes the FileStream beneath it.
            yXmlTextWriter.Close()
            If verbose Then MessageBox.Show(Class_Texte.t_Datengespeichert & filename, Form1.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If verbose Then MessageBox.Show(ex.Message(), "Write Error! ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Nothing is written if Form1.BindingSource1 is empty or the dialog is cancelled. Otherwise
    ''' the chosen file is overwritten in code page 1252, with xTrennzeichen between fields. The
    ''' filter only names the file; the content is always this delimited text.
    ''' </summary>
    Public Sub SaveFile2XLS(xTrennzeichen As Char, myDGVx As DataGridView)
        Dim fileName As String
        If Form1.BindingSource1.Count <= 0 Then Exit Sub
        Dim fSavefile As SaveFileDialog = New SaveFileDialog
        With fSavefile
            .DefaultExt = "csv"
            .OverwritePrompt = True
            .Filter = "CSV Dateien (*.CSV)|*.csv|XLS Dateien (*.XLS) | *.xls | Alle Dateien (*.*)|*.*"
        End With
        If fSavefile.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            fileName = fSavefile.FileName
        Else
            Exit Sub
        End If
        Dim zeile As String = ""
        Form1.Cursor = Cursors.WaitCursor
        Dim yOutputFile As New StreamWriter(fileName, False, System.Text.Encoding.GetEncoding(1252))
        ' Only visible cells are written, in grid row order, with no header line and no quoting.
        ' An empty cell is written as an empty field.
        Try
            For Each row As DataGridViewRow In myDGVx.Rows
                For Each col As DataGridViewCell In row.Cells
                    If col.Visible = True Then
                        zeile &= System.Convert.ToString(col.Value) & xTrennzeichen
                    End If
                Next
                ' TrimEnd removes every trailing separator, not just the last one. For example,
                ' cells a, b and two empty ones give "a;b;;;" and are written as "a;b".
                zeile = zeile.TrimEnd(xTrennzeichen)
                yOutputFile.WriteLine(zeile)
                zeile = ""
            Next
        Finally
            yOutputFile.Close()

            Form1.Cursor = Cursors.Default
        End Try
        MessageBox.Show(Class_Texte.t_SaveXLS & vbCrLf & fileName, Form1.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        yOutputFile.Close()
    End Sub

    ''' <summary>
    ''' Mirrors a column's visibility and header text onto a menu button. A hidden column hides the
    ''' button and leaves its text unchanged.
    ''' </summary>
    Public Sub ConfigureButton(ByVal v1 As DataGridViewColumn, ByVal b1 As ButtonItem)
        If v1.Visible Then
            b1.Text = v1.HeaderText
            b1.Visible = True
        Else
            b1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same as the ButtonItem overload, for a ButtonX.
    ''' </summary>
    Public Sub ConfigureButton(ByVal v1 As DataGridViewColumn, ByVal b1 As ButtonX)
        If v1.Visible Then
            b1.Text = v1.HeaderText
            b1.Visible = True
        Else
            b1.Visible = False
        End If
    End Sub

    Public Sub LimitDemo()

    End Sub
    ''' <summary>
    ''' Each line is read as key:value, split at the first colon, so a value may itself contain
    ''' colons. Only the key "Joblist" is used. Lines with no colon, or with a colon as their first
    ''' character, are skipped. The job list is cleared only after the file has opened, so a missing
    ''' or unreadable file leaves the current list intact.
    ''' </summary>
    Public Sub ReadConfFile(myFile As String)
        If Not System.IO.File.Exists(myFile) Then
            MessageBox.Show("Datei mit Taetigkeiten nicht vorhanden!" & vbCrLf & myFile)
            Exit Sub
        End If
        Dim daten As IO.StreamReader
        Try
            daten = New IO.StreamReader(myFile, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ex.Message, myFile, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
        Form1._GBListeJobList.Clear()
        Dim wert As String
        Dim t1 As Integer
        Dim v1 As String, textvalue As String
        Do While daten.Peek > -1
            v1 = daten.ReadLine()
            t1 = v1.IndexOf(":")
            If t1 > 0 Then
                wert = v1.Substring(0, t1)
                textvalue = v1.Substring(t1 + 1)
                Select Case wert
                    Case "Joblist"
                        Form1._GBListeJobList.Add(textvalue)
                End Select
            End If
        Loop
        daten.Close()
    End Sub

    ''' <summary>
    ''' The prompt defaults to No. An empty list leaves the file untouched. Otherwise the file is
    ''' overwritten with one "Joblist:" line per entry in code page 1252, the format ReadConfFile
    ''' reads back.
    ''' </summary>
    Public Sub SaveConfigFile(myFile As String)
        Dim liste As String

        Dim dr As DialogResult
        dr = MessageBox.Show("Listenwerte in Datei speichern? Dann stehen die Werte auch für den nächsten Benutzer zur Verfügung!", "Save LIST", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If dr = Windows.Forms.DialogResult.No Then Exit Sub

        If Form1._GBListeJobList.Count <= 0 Then
            Exit Sub
        End If

        Dim diffile2 As IO.StreamWriter
        Try
            diffile2 = New IO.StreamWriter(myFile, False, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SaveConfigFile", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        For Each liste In Form1._GBListeJobList
            diffile2.WriteLine("Joblist:" & liste)
        Next
        diffile2.Close()
        MessageBox.Show("Liste gesichert!")
    End Sub


    ''' <summary>
    ''' The indices are copied first because removing items changes SelectedIndices. Reversing them
    ''' removes the highest index first, so lower indices stay valid. For example, with items 1 and
    ''' 3 selected, 3 is removed before 1; in the other order, item 4 would shift into position 3
    ''' and be removed instead.
    ''' </summary>
    Public Sub DeleteSelectedItemsInListbox(lb As ListBox)
        Dim liste As New List(Of Integer)
        For Each Index As Integer In lb.SelectedIndices
            liste.Add(Index)
        Next
        liste.Reverse()
        ' Loop through each index in our list.
        For Each Index As Integer In liste
            ' Remove the item at this index.
            lb.Items.RemoveAt(Index)
        Next
        liste = Nothing
    End Sub

    ''' <summary>
    ''' The item list is rebuilt, but AutoCompleteCustomSource is never cleared, so entries from
    ''' earlier calls remain in it.
    ''' </summary>
    Public Sub BuildListFromList2Combobox(myliste As StringCollection, mycombo As ComboBoxEx)
        mycombo.Items.Clear()
        For Each mylist As String In myliste
            mycombo.Items.Add(mylist)
            mycombo.AutoCompleteCustomSource.Add(mylist)
        Next
    End Sub

    ''' <summary>
    ''' Convert a Base64 string to a byte array
    ''' </summary>
    ''' <param name="str">String to convert</param>
    ''' <returns>byte array</returns>
    ''' <remarks></remarks>
    Public Function StringToByteArray(ByRef str As String) As Byte()
        Return System.Convert.FromBase64String(str)
    End Function

    ''' <summary>
    ''' Convert a byte array to a Base64 string
    ''' </summary>
    ''' <param name="Barr">byte array</param>
    ''' <returns>Base64 value (string)</returns>
    ''' <remarks></remarks>
    Function ByteArrayToString(ByRef Barr() As Byte) As String
        Return System.Convert.ToBase64String(Barr)

    End Function

    ''' <summary>
    ''' Uses Encoding.Default rather than the code page 1252 used for the files, so the bytes depend
    ''' on the platform's default encoding. ByteArrayToTextString reverses this only under the same
    ''' setting.
    ''' </summary>
    Public Function TextStringToByteArray(ByRef str As String) As Byte()
        Dim en As System.Text.Encoding = System.Text.Encoding.Default
        Return en.GetBytes(str)
    End Function

    Public Function ByteArrayToTextString(ByRef Barr() As Byte) As String
        Dim en As System.Text.Encoding = System.Text.Encoding.Default
        Return en.GetString(Barr)
    End Function


End Module
