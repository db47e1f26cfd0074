''' <summary>
''' Drives the sign-in screen through a script, queueing answers in the order its dialogs will ask
''' for them, while Seen records each dialog and message as it appears. An unknown stored operator
''' forces the lookup, a wrong password shows a message and reopens the lookup, and cancelling keeps
''' the previous operator.
''' </summary>
Public Class SignInTests

    <Fact>
    Public Sub SignIn_UnknownOperatorOpensLookup_PasswordIsAskedAndChecked_OperatorKeptAtExit()
        Using scr As New Screen(setSettings:=Sub(xml) xml.Xml担当者 = "00009")
            scr.Answers.Enqueue(Screen.ChooseStaff(1))
            scr.Show()
            Assert.Equal({"FrmMs_Get"}, scr.Seen)
            Assert.Equal("1", scr.Header.mcntHP_NAME(8))
            Assert.Equal("山田", scr.Header.mcntHP_NAME(9))

            ' Shift+F1: staff 2 has a password; a wrong one reopens the lookup, and leaving it keeps
            ' staff 1.
            For Each ans In {Screen.ChooseStaff(2), Screen.TypePassword("999"), Screen.Answer(DialogResult.OK),
                             Screen.Answer(DialogResult.Cancel)}
                scr.Answers.Enqueue(ans)
            Next
            scr.Press(13)
            Assert.Equal({"00001", "山田"}, {scr.Header.mcntHP_NAME(8), scr.Header.mcntHP_NAME(9)})

            scr.Answers.Enqueue(Screen.ChooseStaff(2))
            scr.Answers.Enqueue(Screen.TypePassword("1234"))
            scr.Press(13)
            ' Seen accumulates across the test: the startup lookup, then lookup, password, message
            ' and reopened lookup from the failed round, then lookup and password from this round.
            Assert.Equal({"FrmMs_Get", "FrmMs_Get", "FrmPassWord", "パスワードが違います。担当者入力できません", "FrmMs_Get", "FrmMs_Get", "FrmPassWord"}, scr.Seen)
            Assert.Equal("00002", scr.Header.mcntHP_NAME(8))
            Assert.Equal("佐藤", scr.Header.mcntHP_NAME(9))
            scr.Press(1)
        End Using

        ' Read after the Using block ends, so these check what stayed saved once F1 closed the
        ' screen.
        Assert.Equal("00002", Screen.Settings().Xml担当者)
        Assert.Equal("3", Screen.Settings().Xml担当Level)
    End Sub

End Class
