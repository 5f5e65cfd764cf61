' A modal dialog that picks the data file: create a new XML path, choose an existing XML file,
' reopen an entry from the recent-files list, or load a demo file. Each successful path writes the
' chosen path into Form1.LabelDataFile, moves it to the top of the recent list through
' Update_RecentFiles, sets DialogResult to OK and closes. The recent list lives in ListBox1 and is
' mirrored to the file named by Form1.RecentFiles_Filename, read once on load and rewritten on
' each update. A cancelled dialog leaves this form open with no result set.
Imports System.IO

Public Class Form_Open
    ' File private zur Sicherheit
    Dim PreOpenFile As String = "PreOpen.TXT"
    Private Sub Form_Open_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Daten Wählen"
        Me.ButtonX_NewFile.Text = "Neue Datei anlegen und öffnen.."
        Me.ButtonX_SelectOpen.Text = "Vorhandene Datei wählen und öffnen..."
        Me.GroupPanel1.Text = "Zuletzt geöffnet"

        Me.GroupPanel2.Text = "Datei"
        Me.ButtonX_OpenMarked.Text = "Markierte Öffnen!"
        Me.ButtonX_OpenExist.Text = "Voreinstellung Öffnen!"
        ' The preset group can only be used if the preset file already exists when the form loads.
        Me.GroupPanel_PreOpen.Enabled = File.Exists(PreOpenFile)

        Read_RecentFiles(Form1.RecentFiles_Filename, Me.ListBox1)

    End Sub

    ''' <summary>
    ''' Reads Form1.RecentFiles_Filename one path per line; if that file is missing or unreadable
    ''' the exception is swallowed and the list stays empty.
    ''' </summary>
    Private Sub Read_RecentFiles(ByVal myFile As String, ByVal lb1 As ListBox)
        lb1.Items.Clear()
        Try
            lb1.Items.AddRange(System.IO.File.ReadAllLines(Form1.RecentFiles_Filename))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonX_SelectOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_SelectOpen.Click
        Dim DialogFileSelector As New OpenFileDialog
        With DialogFileSelector
            .Title = "Vorhandene Datei wählen und öffnen..."
            .AddExtension = True
            .CheckFileExists = True

            .Filter = "XML Datei (*.xml)|*.xml"
            .InitialDirectory = Application.StartupPath

        End With
        ' CheckFileExists makes OK possible only for a file that exists.
        If DialogFileSelector.ShowDialog() = DialogResult.OK Then
            Form1.LabelDataFile.Text = DialogFileSelector.FileName
            Update_RecentFiles(DialogFileSelector.FileName, Me.ListBox1)

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
        End If
    End Sub

    Private Sub ButtonX_NewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_NewFile.Click
        Dim DialogFileSelector As New SaveFileDialog
        With DialogFileSelector
            .Title = "Neue Datei anlegen und öffnen.."
            .Filter = "XML Datei (*.xml)|*.xml"
            .InitialDirectory = Application.StartupPath

        End With
        ' The save dialog only returns a path; nothing here creates or writes the file itself.
        If DialogFileSelector.ShowDialog() = DialogResult.OK Then
            Update_RecentFiles(DialogFileSelector.FileName, Me.ListBox1)
            Form1.LabelDataFile.Text = DialogFileSelector.FileName
            Update_RecentFiles(DialogFileSelector.FileName, Me.ListBox1)

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' Cancel!
        End If
    End Sub

    Private Sub ButtonX_OpenMarked_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_OpenMarked.Click
        Open_Marked_File()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Asks for confirmation first, because clearing cannot be undone.
        Dim DialogResult2 = MessageBox.Show("Wirklich löeschen? Sind Sie sicher?", "CLR LIST", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If DialogResult2 = Windows.Forms.DialogResult.Yes Then
            ' Clearing empties the list on screen and deletes the recent-files file; the preset file
            ' stays.
            Me.ListBox1.Items.Clear()
            Try
                File.Delete(Form1.RecentFiles_Filename)
            Catch ex As Exception
            End Try
        End If

    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        Open_Marked_File()
    End Sub

    Private Sub Open_Marked_File()
        ' With no selection (for example, a double-click on empty space) it returns quietly.
        If Me.ListBox1.SelectedItem = Nothing Then
            Exit Sub
        End If
        ' A missing file is not opened; removing its entry changes only the list on screen, and
        ' the file on disk is rewritten with the next Update_RecentFiles call.
        If Not System.IO.File.Exists(CType(Me.ListBox1.SelectedItem, String)) Then
            Dim DialogResult1 = MessageBox.Show("Markierte Datei existiert nicht. Eintrag aus Liste entfernen?", Me.ButtonX_OpenMarked.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If DialogResult1 = Windows.Forms.DialogResult.Yes Then
                Me.ListBox1.Items.Remove(Me.ListBox1.SelectedItem)
            End If
            Exit Sub
        End If
        Form1.LabelDataFile.Text = Me.ListBox1.SelectedItem

        Update_RecentFiles(Me.ListBox1.SelectedItem, Me.ListBox1)

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()


    End Sub
    ''' <summary>
    ''' Moves myFile to the top without duplicates, keeps at most RecentFiles_MaxConst entries and
    ''' rewrites the file; e.g. with MaxConst 5 and list a,b,c, choosing c gives c,a,b, and the file
    ''' gets those three lines.
    ''' </summary>
    Private Sub Update_RecentFiles(ByVal myFile As String, ByVal lb1 As ListBox)
        If lb1.Items.Contains(myFile) Then
            lb1.Items.Remove(myFile)
        End If
        lb1.Items.Insert(0, myFile)
        ' A VB array bound is the upper index, so this has MaxConst+1 slots; the loop fills only
        ' the first MaxConst, and the last slot stays Nothing and is filtered out.
        Dim myItems(Form1.RecentFiles_MaxConst) As String
        ' nur MaxConst Einträge werden behalten!
        For i As Integer = 0 To Form1.RecentFiles_MaxConst - 1 Step 1
            Try
                ' Indexes past the list's end throw, the error is swallowed, and those slots stay
                ' Nothing; they are not written, nor are empty entries.
                myItems(i) = lb1.Items(i)
            Catch ex As Exception
            End Try

        Next
        Try
            ' Overwrites the whole file; on failure the message is shown, but the caller still
            ' goes on to close the dialog with OK.
            File.WriteAllLines(Form1.RecentFiles_Filename, myItems.Where(Function(item) Not String.IsNullOrEmpty(item)))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Write Recent File List:", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub ButtonX_Demo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Demo.Click
        ' Relative name, so it must exist in the current working directory.
        Dim DemoFile As String = "DemoData.XML"
        If Not System.IO.File.Exists(DemoFile) Then
            ' The clicked button's caption becomes the message box title through a late-bound
            ' call.
            MessageBox.Show("Demo Data File existiert nicht!" & vbNewLine & DemoFile, sender.text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Form1.LabelDataFile.Text = DemoFile
        ' The relative demo name is stored in the recent list as it is, so reopening it later also
        ' depends on the working directory.
        Update_RecentFiles(Form1.LabelDataFile.Text, Me.ListBox1)

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

End Class
