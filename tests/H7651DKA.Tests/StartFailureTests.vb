Imports System.Threading

Public Class StartFailureTests

    ''' <summary>
    ''' Runs xdotool with the given arguments, waits for it to finish and returns everything it
    ''' printed; a search prints one window id per line.
    ''' </summary>
    Private Shared Function XdoTool(strArgs As String) As String
        Dim psi As New ProcessStartInfo("xdotool", strArgs) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using prc As Process = Process.Start(psi)
            Dim strOut As String = prc.StandardOutput.ReadToEnd()
            prc.WaitForExit()
            Return strOut
        End Using
    End Function

    ''' <summary>Starts the program as its own process, answers its message and tells whether it ended.</summary>
    Private Shared Function StartsShowsMessageAndEnds() As Boolean
        Dim psi As New ProcessStartInfo("mono", "H7651DKA.exe") With {.UseShellExecute = False, .WorkingDirectory = Screen.Folder}
        Using prc As Process = Process.Start(psi)
            Dim strWindow As String = Nothing
            ' Polls every half second, for up to about 30 seconds, for a window titled 確認; if the
            ' program ends before one appears, the result is False.
            For intTry As Integer = 1 To 60
                Thread.Sleep(500)
                If prc.HasExited Then Return False
                strWindow = XdoTool("search --name .").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).
                    FirstOrDefault(Function(strId) XdoTool("getwindowname " & strId).Trim() = "確認")
                If strWindow IsNot Nothing Then Exit For
            Next
            Thread.Sleep(500)
            XdoTool("windowfocus " & strWindow)
            XdoTool("key Return")
            ' Waits up to 15 seconds for the program to end after Return answers the message; a
            ' process still running is killed and the result is False.
            Dim blnEnded As Boolean = prc.WaitForExit(15000)
            If Not blnEnded Then prc.Kill()
            Return blnEnded
        End Using
    End Function

    <Fact>
    Public Sub Start_WithoutDatabaseOrSettingsSaysSoAndEnds()
        ' The Screen is created and disposed only to set the connection to a none.db file before
        ' the separate process starts.
        Using New Screen(setSettings:=Sub(xml) xml.Xmlオラクル = "Data Source=" & IO.Path.Combine(Screen.Folder, "none.db"))
        End Using
        Assert.True(StartsShowsMessageAndEnds())
        Assert.Contains(Screen.LogLines(), Function(strLine) strLine.Contains("データベースに接続できませんでした"))

        Dim strIni As String = IO.Path.Combine(Screen.Folder, "INI", "初期設定.xml")
        ' The settings file is renamed away for the second start, and Finally puts it back even
        ' when the assertion fails.
        IO.File.Move(strIni, strIni & ".bak")
        Try
            Assert.True(StartsShowsMessageAndEnds())
        Finally
            IO.File.Move(strIni & ".bak", strIni)
        End Try
    End Sub

End Class
