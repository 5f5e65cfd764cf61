''' <summary>
''' Checks smaller tools of the main form and two helper functions. Debug mode is a checked button
''' toggled by each click, and while it is on, a CheckUserAngemeldet call gives -1 for an unknown
''' user and shows a status message. The typed "Größe: 1" is missing from the second message of the
''' service run but ends the third, and the about form names Class_Texte.t_version.
''' TimeSpanKorrektur drops fractions of a second but keeps days. CheckUserAngemeldet finds a
''' freshly written record whatever the case of the name.
''' </summary>
Public Class ExtrasTests

    <Fact>
    Public Sub DebugModeShowsTheStatusOfTheClockInCheck()
        Run(Sub(m)
                m.Button_DebugMode.RaiseClick()
                Assert.True(m.Button_DebugMode.Checked)
                Assert.Equal(-1, CheckUserAngemeldet("niemand", m.BindingSource1))
                m.Button_DebugMode.RaiseClick()
                Assert.False(m.Button_DebugMode.Checked)
            End Sub, Press(DialogResult.OK))
        Assert.StartsWith("Status CheckUserAngemeldet: ", Seen(0))
    End Sub

    <Fact>
    Public Sub ServiceDirectoryTestAndInfoRun()
        Run(Sub(m)
                m.ButtonItemService.RaiseClick()
                m.ButtonItem6.RaiseClick()
                m.ButtonItem_Info.RaiseClick()
            End Sub,
            Type("Größe: 1"), Press(DialogResult.OK), Press(DialogResult.OK),
            Use(Of FormAbout)(Sub(a)
                                  Assert.Contains(Class_Texte.t_version, a.LabelX_Name.Text)
                                  a.ButtonX_Exit.PerformClick()
                              End Sub))
        Assert.DoesNotContain("Größe: 1", Seen(1))
        Assert.EndsWith(": Größe: 1", Seen(2))
    End Sub

    <Fact>
    Public Sub TimeSpanKorrekturCutsTheFractionButKeepsTheDays()
        Assert.Equal("01:23:45", TimeSpanKorrektur("01:23:45.6789012"))
        Assert.Equal("1.02:03:04", TimeSpanKorrektur("1.02:03:04.5000000"))
        Assert.Equal("1.02:03:04", TimeSpanKorrektur("1.02:03:04"))
    End Sub

    <Fact>
    Public Sub ClockInCheckFindsTheOpenRecordInTheSortedViewIgnoringCase()
        Run(Sub(m)
                m.BindingSource1.RemoveFilter()
                Dim log As New Class_WriteBlock
                log.WriteStartStop("T", "Zeta", "Start")
                Dim index As Integer = CheckUserAngemeldet("zeta", m.BindingSource1)
                Assert.Equal("Zeta", m.BindingSource1(index)("User"))
                CType(m.BindingSource1(index), DataRowView).Delete()
            End Sub)
    End Sub

End Class
