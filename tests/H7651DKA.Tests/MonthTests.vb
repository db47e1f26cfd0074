''' <summary>
''' Checks month entry. The staff list holds only monthly records with DELDATE 0 and fills 担当者 from
''' it. Month 13 is refused with a dialog that keeps the focus in the field. A month without data
''' says so on the key panel and leaves F9 and F10 off.
''' </summary>
Public Class MonthTests

    <Fact>
    Public Sub Month_ListsItsLiveStaffOrSaysThatItHasNone()
        Using scr As Screen = New Screen(Screen.BaseRows &
                "INSERT INTO SIFTMR (KAISYA, SYYMM, TANTO, DELDATE) VALUES (1, 202401, 3, 0), (1, 202401, 1, 20240205);").Show()
            scr.Enter(scr.Form.txtYYYYMM, "202401")
            Assert.Equal("2024/01", scr.Form.txtYYYYMM.Text)
            Assert.Equal({3L}, gdtbTanto.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("CD"))))
            Assert.Equal("3", scr.Form.txt担当者.Text)
        End Using

        Using scr As Screen = New Screen().Show()
            scr.Enter(scr.Form.txtYYYYMM, "202413")
            Assert.Equal({"入力は 年月 です。"}, scr.Seen)
            Assert.Same(scr.Form.txtYYYYMM, scr.Form.ActiveControl)
            scr.Enter(scr.Form.txtYYYYMM, "2024/02")
            Assert.Equal("2024/02 月度のデーターはありません。", scr.Keys.mcntFPstrMsg)
            Assert.False(scr.Keys.mcntFPintF_FUNC(9))
            Assert.False(scr.Keys.mcntFPintF_FUNC(10))
        End Using
    End Sub

End Class
