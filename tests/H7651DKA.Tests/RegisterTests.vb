''' <summary>
''' Checks F12. It writes a day row for each day of the period plus the monthly record, updates
''' rather than duplicates on a second run, and creates a monthly record where none exists. A
''' monthly update refused by a trigger must leave the days as they were, and a cell in error must
''' stop the write.
''' </summary>
Public Class RegisterTests

    Private Shared ReadOnly DaysOfStaff1 As String = "SELECT * FROM SIFTTR WHERE TANTO = 1 ORDER BY S_DATE"
    Private Shared ReadOnly MonthOfStaff1 As String = "SELECT * FROM SIFTMR WHERE TANTO = 1"

    <Fact>
    Public Sub Register_WritesTheDaysAndTheMonth_ASecondTimeUpdates()
        ' SIME is 0 in the base rows, so the period is the calendar month and each of its days
        ' gets a row, not only the three planned ones.
        Dim intDays As Integer = Date.DaysInMonth(Screen.LastMonth \ 100, Screen.LastMonth Mod 100)
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            scr.EditCell(0, "SK_TIME_J", "830")
            scr.Enter(scr.Form.txtSEIKIN_CNT, "5")
            scr.Press(12)
            Assert.False(scr.Grid.Visible)
            Assert.True(scr.Form.txt担当者.Enabled)

            Dim dtbDays As DataTable = Screen.Query(DaysOfStaff1)
            Assert.Equal(intDays, dtbDays.Rows.Count)
            ' Times are stored as hhmm integers, so 08:30 becomes 830.
            Assert.Equal(830L, dtbDays.Rows(0)("SK_TIME_J"))
            Assert.Equal("A", dtbDays.Rows(1)("CD_TEXT"))
            Assert.Equal(5L, Screen.Query(MonthOfStaff1).Rows(0)("SEIKIN_CNT"))
            Assert.Contains(Screen.LogLines(), Function(strLine) strLine.EndsWith("勤怠データーを登録しました。 担当者:1"))

            scr.Open(1)
            Assert.Equal("08:30", scr.Grid(0, "SK_TIME_J").Value)
            scr.EditCell(0, "TK_TIME_J", "1730")
            scr.Press(12)
            dtbDays = Screen.Query(DaysOfStaff1)
            Assert.Equal(intDays, dtbDays.Rows.Count)
            Assert.Equal(1730L, dtbDays.Rows(0)("TK_TIME_J"))
            Assert.Equal(1, Screen.Query(MonthOfStaff1).Rows.Count)

            ' Staff 3 has no monthly record yet: one is made.
            scr.Open(3)
            scr.Press(12)
            Assert.Equal(0L, Screen.Query("SELECT DELDATE FROM SIFTMR WHERE TANTO = 3").Rows(0)("DELDATE"))
        End Using
    End Sub

    <Fact>
    Public Sub Register_FailureUndoesTheDays_TheNextOneWorks()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            Screen.Execute(Screen.RefuseMonthlyRecord)
            scr.EditCell(0, "SK_TIME_J", "830")
            ' Staff 1 already has a monthly record, so F12 updates it and the trigger aborts. The
            ' three base rows with 900 must remain.
            scr.Press(12)
            Assert.Equal(3, Screen.Query(DaysOfStaff1).Rows.Count)
            Assert.Equal(900L, Screen.Query(DaysOfStaff1).Rows(0)("SK_TIME_J"))

            Screen.Execute("DROP TRIGGER Refuse")
            scr.Open(1)
            scr.EditCell(0, "SK_TIME_J", "830")
            scr.Press(12)
            Assert.Equal(830L, Screen.Query(DaysOfStaff1).Rows(0)("SK_TIME_J"))
        End Using
    End Sub

    <Fact>
    Public Sub Register_RefusesACellInError()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            ' A bad time typed and F12 at once: the cell is checked as the focus leaves the grid.
            scr.Grid.Focus()
            scr.Grid.CurrentCellPosition = New GrapeCity.Win.MultiRow.CellPosition(1, "SK_TIME_J")
            ' Unlike EditCell, this sets the value without moving the current cell, so no check
            ' has run before F12.
            scr.Grid(1, "SK_TIME_J").Value = "1275"
            scr.Press(12)
            Assert.Equal({"エラーの項目があります"}, scr.Seen)
            Assert.True(scr.Grid.Visible)
            Assert.Equal(3, Screen.Query(DaysOfStaff1).Rows.Count)
        End Using
    End Sub

End Class
