''' <summary>
''' Checks F5 on an open staff member. Their days and monthly record must get today's yyyyMMdd as
''' DELDATE, other staff must stay at 0, and the grid must close. When a trigger makes the monthly
''' update fail, no day may stay marked, and a later delete must still succeed.
''' </summary>
Public Class DeleteTests

    <Fact>
    Public Sub Delete_MarksTheDaysAndTheMonthDeletedAndResets()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            scr.Press(5)
            Assert.False(scr.Grid.Visible)
            Dim intToday As Integer = CInt(Format(Now, "yyyyMMdd"))
            Assert.All(Screen.Query("SELECT DELDATE FROM SIFTTR WHERE TANTO = 1").Rows.Cast(Of DataRow),
                       Sub(row) Assert.Equal(CLng(intToday), row("DELDATE")))
            Assert.Equal(CLng(intToday), Screen.Query("SELECT DELDATE FROM SIFTMR WHERE TANTO = 1").Rows(0)("DELDATE"))
            Assert.Equal(0L, Screen.Query("SELECT DELDATE FROM SIFTMR WHERE TANTO = 2").Rows(0)("DELDATE"))
            Assert.Contains(Screen.LogLines(), Function(strLine) strLine.EndsWith("勤怠データーを削除しました。 担当者:1"))

            ' Registered again, the deleted days are erased and written anew.
            scr.Open(1)
            ' Registering the reopened staff member must leave none of their days with a nonzero
            ' DELDATE. The delete after it marks the month deleted again for the restart below.
            scr.Press(12)
            Assert.Equal(0, Screen.Query("SELECT * FROM SIFTTR WHERE TANTO = 1 AND DELDATE <> 0").Rows.Count)
            scr.Open(1)
            scr.Press(5)
        End Using

        ' Read again, the month no longer lists staff 1.
        Using scr As Screen = New Screen(blnKeepDatabase:=True).Show()
            ' A new screen on the kept database builds the staff list again, so the deleted
            ' monthly record of staff 1 must drop out.
            Assert.Equal({2L}, gdtbTanto.Rows.Cast(Of DataRow).Select(Function(row) CLng(row("CD"))))
        End Using
    End Sub

    <Fact>
    Public Sub Delete_FailureSaysSoAndUndoesTheDays_TheNextOneWorks()
        Using scr As Screen = New Screen(setSettings:=Sub(xml) xml.Xml実行チェック = True).Show()
            scr.Open(1)
            Screen.Execute(Screen.RefuseMonthlyRecord)
            ' Only one answer is queued. The Yes goes to the confirmation, and the failure
            ' message, a message box with no cancel button, is answered OK by the timer.
            scr.Answers.Enqueue(Screen.Answer(DialogResult.Yes))
            scr.Press(5)
            Assert.Equal({"削除します。" & vbCrLf & "  処理を続行していいいですか？" & vbCrLf & vbCrLf & "  はい=続行　いいえ=終了 ", "削除できませんでした"}, scr.Seen)
            Assert.Equal(0, Screen.Query("SELECT * FROM SIFTTR WHERE DELDATE <> 0").Rows.Count)

            Screen.Execute("DROP TRIGGER Refuse")
            scr.Open(1)
            scr.Answers.Enqueue(Screen.Answer(DialogResult.Yes))
            scr.Press(5)
            Assert.NotEqual(0L, Screen.Query("SELECT DELDATE FROM SIFTMR WHERE TANTO = 1").Rows(0)("DELDATE"))
        End Using
    End Sub

End Class
