''' <summary>
''' Shows the screen with default settings and checks its starting state: header texts by index, F1
''' labelled 終了 and enabled while F12 is not, the month box holding last month, the first staff in
''' store order, zero in gint締日 and two rows in gdtbSIFTMF.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_ShowsHeaderKeysLastMonthAndItsFirstStaff()
        Using scr As New Screen()
            scr.Show()

            Assert.Equal({"勤怠登録Ａ", "H7651DKA", "店舗番号:", "1", "端末番号:", "1", "担当者:", "1", "山田"},
                         {0, 1, 3, 4, 5, 6, 7, 8, 9}.Select(Function(i) scr.Header.mcntHP_NAME(i)))
            Assert.StartsWith("Ver ", scr.Header.mcntHP_NAME(2))
            Assert.Equal("終了", scr.Keys.mcntFPstrB_NAME(1))
            Assert.True(scr.Keys.mcntFPintF_FUNC(1))
            Assert.False(scr.Keys.mcntFPintF_FUNC(12))
            Assert.Equal(Format(Now.AddMonths(-1), "yyyy/MM"), scr.Form.txtYYYYMM.Text)
            ' Staff 2 sorts first: store 1 before staff 1's store 2.
            Assert.Equal("2", scr.Form.txt担当者.Text)
            Assert.Equal(0, gint締日)
            Assert.Equal(2, gdtbSIFTMF.Rows.Count)
        End Using
    End Sub

End Class
