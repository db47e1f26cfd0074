''' <summary>
''' Runs the screen on the base rows to check two things. F3 must return to entering a month and a
''' staff member, with the grid, Panel2 and the day table cleared. F9 and F10 must step through the
''' month's staff list, each enabled by where the current staff member stands in it. An empty month
''' must switch both keys off, and entering a month with data again must bring its list back.
''' </summary>
Public Class CancelAndBrowseTests

    <Fact>
    Public Sub Cancel_F3ResetsToMonthAndStaffEntry()
        Using scr As Screen = New Screen().Show()
            scr.Open(1)
            scr.Press(3)
            Assert.False(scr.Grid.Visible)
            Assert.False(scr.Find(Of Panel)("Panel2").Visible)
            Assert.True(scr.Form.txtYYYYMM.Enabled And scr.Form.txt担当者.Enabled)
            Assert.Equal("", scr.Text("lblTantoNm"))
            ' Numbers above 12 are Shift keys, so 13 and 17 are Shift+F1 and Shift+F5.
            Assert.Equal({True, False, False, True, True}, {1, 5, 12, 13, 17}.Select(Function(intKey) scr.Keys.mcntFPintF_FUNC(intKey)))
            Assert.Equal(0, gdtbSIFTTR.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Browse_F10ShowsTheNextStaffAndOpensIt_F9AndF10FollowThePlaceInTheList_AlsoAfterAnEmptyMonth()
        Using scr As Screen = New Screen().Show()
            ' Staff 2 (store 1) is first, staff 1 (store 2) last.
            Assert.Equal({False, True}, {9, 10}.Select(Function(intKey) scr.Keys.mcntFPintF_FUNC(intKey)))
            scr.Press(10)
            Assert.Equal({"1", "山田", "2", "月給"}, {scr.Form.txt担当者.Text, scr.Text("lblTantoNm"), scr.Text("lblTenpoCD"), scr.Text("lblKubnNM")})
            Assert.Equal(1L, glngTanto)
            scr.Press(3)
            Assert.Equal({True, False}, {9, 10}.Select(Function(intKey) scr.Keys.mcntFPintF_FUNC(intKey)))
        End Using

        ' After a month with no data, F3 leaves both keys off, and last month's list comes back.
        Using scr As Screen = New Screen().Show()
            scr.Open(1, CInt(Format(Now.AddMonths(-2), "yyyyMM")))
            scr.Press(3)
            Assert.Equal({False, False}, {9, 10}.Select(Function(intKey) scr.Keys.mcntFPintF_FUNC(intKey)))
            scr.Enter(scr.Form.txtYYYYMM, Format(Screen.LastMonth, "0000/00"))
            scr.Press(10)
            Assert.Equal({"1", "山田"}, {scr.Form.txt担当者.Text, scr.Text("lblTantoNm")})
            ' Seen gathers every dialog of this Using block, so this also shows that neither the
            ' empty month nor the return to last month raised one.
            Assert.Empty(scr.Seen)
        End Using
    End Sub

End Class
