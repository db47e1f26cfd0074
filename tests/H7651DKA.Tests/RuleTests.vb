''' <summary>
''' Checks the closing-period rule of cls日付管理 on its own and in the grid it yields on screen, and
''' checks gFncバイトカット.
''' </summary>
Public Class RuleTests

    <Fact>
    Public Sub ClosingPeriod_IsTheCalendarMonthOrFromTheDayAfterTheLastClosingDay()
        ' 締日, a day of the month, the period's first and last day
        For Each intCase In {({0, 20261115, 20261101, 20261130}), ({31, 20261101, 20261101, 20261130}),
                             ({20, 20261101, 20261021, 20261120}), ({20, 20260105, 20251221, 20260120}),
                             ({30, 20260201, 20260131, 20260228}), ({30, 20260301, 20260301, 20260330})}
            ' Closing days 0 and 31 give the calendar month. With 20, the 5th falls in the period
            ' from the previous month's 21st to the 20th. A 30th closing ends February on its last
            ' day and starts March on the 1st, the day after.
            Dim obj日付 As New cls日付管理 With {.mint締日 = intCase(0), .mintStartDate = intCase(1), .mintEndDate = intCase(1)}
            Assert.True(obj日付.Fnc年月範囲取得())
            Assert.Equal({intCase(2), intCase(3)}, {obj日付.mintStart月日付, obj日付.mintEnd月日付})
        Next
    End Sub

    <Fact>
    Public Sub ClosingPeriod_ATwentiethClosingOpensFromThe21st()
        Using scr As Screen = New Screen(Screen.BaseRows.Replace("VALUES (1, 4, 0)", "VALUES (1, 4, 20)")).Show()
            scr.Open(1)
            Dim dtmLast As Date = Date.ParseExact(Screen.LastMonth & "20", "yyyyMMdd", Nothing)
            Assert.Equal((dtmLast - dtmLast.AddMonths(-1)).Days, scr.Grid.RowCount)
            Assert.Equal({"21", "20"}, {scr.Grid(0, "DD").Value, scr.Grid(scr.Grid.RowCount - 1, "DD").Value})
            Assert.Equal("", scr.Grid(0, "CD_TEXT").Value)
        End Using
    End Sub

    <Fact>
    Public Sub ByteCut_KeepsTheLongestStartThatFitsInShiftJis()
        ' A two-byte character that would cross the limit is dropped whole: 外勤 at 1 byte gives an
        ' empty string, and A外 at 2 gives A.
        Assert.Equal({"A", "", "ABCD", "外勤", "A"},
                     {gFncバイトカット("A6", 1), gFncバイトカット("外勤", 1), gFncバイトカット("ABCDE", 4),
                      gFncバイトカット("外勤休", 4), gFncバイトカット("A外", 2)})
    End Sub

End Class
