''' <summary>
''' Checks F1 and Shift+F5. Ending must close the database connection, log the end and write the
''' settings back, with the level taken from staff 00001 (level 9 in the base rows) and other
''' changed values kept. Choices saved from the settings dialog must act at once, survive a
''' cancelled second dialog and reach the settings file.
''' </summary>
Public Class ExitAndSettingsTests

    <Fact>
    Public Sub Exit_F1EndsWritesTheSettingsLogsAndClosesTheDatabase()
        Dim cnnMate As Oracle.DataAccess.Client.OracleConnection
        Using scr As Screen = New Screen(setSettings:=Sub(xml)
                                                          xml.Xml担当Level = "0"
                                                          xml.XmlCSV_WRITE_PATHLast = "csv"
                                                      End Sub).Show()
            ' Taken before F1, because closing the form may clear the globals that hold the
            ' connection.
            cnnMate = gobjSIFTMR.mcnnMate
            scr.Press(1)
            Assert.True(scr.Form.IsDisposed)
        End Using

        Assert.Equal(ConnectionState.Closed, cnnMate.State)
        Assert.EndsWith(",H7651DKA,終了", Screen.LogLines().Last())
        With Screen.Settings()
            Assert.Equal("00001", .Xml担当者)
            Assert.Equal("9", .Xml担当Level)
            Assert.Equal("csv", .XmlCSV_WRITE_PATHLast)
        End With
    End Sub

    <Fact>
    Public Sub Settings_ShiftF5ChangesTakeEffectAtOnceAndAreKept()
        Using scr As Screen = New Screen().Show()
            scr.Answers.Enqueue(Sub(frm)
                                    Dim chk = frm.Controls.OfType(Of CheckBox)()
                                    chk.First(Function(c) c.Text.StartsWith("実行チェック")).Checked = True
                                    chk.First(Function(c) c.Text = "ログ出力").Checked = False
                                    CType(frm.AcceptButton, Button).PerformClick()
                                End Sub)
            scr.Press(17)
            Assert.Equal({"FrmH7651DKA_設定"}, scr.Seen)
            Assert.True(gblnIni実行chk)

            ' Cancel changes nothing.
            scr.Press(17)
            ' No answer is queued, so the timer cancels the settings form, which is not a message
            ' box.
            Assert.True(gblnIni実行chk)

            ' F12 now asks first, and No writes nothing.
            scr.Open(1)
            scr.EditCell(0, "SK_TIME_J", "830")
            ' With 実行チェック now on, F12 asks first. No must leave the stored 900 and keep the grid
            ' open.
            scr.Answers.Enqueue(Screen.Answer(DialogResult.No))
            scr.Press(12)
            Assert.StartsWith("登録します。", scr.Seen.Last())
            Assert.True(scr.Grid.Visible)
            Assert.Equal(900L, Screen.Query("SELECT SK_TIME_J FROM SIFTTR WHERE TANTO = 1 ORDER BY S_DATE").Rows(0)(0))
            scr.Press(3)
            scr.Press(1)
        End Using

        ' Logging was switched off in the dialog, so ending writes no line.
        Assert.DoesNotContain(Screen.LogLines(), Function(strLine) strLine.EndsWith("終了"))
        Assert.True(Screen.Settings().Xml実行チェック)
        Assert.Equal("0", Screen.Settings().XmlLOG)
    End Sub

End Class
