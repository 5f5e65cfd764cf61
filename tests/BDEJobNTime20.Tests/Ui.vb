Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, on a thread of its own, the way its start does (My.Application with
''' Form1 as main form), and runs each test step on that thread. The dialogs that the program opens
''' are answered in turn by the answers handed to Run; a dialog without an answer fails the step.
''' </summary>
Public Module Ui

    Private ReadOnly Answers As New Queue(Of Action(Of Form))
    Private ReadOnly Answered As New HashSet(Of Form)
    Private ReadOnly Errors As New List(Of Exception)
    Private Marshal As Control

    ''' <summary>Caption and text of each dialog of the last step, in the order they opened.</summary>
    Public ReadOnly Seen As New List(Of String)

    ''' <summary>The program's main window; reached on the program's thread only.</summary>
    Public Function Main() As Form1
        Return BDE_JobNTime20.My.MyProject.Forms.Form1
    End Function

    ''' <summary>Starts the program unless it runs; a test calls it to read the data before its first step.</summary>
    Public Sub Start()
        If Marshal IsNot Nothing Then Return
        Dim ready As New ManualResetEventSlim
        Answers.Enqueue(Use(Of Form_User)(Sub(f)
                                              f.TextBoxUser.Text = "tester"
                                              f.ButtonX1.PerformClick()
                                          End Sub))
        Answers.Enqueue(Use(Of Form_Open)(Sub(f) f.ButtonX_Demo.PerformClick()))
        Dim t As New Thread(Sub()
                                Marshal = New Control
                                Marshal.CreateControl()
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler timer.Tick, AddressOf AnswerDialog
                                timer.Start()
                                AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
                                ready.Set()
                                BDE_JobNTime20.My.MyProject.Application.Run(New String() {})
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.Wait()
        Dim started As Date = Date.Now
        ' The start has opened the data file once it names the job list beside it.
        While Form1._FileJobList = "JobList.txt" AndAlso Date.Now - started < TimeSpan.FromSeconds(60)
            Thread.Sleep(50)
        End While
        Marshal.Invoke(New Action(Sub() Return))
    End Sub

    ''' <summary>
    ''' Runs the step on the program's thread; each dialog that opens meanwhile gets the next answer.
    ''' </summary>
    Public Sub Run(action As Action(Of Form1), ParamArray answersInTurn As Action(Of Form)())
        Start()
        Seen.Clear()
        SyncLock Answers
            For Each answer In answersInTurn
                Answers.Enqueue(answer)
            Next
        End SyncLock
        Dim done = Marshal.BeginInvoke(Sub()
                                           Try
                                               action(Main())
                                           Catch ex As Exception
                                               Errors.Add(ex)
                                           End Try
                                       End Sub)
        If Not done.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(90)) Then Throw New TimeoutException("The step did not end; open dialogs: " & String.Join(", ", Seen))
        Dim left As Integer
        SyncLock Answers
            left = Answers.Count
            Answers.Clear()
        End SyncLock
        If Errors.Count > 0 Then
            Dim first As Exception = Errors(0)
            Errors.Clear()
            Throw New Exception(first.Message & " (dialogs: " & String.Join(" | ", Seen) & ")", first)
        End If
        If left > 0 Then Throw New Exception(left & " answers were not used; dialogs seen: " & String.Join(" | ", Seen))
    End Sub

    Private Sub AnswerDialog(sender As Object, e As EventArgs)
        Dim dialog As Form = Nothing
        SyncLock Answers
            For Each f As Form In Application.OpenForms
                If f.Modal AndAlso f.Visible AndAlso Not Answered.Contains(f) Then dialog = f
            Next
        End SyncLock
        If dialog Is Nothing Then Return
        SyncLock Answers
            Answered.Add(dialog)
        End SyncLock
        AddHandler dialog.FormClosed, Sub(s, a)
                                          SyncLock Answers
                                              Answered.Remove(dialog)
                                          End SyncLock
                                      End Sub
        Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Seen.Add(dialog.Text & ": " & If(message Is Nothing, "", CStr(message.GetValue(dialog))))
        Dim answer As Action(Of Form) = Nothing
        SyncLock Answers
            If Answers.Count > 0 Then answer = Answers.Dequeue()
        End SyncLock
        ' The answer runs as a message of its own, so that the timer ticks on for the dialogs it opens.
        Marshal.BeginInvoke(Sub()
                                Try
                                    If answer Is Nothing Then Throw New Exception("Dialog without an answer: " & Seen.Last())
                                    answer(dialog)
                                Catch ex As Exception
                                    Errors.Add(ex)
                                    If Not dialog.IsDisposed Then dialog.DialogResult = DialogResult.Cancel
                                End Try
                            End Sub)
    End Sub

    ''' <summary>Acts on the dialog, a form of the program, as the user does.</summary>
    Public Function Use(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        Return Sub(f)
                   Application.DoEvents()
                   act(DirectCast(f, T))
               End Sub
    End Function

    ''' <summary>Answers a message box with the given button.</summary>
    Public Function Press(result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>Types the text into an input box and presses OK.</summary>
    Public Function Type(text As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().First().Text = text
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    ''' <summary>Enters the path in a file dialog and presses Save or Open.</summary>
    Public Function Choose(path As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' The answers that enter the admin area through its tile with the admin password, act in the
    ''' admin window and close it; the inner answers are for the dialogs that act opens.
    ''' </summary>
    Public Function InAdmin(act As Action(Of Form1A_Table), ParamArray inner As Action(Of Form)()) As Action(Of Form)()
        Dim password As String = Form1._GBAdminPassword
        ' The closed window is disposed, so that it does not follow the data of later tests.
        Return {Type(password), Use(Of Form1A_Table)(Sub(t)
                                                         AddHandler t.FormClosed, Sub() Marshal.BeginInvoke(New Action(AddressOf t.Dispose))
                                                         act(t)
                                                         t.Close()
                                                     End Sub)}.Concat(inner).ToArray()
    End Function

    ''' <summary>Picks the day in the drop-down calendar of a date input, as the user does: F4, then a click on the day.</summary>
    Public Sub PickDate(input As DateTimePicker, day As Date)
        Dim raise = Sub(c As Control, name As String, args As EventArgs) GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {args})
        raise(input, "OnKeyDown", New KeyEventArgs(Keys.F4))
        Dim calendar = CType(GetType(DateTimePicker).GetField("month_calendar", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(input), MonthCalendar)
        For y As Integer = 0 To calendar.Height - 1 Step 4
            For x As Integer = 0 To calendar.Width - 1 Step 4
                Dim hit = calendar.HitTest(x, y)
                If hit.HitArea = MonthCalendar.HitArea.Date AndAlso hit.Time.Date = day Then
                    raise(calendar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
                    raise(calendar, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
                    Return
                End If
            Next
        Next
        Throw New Exception("The calendar does not show " & day)
    End Sub

    ''' <summary>Makes the staff member with this id the current one.</summary>
    Public Sub SelectStaff(id As String)
        Main().BindingSource_Name.Position = Main().BindingSource_Name.Find("NameId", id)
    End Sub

    ''' <summary>A new file name in the temp folder.</summary>
    Public Function TempFile(extension As String) As String
        Return Path.Combine(Path.GetTempPath(), "jnt-" & Guid.NewGuid().ToString("N") & extension)
    End Function

End Module
