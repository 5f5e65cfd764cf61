''' <summary>
''' Appends activity records as new rows through Form1.BindingSource1. WriteTaetigkeit fills a full
''' row marked with Id "W2" and the current time, while WriteStartStop sets only time, type, user
''' and job. Each call runs AddNew, sets columns, then EndEdit to commit the row.
''' </summary>
Public Class Class_WriteBlock

    Public Sub WriteTaetigkeit(ByVal myType As String, ByVal myUser As String, ByVal myOrder As String, ByVal myJob As String, ByVal myValue As String, ByVal myTime As String, ByVal myInfo As String)
        Dim xRowView As DataRowView = Form1.BindingSource1.AddNew   ' <--- Keine Demo limits hier!
        xRowView.Item("Id") = "W2"
        xRowView.Item("DateStart") = Date.Now
        xRowView.Item("Type") = myType
        xRowView.Item("User") = myUser
        xRowView.Item("OrderID") = myOrder
        xRowView.Item("Job") = myJob
        ' Setting the value and time is wrapped so that text the column cannot convert leaves that
        ' field unset instead of abandoning the row.
        Try
        xRowView.Item("xValue") = myValue
        Catch ex As Exception
        End Try
        Try
        xRowView.Item("xTime") = myTime
        Catch ex As Exception

        End Try
        xRowView.Item("xInfo1") = myInfo
        xRowView.EndEdit()

    End Sub
    Public Sub WriteStartStop(ByVal myType As String, ByVal myUser As String, ByVal myJob As String)

        Dim xRowView As DataRowView = Form1.BindingSource1.AddNew  'WRITE START STOP
        xRowView.Item("DateStart") = Date.Now
        xRowView.Item("Type") = myType
        xRowView.Item("User") = myUser
        xRowView.Item("Job") = myJob
        xRowView.EndEdit()

    End Sub
End Class
