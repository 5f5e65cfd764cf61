' Holds the main window of a time and activity recording tool, along with shared fields that other
' forms read: one DataSet with an entries table and a names table, file name suffixes, print flags
' and security settings. On load, both tables get their columns and are bound to the form's
' binding sources. When the form is shown, it runs a user dialog, then an open dialog, then
' OpenFile. Only if all three succeed does it derive the data folder, job list file and settings
' file from the data file path in LabelDataFile. On closing, it saves unless startup was
' cancelled, then stores the user text in the application settings.
Imports System.IO
Imports System.xml
Imports System.Security.Cryptography.RijndaelManaged
Imports Microsoft.Win32
Imports System.Collections.Specialized

Public Class Form1

    Public Shared _DatenFile As String = "Data.xml"
    ''' <summary>
    ''' Stays empty until Form1_Shown has derived it from the data file path, so ButtonItem_DataPath
    ''' shows an empty text before then.
    ''' </summary>
    Public Shared _DataPath As String = ""

    ''' <summary>
    ''' Form1_Shown replaces this default with the data file path plus ".job.txt", and JobList_Edit
    ''' writes back to the same file.
    ''' </summary>
    Public Shared _FileJobList As String = "JobList.txt"
    ''' <summary>
    ''' JobList_Edit replaces the whole content of this collection with the edited dialog list
    ''' before saving it.
    ''' </summary>
    Public Shared _GBListeJobList As New Specialized.StringCollection
    ''' <summary>
    ''' Both suffixes are appended to the full data file path, so "C:\Daten\job.xml" leads to
    ''' "C:\Daten\job.xml.ini" and "C:\Daten\job.xml.user.txt".
    ''' </summary>
    Public Shared _INIList = ".ini"
    Public Shared _USERList = ".user.txt"

    ''' <summary>
    ''' Both tables are created and added to DS1 under these names when the type initializes, but
    ''' they get their columns only in Form1_Load. OpenFile finds them again by these names through
    ''' DS1.Tables.Item.
    ''' </summary>
    Public Shared _DataTable1 = "Data1"
    Public Shared _DataTableName = "UserName"
    Public Shared DS1 As New DataSet
    Public Shared DT1 As DataTable = DS1.Tables.Add(_DataTable1)
    Public Shared DT_Names As DataTable = DS1.Tables.Add(_DataTableName)

    Public Shared _FilterAutoSuggest As Boolean = True
    Public Shared _MarkerFilter As Boolean = False
    Public Shared FileSerialNo As String = "AES4463.DAT"
    Public Shared FileSerialNoDigits As String = "Ag"
    Public Shared Demo_Max As Integer = 12

    Public Shared Filter_DateStart As DateTime = Today
    Public Shared Filter_DateEnd As DateTime = Today

    Public Shared PrintingFlag_Index As Boolean = False
    Public Shared PrintingFlag_Id As Boolean = False
    Public Shared PrintingFlag_Type As Boolean = False
    Public Shared PrintingFlag_DateStart As Boolean = False
    Public Shared PrintingFlag_DateEnd As Boolean = False
    Public Shared PrintingFlag_MitarbeiterID As Boolean = False
    Public Shared PrintingFlag_OrderID As Boolean = False
    Public Shared PrintingFlag_Job As Boolean = False
    Public Shared PrintingFlag_xValue1 As Boolean = False
    Public Shared PrintingFlag_xTime1 As Boolean = False
    Public Shared PrintingFlag_xInfo1 As Boolean = False


    ''' <summary>
    ''' Read after the settings file is loaded in Form1_Shown and again in FormClosing, so one flag
    ''' controls both the start and the exit log entry.
    ''' </summary>
    Public Shared LogStartStop As Boolean = False
    ''' <summary>
    ''' Set to False whenever startup is cancelled, so FormClosing does not save tables that were
    ''' never loaded.
    ''' </summary>
    Public Shared _SAVEONEXIT As Boolean = True
    Public Shared _GBAdminPassword As String = ""
    ''' <summary>
    ''' When True and an ".AES" file exists beside the data file, OpenFile decrypts instead of
    ''' reading plain XML. The key string passed to DecryptFile is KeyAddon followed by the password
    ''' typed into the prompt.
    ''' </summary>
    Public Shared SecurityMode1 As Boolean = True
    Public Shared KeyAddon As String = "CHANGE_ME_KEY_ADDON"
    Public Shared _AESPassword As String = ""

    Public Shared RecentFiles_MaxConst = 5
    Public Shared RecentFiles_Filename As String = Application.UserAppDataPath & "\Recent_Files_List.txt"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The version text appears both in the title bar and in Label_Version.
        Text = Class_Texte.t_SWHeader & " " & "DE " & Class_Texte.t_version
        Label_Version.Text = "DE " & Class_Texte.t_version
        BT_User.Text = "Benutzer"
        LB_User1.Text = "Benutzer"
        ButtonItem13.Text = "Jobliste / Tätigkeiten bearbeiten"
        BT_Taetigkeit.Text = "Tätigkeit erfassen"

        'DATASET BASIS


        DT1.BeginInit()
        ' Index is auto-incremented, so rows added without a value still get consecutive numbers.
        Dim Column1 As DataColumn = DT1.Columns.Add("Index", Type.GetType("System.Int32"))
        Column1.AutoIncrement = True
        DT1.Columns.Add("Id", Type.GetType("System.String"))
        DT1.Columns.Add("Type", Type.GetType("System.String"))
        DT1.Columns.Add("Job", Type.GetType("System.String"))
        DT1.Columns.Add("User", Type.GetType("System.String"))
        ' DateStart, DateEnd and xTime are the fields that BT_TaetigkeitFertig_Click reads and
        ' writes when a job is booked out.
        DT1.Columns.Add("DateStart", Type.GetType("System.DateTime"))
        DT1.Columns.Add("DateEnd", Type.GetType("System.DateTime"))
        DT1.Columns.Add("xTime", Type.GetType("System.TimeSpan"))
        DT1.Columns.Add("xValue", Type.GetType("System.Decimal"))
        DT1.Columns.Add("xInfo1", Type.GetType("System.String"))
        DT1.Columns.Add("OrderID", Type.GetType("System.String"))
        DT1.Columns.Add("Mark1Intern", Type.GetType("System.String"))
        DT1.EndInit()


        ' Sorting by DateStart means BindingSource1.MoveLast in OpenFile selects the entry with
        ' the latest start.
        With BindingSource1
            .DataSource = DT1
            .Sort = "DateStart"
        End With

        DT_Names.BeginInit()
        DT_Names.Columns.Add("NameId", Type.GetType("System.String"))
        DT_Names.Columns.Add("Name1", Type.GetType("System.String"))
        DT_Names.Columns.Add("Rfid1", Type.GetType("System.String"))
        DT_Names.Columns.Add("Picture1", Type.GetType("System.String"))
        DT_Names.Columns.Add("Message1", Type.GetType("System.String"))
        DT_Names.EndInit()

        With BindingSource_Name
            ' This is the same table object as DT_Names, looked up by its name.
            .DataSource = DS1.Tables.Item(_DataTableName)
            .Sort = "NameId"
        End With

    End Sub

    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' The order matters: user dialog, then open dialog, then OpenFile. Any failure closes the
        ' form with saving switched off.
        Dim frmUser As New Form_User
        frmUser.ShowDialog()
        If frmUser.DialogResult <> DialogResult.OK Then
            MessageBox.Show("Ciao", frmUser.Text)
            _SAVEONEXIT = False
            Me.Close()
            Exit Sub
        End If


        ' From here on, LabelDataFile.Text is used as the path of the data file.
        Dim frmOpen As New Form_Open
        frmOpen.ShowDialog()
        If frmOpen.DialogResult <> DialogResult.OK Then
            MessageBox.Show("Ciao", frmOpen.Text)
            _SAVEONEXIT = False
            Me.Close()
            Exit Sub
        End If

        If OpenFile() = False Then
            _SAVEONEXIT = False ' Form is closing with Exit
            Me.Close()
            Exit Sub
        End If

        ' ix > 0 requires a directory separator after the first character. For "C:\Daten\job.xml"
        ' the result is "C:\Daten"; a bare file name falls back to the startup folder.
        Dim ix As Integer = LabelDataFile.Text.LastIndexOf(Path.DirectorySeparatorChar)
        If ix > 0 Then
            _DataPath = LabelDataFile.Text.Substring(0, ix)
        Else
            _DataPath = Application.StartupPath
        End If
        ' For "C:\Daten\job.xml" the job list file becomes "C:\Daten\job.xml.job.txt".
        _FileJobList = LabelDataFile.Text & ".job.txt"
        ReadConfFile(_FileJobList)
        ' The settings beside the data file are needed before the admin area opens: its password
        ' and LogStartStop just below.
        Form1A_Table.Konfiguration_Laden(LabelDataFile.Text & _INIList, Nothing)

        ' Placed after the settings load so that the flag can come from the settings file.
        If LogStartStop = True Then
            Dim LOG As New Class_WriteBlock
            LOG.WriteStartStop(Me.Text, TextBoxUser.Text, "Software Start")
        End If
    End Sub


    Private Function OpenFile() As Boolean

        Dim _strFile As String
        Dim _tmpFile As String

        ' Only the existence of the ".AES" file is checked here; its content is not read.
        If (SecurityMode1 = True) And (System.IO.File.Exists(LabelDataFile.Text & ".AES") = True) Then

            _AESPassword = InputBox("Bitte Security Password für diese Datei eingeben:", "Open AES Security File")
            ' Both files are decrypted into this same temp file in turn. Each table must be read
            ' before the next decrypt overwrites the file; once read, the plain text is deleted.
            _tmpFile = System.IO.Path.GetTempPath & "jobntime.tmp"


            ' A missing data file is skipped, which leaves the entries table empty while OpenFile
            ' still returns True.
            If System.IO.File.Exists(LabelDataFile.Text) = True Then
                ' On failure nothing is read and False is returned, so Form1_Shown closes the form
                ' without saving.
                If AE_Secure.DecryptFile(LabelDataFile.Text, _tmpFile, KeyAddon & _AESPassword, 4096) = False Then
                    MessageBox.Show("Eingabe fehlerhaft! Datei kann nicht entschlüsselt werden!", "Open AES Security File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
                DS1.Tables.Item(_DataTable1).ReadXml(_tmpFile)
                System.IO.File.Delete(_tmpFile)
                BindingSource1.MoveLast()
            End If

            ' In this branch, a missing user file gives no message, unlike the plain branch below.
            If System.IO.File.Exists(LabelDataFile.Text & _USERList) = True Then
                If AE_Secure.DecryptFile(LabelDataFile.Text & _USERList, _tmpFile, KeyAddon & _AESPassword, 4096) = False Then
                    MessageBox.Show("Eingabe fehlerhaft! Datei kann nicht entschlüsselt werden!", "Open AES Security File", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
                DS1.Tables.Item(_DataTableName).ReadXml(_tmpFile)
                System.IO.File.Delete(_tmpFile)
            End If

            ' Returning here skips the plain XML reads below.
            Return True

        End If

        ' The plain branch reads the XML files directly, with no temp file.
        If System.IO.File.Exists(LabelDataFile.Text) = True Then
            DS1.Tables.Item(_DataTable1).ReadXml(LabelDataFile.Text)
            BindingSource1.MoveLast()
        End If

        _strFile = LabelDataFile.Text & _USERList
        If System.IO.File.Exists(_strFile) = True Then
            DS1.Tables.Item(_DataTableName).ReadXml(_strFile)
        Else

            ' A missing user list is only an information message; OpenFile still returns True.
            MessageBox.Show("Noch keine Mitarbeiter vorhanden. Bitte zuerst im Verwaltungs Menü Mitarbeiterdaten anlegen!", "Start", MessageBoxButtons.OK, MessageBoxIcon.Information)


        End If

        Return True

    End Function

    ''' <summary>
    ''' The order is: log the exit, save if allowed, then store the user text in the settings.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If LogStartStop = True Then
            Dim LOG As New Class_WriteBlock
            LOG.WriteStartStop(Me.Text, TextBoxUser.Text, "Software Exit")
        End If


        If _SAVEONEXIT = True Then
            ' Skipped after a cancelled or failed startup, because _SAVEONEXIT is False then.
            Do_Speichern(False)
        End If

        My.Settings.UserId = TextBoxUser.Text
        My.Settings.Save()

    End Sub


    Private Sub ButtonItem_SaveXls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_SaveXls.Click
        Do_Speichern(True)
    End Sub

    Private Sub ButtonItem_DataPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_DataPath.Click
        ' The sender's text serves as the message box caption.
        MessageBox.Show(_DataPath, sender.Text, MessageBoxButtons.OK)
    End Sub

    Private Sub ButtonItem_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the collection into the dialog's list box. On OK, it replaces the collection with the
    ''' edited items and writes it to _FileJobList; on cancel, the collection is left unchanged.
    ''' </summary>
    Private Sub JobList_Edit(ByVal myHeader As String)
        Dim frmJobList As New Form_Add_Wg
        frmJobList.Text = myHeader
        frmJobList.Bar1.Visible = True

        Dim i As String
        For Each i In _GBListeJobList
            frmJobList.ListBox1.Items.Add(i)
        Next
        frmJobList.ShowDialog()
        If frmJobList.DialogResult = DialogResult.OK Then
            _GBListeJobList.Clear()
            For Each i In frmJobList.ListBox1.Items
                _GBListeJobList.Add(i)
            Next
            SaveConfigFile(_FileJobList)
        End If
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        JobList_Edit(sender.Text)
    End Sub



    Private Sub ButtonItemService_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItemService.Click
        ' Explorer is started only if the per-user application data folder exists.
        If System.IO.Directory.Exists(Application.UserAppDataPath) Then Process.Start("explorer.exe", Application.UserAppDataPath)
    End Sub

    Private Sub ButtonItem_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Info.Click
        Dim frmAbout As New FormAbout
        frmAbout.ShowDialog()
    End Sub

    Private Sub BT_Taetigkeit_Click(sender As System.Object, e As System.EventArgs) Handles BT_Taetigkeit.Click
        ' Nothing happens without text in TextBoxX2, which is passed on as the employee.
        If String.IsNullOrEmpty(TextBoxX2.Text) = True Then Exit Sub
        Dim mForm As New Form2_PData
        mForm.Text = BT_Taetigkeit.Text
        mForm.TextBoxX_Mitarbeiter.Text = TextBoxX2.Text
        mForm.ShowDialog()
        If mForm.DialogResult = DialogResult.OK Then
            Dim LOG As New Class_WriteBlock
            ' On OK, the entry is written through Class_WriteBlock with type "JOB" and the
            ' dialog's fields; DT1 is not changed here.
            LOG.WriteTaetigkeit("JOB", mForm.TextBoxX_Mitarbeiter.Text, mForm.TextBoxX_OrderNo.Text, mForm.CB_Joblist.Text, mForm.TextBoxX_Value.Text, mForm.TB_Zeit.Text, mForm.RichTextBoxEx_Bemerkung.Text)
        End If
    End Sub

    Private Sub BT_TaetigkeitFertig_Click(sender As System.Object, e As System.EventArgs) Handles BT_TaetigkeitFertig.Click
        Dim drv As DataRowView = BindingSource1.Current
        ' Only rows whose Id is "W2" can be booked out.
        If Not ParseValueDRV(drv, "Id") = "W2" Then
            MessageBox.Show("Ausbuchen nur bei Tätigkeiten möglich!", sender.Text, MessageBoxButtons.OK)
            Exit Sub
        End If

        ' A row that already has DateEnd needs confirmation, and Yes overwrites the earlier end
        ' time.
        If Not String.IsNullOrEmpty(ParseValueDRV(drv, "DateEnd")) Then
            Dim dg As DialogResult = MessageBox.Show("Satz wurde bereits ausgebucht!" & vbNewLine & "Neu ausbuchen mit aktueller Zeit?", sender.text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dg = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim frmPData As New Form2_PData
        frmPData.Text = BT_TaetigkeitFertig.Text
        frmPData.StartWithDetails()
        ' Only the dialog result is used; none of the dialog's fields are copied into the row.
        If frmPData.DialogResult = DialogResult.OK Then

            Dim myTimeSpan As System.TimeSpan
            ' Duration is now minus DateStart. For example, a start at 08:00 and a booking at
            ' 10:30 give a TimeSpan whose ToString is "02:30:00", and that string is passed to
            ' TimeSpanKorrektur.
            Dim myEndTime As DateTime = DateTime.Now
            Dim myStartTime As DateTime = drv.Item("DateStart")
            myTimeSpan = myEndTime.Subtract(myStartTime)
            Dim myTimeSpan2 As String = TimeSpanKorrektur(myTimeSpan.ToString)

            ' The job name is overwritten with "Start-Stop", and EndEdit commits the edit of the
            ' current row into DT1.
            drv.Item("Job") = "Start-Stop"
            drv.Item("DateEnd") = myEndTime
            drv.Item("xTime") = myTimeSpan2
            drv.EndEdit()
        End If

    End Sub


    Private Sub TextBoxREADONLY_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPassword.KeyPress, TextBoxUser.KeyPress
        ' Marking every key press as handled keeps typed characters out of the user and password
        ' boxes, while code can still set their text.
        e.Handled = True
    End Sub

    Private Sub MetroTileItem1_Click(sender As System.Object, e As System.EventArgs) Handles MetroTileItem1.Click
        Dim Form_Zeit As New Form4_Zeit
        Form_Zeit.Text = sender.Text
        Form_Zeit.ShowDialog()
    End Sub

    Private Sub MetroTileItem2_Click(sender As System.Object, e As System.EventArgs) Handles MetroTileItem2.Click
        Dim iPassword As String
        iPassword = InputBox("Bitte geben Sie das Sicherheitspassword für den Verwaltungsbereich ein:", "Password erforderlich")
        ' The admin area opens only when the input exactly matches the stored admin password.
        If iPassword = _GBAdminPassword Then
            Dim Form_Tabellen As New Form1A_Table
            Form_Tabellen.Text = sender.text
            Form_Tabellen.ShowDialog()
        Else
            MessageBox.Show("Sorry, aber die Eingabe war falsch! Ich kann Ihnen leider keinen Zugriff gewähren.", sender.text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ButtonItem6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem6.Click

        ' Encodes the input with SimpleString2Code and decodes the result again, showing both
        ' values one after the other.
        Dim i As String = InputBox("Eingabe: ")
        Dim codet As String = AE_Secure.SimpleString2Code(i)
        MsgBox(codet)
        Dim orig As String = AE_Secure.SimpleStringDecode(codet)
        MsgBox(orig)

    End Sub
End Class
