''' <summary>
''' Tests the time terminal opened from the MetroTileItem1 tile. An id clocks a staff member in, an
''' RFID number clocks them out into the same record, and an unknown id is refused. Seen entry 0 is
''' the terminal itself, and the five OK answers go to its message boxes in turn.
''' </summary>
Public Class TerminalTests

    <Fact>
    Public Sub TerminalClocksInByIdAndOutByRfidAndRefusesAnUnknownId()
        ' The greeting depends on the current hour; at 14, for example, it is Guten Tag.
        Dim greeting As String = If(Date.Now.Hour < 12, "Guten Morgen ", If(Date.Now.Hour < 18, "Guten Tag ", If(Date.Now.Hour < 23, "Guten Abend ", "Hallo ")))
        Dim record As DataRow = Nothing
        Run(Sub(m)
                m.BindingSource1.RemoveFilter()
                m.MetroTileItem1.RaiseClick()
            End Sub,
            Use(Of Form4_Zeit)(Sub(f)
                                   f.TextBoxX1.Text = "1001"
                                   f.TextBox_Bemerkung.Text = "Frühschicht"
                                   f.BT_Time1.PerformClick()
                                   ' Single requires that exactly one Start record exists for 1001
                                   ' after clocking in.
                                   record = Form1.DT1.Select("User = '1001' AND Job = 'Start'").Single()
                                   Assert.Equal({"T1", "TIME", "Frühschicht"}, {record("Id"), record("Type"), record("xInfo1")})
                                   ' The second clocking, by RFID, must close that same record,
                                   ' turning the job into Start-Stop and joining both remarks with
                                   ' a dash.
                                   f.TextBoxX3.Text = "4711"
                                   f.TextBox_Bemerkung.Text = "Ende"
                                   f.BT_Time1.PerformClick()
                                   ' The unknown id 9999 raises the fifth box.
                                   f.TextBoxX1.Text = "9999"
                                   f.BT_Time1.PerformClick()
                                   f.Close()
                               End Sub),
            Press(DialogResult.OK), Press(DialogResult.OK), Press(DialogResult.OK), Press(DialogResult.OK), Press(DialogResult.OK))
        Assert.Equal("Willkommen: " & greeting & "Anna Berger" & vbCrLf & vbCrLf & "Schön dass Sie wieder da sind. Sie wurden angemeldet.", Seen(1))
        Assert.Contains("Bitte Urlaubsantrag abgeben", Seen(2))
        Assert.StartsWith("Auf Wiedersehen!: Hallo Anna Berger", Seen(3))
        Assert.Contains("User nicht vorhanden!", Seen(5))
        Assert.Equal({"1001", "Start-Stop", "Frühschicht - Ende"}, {record("User"), record("Job"), record("xInfo1")})
        Assert.IsType(Of Date)(record("DateEnd"))
    End Sub

End Class
