Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   共通処理クラス (gobjCommDB)
'/*
'/*　機能詳細 :   端末の初期設定 XML の読み書き、データベース接続、システム日付、ログ出力
'/*　備考 　 :   初期設定ファイルは <mstrPATH>\INI\初期設定.xml
'/*-------------------------------------------------------------------------------
Public Class clsCommDB

    ''' <summary>
    ''' Must be set before pfc共通開始, because the settings file is looked up under its INI subfolder.
    ''' </summary>
    Public mstrPATH As String = ""              '/* プログラムのフォルダ */
    Public Xml初期設定 As New cls初期設定        '/* 端末の初期設定 */
    Public mcnnMate As OracleConnection         '/* データベース接続 */
    Public mintSYSDATE As Integer               '/* システム日付 yyyymmdd */
    Public mintSYSDATE_Time As Integer          '/* システム時刻 hhmmss */

    ''' <summary>
    ''' Set by pfc共通開始 so that psb共通終了 writes back to the same file. It stays empty if that call
    ''' never ran.
    ''' </summary>
    Private mstrXmlFile As String = ""          '/* 読んだ初期設定ファイル */

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   共通開始 (初期設定 XML を読む)
    '/*　復帰情報 :   True=読めた False=読めない
    '/*　備考 　 :   strFile はファイル名の指定 (Nothing なら 初期設定.xml)
    '/*-------------------------------------------------------------------------------
    Public Function pfc共通開始(Optional ByVal strFile As String = Nothing) As Boolean
        Try
            ' Nothing and "" both fall back to the default file name.
            If strFile Is Nothing OrElse strFile = "" Then strFile = "初期設定.xml"
            mstrXmlFile = mstrPATH & "\INI\" & strFile

            Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(cls初期設定))
            Using sr As New IO.StreamReader(mstrXmlFile)
                ' The deserialized object replaces the default one, and elements absent from the
                ' file keep the field initializers of cls初期設定. A missing or malformed file lands
                ' in the catch and keeps the defaults, where XmlLOG is "0".
                Xml初期設定 = CType(xs.Deserialize(sr), cls初期設定)
            End Using

            ' Logged only after loading, since the log switch and folder come from the file just
            ' read.
            psbログ出力("H7651DKA,開始")
            Return True
        Catch ex As Exception
            ' Nothing is logged here, because the settings that turn logging on may not have
            ' loaded.
            Return False
        End Try
    End Function

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   データベース接続 (Xmlオラクル の接続文字列)
    '/*　復帰情報 :   True=接続 False=接続できない
    '/*-------------------------------------------------------------------------------
    Public Function pfcDBOpen() As Boolean
        Try
            ' If Open fails, mcnnMate still holds the unopened connection object.
            mcnnMate = New OracleConnection(Xml初期設定.Xmlオラクル)
            mcnnMate.Open()
            Return True
        Catch ex As Exception
            psbログ出力("H7651DKA,データベースに接続できませんでした。" & ex.Message)
            Return False
        End Try
    End Function

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   システム日付時刻の取得 (mintSYSDATE yyyymmdd, mintSYSDATE_Time hhmmss)
    '/*-------------------------------------------------------------------------------
    Public Sub pfcGetSysdate()
        Dim dtmNow As Date = Now

        ' Packing the digits this way makes numeric order match time order. The same scheme turns
        ' 14:05:09 into 140509 on the next line.
        mintSYSDATE = dtmNow.Year * 10000 + dtmNow.Month * 100 + dtmNow.Day
        mintSYSDATE_Time = dtmNow.Hour * 10000 + dtmNow.Minute * 100 + dtmNow.Second
    End Sub

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   ログ出力 (XmlLOG = "1" の時だけ)
    '/*　機能詳細 :   <XmlLOG_PATH>\H7651DKA_yyyyMMdd.log に "yyyy/MM/dd HH:mm:ss,<文字列>" を追記
    '/*-------------------------------------------------------------------------------
    Public Sub psbログ出力(ByVal strText As String)
        ' Any failure, such as an empty or unwritable folder, is swallowed, so logging never stops
        ' the caller.
        Try
            ' Checked on each call, so a change from the settings dialog applies to the next line.
            If Xml初期設定.XmlLOG <> "1" Then Exit Sub

            Dim dtmNow As Date = Now
            ' The invariant culture keeps the slash and colon separators and Gregorian years,
            ' whatever the machine locale is.
            Dim ci As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

            ' CreateDirectory does nothing when the folder already exists. Each day gets its own
            ' file because the file name carries the date.
            IO.Directory.CreateDirectory(Xml初期設定.XmlLOG_PATH)
            IO.File.AppendAllText(Xml初期設定.XmlLOG_PATH & "\H7651DKA_" & dtmNow.ToString("yyyyMMdd", ci) & ".log",
                                  dtmNow.ToString("yyyy/MM/dd HH:mm:ss", ci) & "," & strText & vbCrLf)
        Catch ex As Exception

        End Try
    End Sub

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   SQL を実行して dtbTable に読む
    '/*　備考 　 :   値は :名前 のパラメータで渡す (objParam は 名前, 値, 名前, 値 ...)
    '/*-------------------------------------------------------------------------------
    Public Shared Sub psbSQL_Fill(ByVal cnnMate As OracleConnection, ByVal strSQL As String, ByVal dtbTable As DataTable,
                                  ByVal ParamArray objParam() As Object)
        Dim cmd As New OracleCommand(strSQL, cnnMate)
        Dim intIdx As Integer

        ' Binding by name matches each :name no matter what order the pairs are given in.
        cmd.BindByName = True
        ' Steps over name and value pairs. A trailing name without a value is ignored; for
        ' example, length 5 visits indexes 0 and 2 only.
        For intIdx = 0 To objParam.Length - 2 Step 2
            cmd.Parameters.Add(CStr(objParam(intIdx)), objParam(intIdx + 1))
        Next
        ' Rows are added to the caller's table. Exceptions are not caught here and pass to the
        ' caller.
        Call New OracleDataAdapter(cmd).Fill(dtbTable)
    End Sub

    '/* 空の文字列は ' ' で書く (Oracle では '' が NULL になり NOT NULL 列に入らない) */
    Public Shared Function pfcText(ByVal strText As String) As String
        ' Nothing also gets the single space; any other string, whitespace included, passes
        ' unchanged.
        If strText Is Nothing OrElse strText = "" Then Return " "
        Return strText
    End Function

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   共通終了 (初期設定 XML を書き戻す)
    '/*-------------------------------------------------------------------------------
    Public Sub psb共通終了()
        Try
            Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(cls初期設定))
            ' False overwrites the file. If pfc共通開始 never ran, the path is empty, the writer
            ' throws, and the failure is only logged.
            Using sw As New IO.StreamWriter(mstrXmlFile, False, System.Text.Encoding.UTF8)
                xs.Serialize(sw, Xml初期設定)
            End Using
        Catch ex As Exception
            psbログ出力("H7651DKA,初期設定を書き込めませんでした。" & ex.Message)
        End Try

        ' The end line is logged even after a failed write.
        psbログ出力("H7651DKA,終了")
    End Sub

End Class

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   端末の初期設定 (初期設定.xml の内容)
'/*-------------------------------------------------------------------------------
Public Class cls初期設定
    ''' <summary>
    ''' XmlSerializer maps each public field to an element of the same name. The initializers supply
    ''' the value when an element is missing.
    ''' </summary>
    Public Xml会社 As Integer
    Public Xml店舗 As Integer
    Public Xml名称 As String = ""
    Public Xml端末 As Integer
    Public Xml端末名称 As String = ""
    Public Xml担当者 As String = "0"
    Public Xml複数起動 As Integer
    Public Xmlオラクル As String = ""
    Public XmlCSV_READ_PATH As String = ""
    Public XmlCSV_READ_PATHLast As String = ""
    Public XmlCSV_READ_Last As Integer
    Public XmlCSV_WRITE_PATH As String = ""
    Public XmlCSV_WRITE_PATHLast As String = ""
    Public XmlCSV_WRITE_Last As Integer
    Public XmlEXCEL_PATH As String = ""
    Public XmlPDF_PATH As String = ""
    Public XmlLOG_PATH As String = ""
    Public XmlLOG As String = "0"               '/* "1"=ログ出力する */
    Public Xml端末Level As Integer
    Public Xml担当Level As String = "0"
    Public XmlメンテMode As Integer
    Public Xml実行チェック As Boolean          '/* True=確認メッセージを出す */
    Public XmlSuperPassWord As Integer
    Public XmlPrintNo As Integer
    Public Xml検索 As Integer
    Public Xml処理店舗 As Integer
    Public XmlTotalPage As Integer
    Public Xml週開始曜日 As Integer
End Class
