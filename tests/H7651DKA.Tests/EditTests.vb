Imports GrapeCity.Win.MultiRow

Public Class EditTests

    <Fact>
    Public Sub Edit_ActualTimeIsFormattedColouredAndTheRowAndTotalsFollow()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            ' Day 1 becomes 8:30 to 18:00 less the 12:00 to 13:00 break: 8.5 hours against shift
            ' A's 8, hence 0.5. Day 2 runs 8:30 to 19:00 less the break, 9.5 hours, so txtAT
            ' totals 18.0. Here red goes with a start other than the planned 9:00.
            scr.EditCell(0, "SK_TIME_J", "830")
            Assert.Equal("08:30", scr.Grid(0, "SK_TIME_J").Value)
            Assert.Equal(Color.Red, scr.Grid(0, "SK_TIME_J").Style.ForeColor)
            Assert.Equal("0.5", scr.Grid(0, "OVE_HOURS").Value)
            Assert.Equal("18.0", scr.Form.txtAT.Text)

            ' Day 3 has no second break, and a typed 0 is still formatted as 00:00 but drawn in
            ' white.
            scr.EditCell(2, "BK2_ST_J", "0")
            Assert.Equal("00:00", scr.Grid(2, "BK2_ST_J").Value)
            Assert.Equal(Color.White, scr.Grid(2, "BK2_ST_J").Style.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub Edit_BadTimeIsRefusedAndTheGridReturnsToIt()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            ' 1275 has 75 minutes. The cell keeps the raw text, and the current cell goes back to
            ' it instead of moving on.
            scr.EditCell(0, "SK_TIME_J", "1275")
            Assert.Equal("1275", scr.Grid(0, "SK_TIME_J").Value)
            Assert.Equal(New CellPosition(0, "SK_TIME_J"), scr.Grid.CurrentCellPosition)

            scr.EditCell(0, "SK_TIME_J", "1745")
            Assert.Equal("17:45", scr.Grid(0, "SK_TIME_J").Value)
            Assert.False(gblnCellErr)
        End Using
    End Sub

    <Fact>
    Public Sub Edit_ShiftCodeIsCutToFourBytesAndTheKindSetsTheDay()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            ' CD_TEXT_J is cut to 4 Shift_JIS bytes, two for each of these characters, so the
            ' third character is dropped.
            scr.EditCell(2, "CD_TEXT_J", "外勤休")
            Assert.Equal("外勤", scr.Grid(2, "CD_TEXT_J").Value)
            ' 外勤 counts 6 result hours beside days 1 and 2's 8.
            Assert.Equal("22.0", scr.Form.txtNAI_KEKKA.Text)

            ' Kind 2 on day 4 fills in the 外勤 code and its 6 hours, and the day count becomes 4.
            scr.EditCell(3, "SFLAG_J", 2)
            Assert.Equal("外勤", scr.Grid(3, "CD_TEXT_J").Value)
            Assert.Equal("6", scr.Grid(3, "JOB_HOURS").Value)
            Assert.Equal("4", scr.Form.txtNAI_DAY.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Edit_HoursRoundToHalfHoursFrom2018_02AndToHoursBefore()
        Dim strRows As String = Screen.BaseRows & "INSERT INTO SIFTMR (KAISYA, SYYMM, TANTO) VALUES (1, 201801, 1);"
        For Each intMonth In {Screen.LastMonth, 201801}
            Using scr As Screen = New Screen(strRows).Show()
                scr.Open(1, intMonth)
                ' 7.7 and 1.7 are cut down, not rounded up. Last month gives 7.5 and 1.5 in half
                ' hours; the earlier month, whose monthly row the extra INSERT supplies, gives 7
                ' and 1.0 in whole hours.
                scr.EditCell(0, "JOB_HOURS", "7.7")
                scr.Enter(scr.Form.txtG_N_TIME, "1.7")
                Assert.Equal(If(intMonth = 201801, 7D, 7.5D), CDec(scr.Grid(0, "JOB_HOURS").Value))
                Assert.Equal(If(intMonth = 201801, "1.0", "1.5"), scr.Form.txtG_N_TIME.Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub MonthlyFields_KindShowsPayAndDisplayFieldsPassTheFocusOn()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            scr.Enter(scr.Form.txtKubnCD, "1")
            Assert.Equal("時給", scr.Text("lblKubnNM"))
            scr.Form.txtH_OVE_TIME.Focus()
            Screen.Pump()
            Assert.Same(scr.Form.txtKOJYO_TIME, scr.Form.ActiveControl)
        End Using
    End Sub

End Class
