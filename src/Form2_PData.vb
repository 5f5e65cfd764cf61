''' <summary>
''' Shows one record of Form1.BindingSource1 in a modal dialog where only the value, time and remark
''' can be edited. StartWithDetails binds the controls to the record's fields and then opens the
''' dialog. A timer keeps the date and time labels current. The job-list button edits the shared
''' Form1._GBListeJobList in a Form_Add_Wg dialog. On OK, that list is replaced, saved and reloaded
''' into the job combo box.
''' </summary>
Public Class Form2_PData
    
    Private Sub Form2_PData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Module1.UpdateTime(Me.Label_Date, Me.Label_Time)
        Call Module1.BuildListFromList2Combobox(Form1._GBListeJobList, Me.CB_Joblist)

    End Sub
    Public Sub StartWithDetails()

        Me.TextBoxX_Mitarbeiter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Form1.BindingSource1, "User"))
        Me.TextBoxX_OrderNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Form1.BindingSource1, "OrderID"))

        Me.LB_Date1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Form1.BindingSource1, "DateStart"))

        Me.CB_Joblist.DataBindings.Add(New System.Windows.Forms.Binding("Text", Form1.BindingSource1, "Job"))

        Me.TextBoxX_Value.DataBindings.Add(New System.Windows.Forms.Binding("Text", Form1.BindingSource1, "xValue"))

        Me.TB_Zeit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Form1.BindingSource1, "xTime"))
        Me.RichTextBoxEx_Bemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Form1.BindingSource1, "xInfo1"))


        ' These fields identify the record, so they stay bound but locked.
        Me.TextBoxX_Mitarbeiter.Enabled = False
        Me.TextBoxX_OrderNo.Enabled = False
        Me.CB_Joblist.Enabled = False
        ' Blocks until ButtonX_Exit closes the dialog with OK.
        Me.ShowDialog()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call Module1.UpdateTime(Me.Label_Date, Me.Label_Time)

    End Sub

    Private Sub ButtonX_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Exit.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.Close()

    End Sub

    Private Sub ButtonItem_Joblist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Joblist.Click
        Dim x As New Form_Add_Wg
        ' Late-bound access uses the caption of the clicked item as the dialog title.
        x.Text = (sender.Text)
        x.Bar1.Visible = True

        Dim element As String = Nothing
        Dim element2 As String = Nothing

        For Each element In Form1._GBListeJobList
            x.ListBox1.Items.Add(element)
        Next

       
        x.ShowDialog()
        If x.DialogResult = System.Windows.Forms.DialogResult.OK Then
            ' The list is cleared and refilled from the dialog's items, so removals and reordering
            ' carry over. On cancel the list is left unchanged.
            Form1._GBListeJobList.Clear()

            For Each element2 In x.ListBox1.Items

                Form1._GBListeJobList.Add(element2)

            Next

            Call Module1.SaveConfigFile(Form1._FileJobList)
            MessageBox.Show("Liste gesichert!")
            ' The combo box is rebuilt so it offers the edited list right away.
            Call Module1.BuildListFromList2Combobox(Form1._GBListeJobList, Me.CB_Joblist)

        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        x.Dispose()

    End Sub
End Class
