Imports System.Reflection

Public Class KeyTests

    ''' <summary>
    ''' Calls the form's private key handlers by reflection, so the key goes through the form's own
    ''' page switching and disabled-key checks. Press, by contrast, calls the key panel directly.
    ''' </summary>
    Private Shared Sub KeyDown(scr As Screen, keyData As Keys, Optional blnUp As Boolean = False)
        GetType(mFrmH7651DKA).GetMethod(If(blnUp, "Frm_KeyUp", "Frm_KeyDown"), BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(scr.Form, {scr.Form, New KeyEventArgs(keyData)})
        Screen.Pump()
    End Sub

    Private Shared Function KeyText(scr As Screen, intPos As Integer) As String
        ' Buttons are sorted by Left, so position 1 is the leftmost key.
        Return scr.Keys.Controls.OfType(Of Button)().OrderBy(Function(btn) btn.Left).ElementAt(intPos - 1).Text
    End Function

    <Fact>
    Public Sub Keys_ShiftShowsPage2_DisabledKeysDoNothing()
        Using scr As Screen = New Screen().Show()
            ' Before a staff member is open, F12 and F5 are off, so neither a dialog nor a delete
            ' may follow.
            KeyDown(scr, Keys.F12)
            KeyDown(scr, Keys.F5)
            Assert.Empty(scr.Seen)
            Assert.Equal(0, Screen.Query("SELECT * FROM SIFTTR WHERE DELDATE <> 0").Rows.Count)

            KeyDown(scr, Keys.ShiftKey Or Keys.Shift)
            Assert.Contains("担当者", KeyText(scr, 1))
            Assert.Contains("設定", KeyText(scr, 5))
            KeyDown(scr, Keys.F1 Or Keys.Shift)
            Assert.Equal({"FrmMs_Get"}, scr.Seen)
            KeyDown(scr, Keys.ShiftKey, blnUp:=True)
            Assert.Contains("終了", KeyText(scr, 1))
        End Using
    End Sub

    <Fact>
    Public Sub Keys_MouseOnF1WhileInTheStaffFieldEndsWithoutOpeningTheStaff()
        Using scr As Screen = New Screen().Show()
            scr.Form.txt担当者.Focus()
            Screen.Pump()
            Dim btnF1 As Button = scr.Keys.Controls.OfType(Of Button)().OrderBy(Function(btn) btn.Left).First()
            Dim ptF1 As Point = btnF1.PointToScreen(New Point(btnF1.Width \ 2, btnF1.Height \ 2))
            ' A real click through xdotool, which needs a display, so the staff field loses focus
            ' to the key button as it would for a user. Pump then waits a second for the events to
            ' run.
            Process.Start("xdotool", String.Format("mousemove {0} {1} click 1", ptF1.X, ptF1.Y)).WaitForExit()
            Screen.Pump(1000)

            Assert.True(scr.Form.IsDisposed)
            Assert.Equal(0, gdtbSIFTTR.Rows.Count)
        End Using
    End Sub

End Class
