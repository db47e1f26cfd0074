' Builds the in-memory column layouts for a shift transaction table (gdtbSIFTTR) and a shift
' master table (gdtbSIFTMF), and runs the register and delete operations against Oracle for the
' rows shown in the MrsSIFT grid. Each entry point, FncSIFT_OUT or FncSIFT_DEL, first refuses to
' run while gblnCellErr is set. It then asks for confirmation if gblnIni実行chk is on, and hands off
' to its _Main routine. Each _Main routine opens one transaction on gobjCommDB.mcnnMate and gives
' it to both gobjSIFTTR and gobjSIFTMR, so the transaction-table and master-table writes commit or
' roll back together. It then writes a log line naming glngIni担当者. For registration, the grid
' values are copied into gdtbSIFTTR before the transaction starts, and FncSIFT_TR_Out_Go then
' sends each row to the database through the single buffer gobjSIFTTR.mudtSIFTTR(0).
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.MultiRow
Imports System.ComponentModel
Imports Oracle.DataAccess.Client

Partial Public Class mFrmH7651DKA
    Inherits Form

    ''' <summary>
    ''' シフトトランデータ処理クラス 
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub subSiftTRDataTable_Set()

        ' Clear removes only rows, so this routine expects a table with no columns yet; calling it
        ' a second time on the same table makes Columns.Add throw DuplicateNameException for the
        ' existing names.
        gdtbSIFTTR.Clear()

        '------データカラム作成
        Dim column As DataColumn() = New DataColumn(0) {}
        ' YYYYMMDD is the sole primary key, so the table holds at most one row per date, and
        ' adding a second row with the same date raises a ConstraintException.
        column(0) = gdtbSIFTTR.Columns.Add("YYYYMMDD", GetType(Integer))
        gdtbSIFTTR.Columns("YYYYMMDD").DefaultValue = 0
        gdtbSIFTTR.PrimaryKey = column

        gdtbSIFTTR.Columns.Add("DD", GetType(Integer))
        gdtbSIFTTR.Columns("DD").DefaultValue = 0
        gdtbSIFTTR.Columns.Add("YOUBI", GetType(String))
        gdtbSIFTTR.Columns("YOUBI").DefaultValue = ""

        'CD_TEXT
        gdtbSIFTTR.Columns.Add("CD_TEXT", GetType(String))
        gdtbSIFTTR.Columns("CD_TEXT").DefaultValue = ""
        gdtbSIFTTR.Columns.Add("CD_TEXT_J", GetType(String))
        gdtbSIFTTR.Columns("CD_TEXT_J").DefaultValue = ""
        'SFLAG_J
        gdtbSIFTTR.Columns.Add("SFLAG_J", GetType(Integer))
        gdtbSIFTTR.Columns("SFLAG_J").DefaultValue = 0
        'SK_TIME
        gdtbSIFTTR.Columns.Add("SK_TIME", GetType(Integer))
        gdtbSIFTTR.Columns("SK_TIME").DefaultValue = 0
        'BK1_ST
        gdtbSIFTTR.Columns.Add("BK1_ST", GetType(Integer))
        gdtbSIFTTR.Columns("BK1_ST").DefaultValue = 0
        'BK1_ED
        gdtbSIFTTR.Columns.Add("BK1_ED", GetType(Integer))
        gdtbSIFTTR.Columns("BK1_ED").DefaultValue = 0
        'BK2_ST
        gdtbSIFTTR.Columns.Add("BK2_ST", GetType(Integer))
        gdtbSIFTTR.Columns("BK2_ST").DefaultValue = 0
        'BK2_ED
        gdtbSIFTTR.Columns.Add("BK2_ED", GetType(Integer))
        gdtbSIFTTR.Columns("BK2_ED").DefaultValue = 0
        'TK_TIME
        gdtbSIFTTR.Columns.Add("TK_TIME", GetType(Integer))
        gdtbSIFTTR.Columns("TK_TIME").DefaultValue = 0
        'SK_TIME_J
        gdtbSIFTTR.Columns.Add("SK_TIME_J", GetType(Integer))
        gdtbSIFTTR.Columns("SK_TIME_J").DefaultValue = 0
        'BK1_ST_J
        gdtbSIFTTR.Columns.Add("BK1_ST_J", GetType(Integer))
        gdtbSIFTTR.Columns("BK1_ST_J").DefaultValue = 0
        'BK1_ED_J
        gdtbSIFTTR.Columns.Add("BK1_ED_J", GetType(Integer))
        gdtbSIFTTR.Columns("BK1_ED_J").DefaultValue = 0
        'BK2_ST_J
        gdtbSIFTTR.Columns.Add("BK2_ST_J", GetType(Integer))
        gdtbSIFTTR.Columns("BK2_ST_J").DefaultValue = 0
        'BK2_ED_J
        gdtbSIFTTR.Columns.Add("BK2_ED_J", GetType(Integer))
        gdtbSIFTTR.Columns("BK2_ED_J").DefaultValue = 0
        'TK_TIME_J
        gdtbSIFTTR.Columns.Add("TK_TIME_J", GetType(Integer))
        gdtbSIFTTR.Columns("TK_TIME_J").DefaultValue = 0
        'K_OVE_HOURS
        gdtbSIFTTR.Columns.Add("K_OVE_HOURS", GetType(Integer))
        gdtbSIFTTR.Columns("K_OVE_HOURS").DefaultValue = 0
        'JOB_HOURS
        gdtbSIFTTR.Columns.Add("JOB_HOURS", GetType(Decimal))
        gdtbSIFTTR.Columns("JOB_HOURS").DefaultValue = 0
        'OVE_HOURS
        gdtbSIFTTR.Columns.Add("OVE_HOURS", GetType(Decimal))
        gdtbSIFTTR.Columns("OVE_HOURS").DefaultValue = 0
        'OVE_HOURS_S
        gdtbSIFTTR.Columns.Add("OVE_HOURS_S", GetType(Decimal))
        gdtbSIFTTR.Columns("OVE_HOURS_S").DefaultValue = 0
        'SOU_HOURS
        gdtbSIFTTR.Columns.Add("SOU_HOURS", GetType(Decimal))
        gdtbSIFTTR.Columns("SOU_HOURS").DefaultValue = 0
        'SOU_HOURS_S
        gdtbSIFTTR.Columns.Add("SOU_HOURS_S", GetType(Decimal))
        gdtbSIFTTR.Columns("SOU_HOURS_S").DefaultValue = 0
        'LAT_HOURS    
        gdtbSIFTTR.Columns.Add("LAT_HOURS", GetType(Integer))
        gdtbSIFTTR.Columns("LAT_HOURS").DefaultValue = 0
        'EAR_HOURS
        gdtbSIFTTR.Columns.Add("EAR_HOURS", GetType(Integer))
        gdtbSIFTTR.Columns("EAR_HOURS").DefaultValue = 0
        'SFLAG
        gdtbSIFTTR.Columns.Add("SFLAG", GetType(Integer))
        gdtbSIFTTR.Columns("SFLAG").DefaultValue = 0
        'TYPE
        gdtbSIFTTR.Columns.Add("TYPE", GetType(Integer))
        gdtbSIFTTR.Columns("TYPE").DefaultValue = 0
        '予定労働時間
        gdtbSIFTTR.Columns.Add("予定労働時間", GetType(Integer))
        gdtbSIFTTR.Columns("予定労働時間").DefaultValue = 0
        '結果労働時間
        gdtbSIFTTR.Columns.Add("結果労働時間", GetType(Integer))
        gdtbSIFTTR.Columns("結果労働時間").DefaultValue = 0
        '休憩分
        gdtbSIFTTR.Columns.Add("休憩分", GetType(Integer))
        gdtbSIFTTR.Columns("休憩分").DefaultValue = 0
        '勤務分
        gdtbSIFTTR.Columns.Add("勤務分", GetType(Integer))
        gdtbSIFTTR.Columns("勤務分").DefaultValue = 0
        '休憩標準
        gdtbSIFTTR.Columns.Add("休憩標準", GetType(Integer))
        gdtbSIFTTR.Columns("休憩標準").DefaultValue = 0
        '早出分
        gdtbSIFTTR.Columns.Add("早出分", GetType(Integer))
        gdtbSIFTTR.Columns("早出分").DefaultValue = 0
        '遅刻分
        gdtbSIFTTR.Columns.Add("遅刻分", GetType(Integer))
        gdtbSIFTTR.Columns("遅刻分").DefaultValue = 0
        '残業分
        gdtbSIFTTR.Columns.Add("残業分", GetType(Integer))
        gdtbSIFTTR.Columns("残業分").DefaultValue = 0
        '早退分
        gdtbSIFTTR.Columns.Add("早退分", GetType(Integer))
        gdtbSIFTTR.Columns("早退分").DefaultValue = 0
        '内勤日数
        gdtbSIFTTR.Columns.Add("内勤日数", GetType(Integer))
        gdtbSIFTTR.Columns("内勤日数").DefaultValue = 0
        '内勤時間
        gdtbSIFTTR.Columns.Add("内勤時間", GetType(Decimal))
        gdtbSIFTTR.Columns("内勤時間").DefaultValue = 0
        '労働計
        gdtbSIFTTR.Columns.Add("労働計", GetType(Decimal))
        gdtbSIFTTR.Columns("労働計").DefaultValue = 0
        ''予定休
        gdtbSIFTTR.Columns.Add("予定休", GetType(Integer))
        gdtbSIFTTR.Columns("予定休").DefaultValue = 0
        '結果休A
        gdtbSIFTTR.Columns.Add("結果休A", GetType(Integer))
        gdtbSIFTTR.Columns("結果休A").DefaultValue = 0
        '結果休B
        gdtbSIFTTR.Columns.Add("結果休B", GetType(Integer))
        gdtbSIFTTR.Columns("結果休B").DefaultValue = 0
        '欠勤日数A
        gdtbSIFTTR.Columns.Add("欠勤日数A", GetType(Integer))
        gdtbSIFTTR.Columns("欠勤日数A").DefaultValue = 0
        '欠勤日数B
        gdtbSIFTTR.Columns.Add("欠勤日数B", GetType(Integer))
        gdtbSIFTTR.Columns("欠勤日数B").DefaultValue = 0
        '出Ⅰ回数
        gdtbSIFTTR.Columns.Add("出Ⅰ回数", GetType(Integer))
        gdtbSIFTTR.Columns("出Ⅰ回数").DefaultValue = 0
        '出Ⅱ回数
        gdtbSIFTTR.Columns.Add("出Ⅱ回数", GetType(Integer))
        gdtbSIFTTR.Columns("出Ⅱ回数").DefaultValue = 0
        '有休回数
        gdtbSIFTTR.Columns.Add("有休回数", GetType(Integer))
        gdtbSIFTTR.Columns("有休回数").DefaultValue = 0
        '特休回数
        gdtbSIFTTR.Columns.Add("特休回数", GetType(Integer))
        gdtbSIFTTR.Columns("特休回数").DefaultValue = 0
        '超過入力
        gdtbSIFTTR.Columns.Add("超過入力", GetType(Decimal))
        gdtbSIFTTR.Columns("超過入力").DefaultValue = 0
        '相殺分
        gdtbSIFTTR.Columns.Add("相殺分", GetType(Decimal))
        gdtbSIFTTR.Columns("相殺分").DefaultValue = 0
        '相殺入力
        gdtbSIFTTR.Columns.Add("相殺入力", GetType(Decimal))
        gdtbSIFTTR.Columns("相殺入力").DefaultValue = 0
        '休憩超過
        gdtbSIFTTR.Columns.Add("休憩超過", GetType(Decimal))
        gdtbSIFTTR.Columns("休憩超過").DefaultValue = 0
        '休憩超過相殺
        gdtbSIFTTR.Columns.Add("休憩超過相殺", GetType(Decimal))
        gdtbSIFTTR.Columns("休憩超過相殺").DefaultValue = 0

    End Sub

    ''' <summary>
    ''' シフトマスターデータ処理クラス 
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub subSiftMFDataTable_Set()

        ' As with the transaction table, this routine adds columns without removing any, so it can
        ' run only once per table instance.
        gdtbSIFTMF.Clear()

        Dim column As DataColumn() = New DataColumn(0) {}
        ' With CaseSensitive on, codes that differ only in letter case, such as "a" and "A", count
        ' as different primary-key values instead of colliding.
        gdtbSIFTMF.CaseSensitive = True
        'コード                             
        column(0) = gdtbSIFTMF.Columns.Add("CD_TEXT", GetType(String))
        gdtbSIFTMF.Columns("CD_TEXT").DefaultValue = ""
        ' CD_TEXT is the key here, so the master table holds at most one row per shift code.
        gdtbSIFTMF.PrimaryKey = column

        'SK_TIME
        gdtbSIFTMF.Columns.Add("SK_TIME", GetType(Integer))
        gdtbSIFTMF.Columns("SK_TIME").DefaultValue = 0
        'BK1_ST
        gdtbSIFTMF.Columns.Add("BK1_ST", GetType(Integer))
        gdtbSIFTMF.Columns("BK1_ST").DefaultValue = 0
        'BK1_ED
        gdtbSIFTMF.Columns.Add("BK1_ED", GetType(Integer))
        gdtbSIFTMF.Columns("BK1_ED").DefaultValue = 0
        'BK2_ST
        gdtbSIFTMF.Columns.Add("BK2_ST", GetType(Integer))
        gdtbSIFTMF.Columns("BK2_ST").DefaultValue = 0
        'BK2_ED
        gdtbSIFTMF.Columns.Add("BK2_ED", GetType(Integer))
        gdtbSIFTMF.Columns("BK2_ED").DefaultValue = 0
        'TK_TIME
        gdtbSIFTMF.Columns.Add("TK_TIME", GetType(Integer))
        gdtbSIFTMF.Columns("TK_TIME").DefaultValue = 0
        'STD_TIME
        gdtbSIFTMF.Columns.Add("STD_TIME", GetType(Integer))
        gdtbSIFTMF.Columns("STD_TIME").DefaultValue = 0
        'MDN_TIME
        gdtbSIFTMF.Columns.Add("MDN_TIME", GetType(Integer))
        gdtbSIFTMF.Columns("MDN_TIME").DefaultValue = 0
    End Sub


    ''' <summary>
    ''' Returns False only when a cell error exists or the user answers No; a delete that fails and
    ''' is rolled back inside subSIFT_Del_Main still leaves the result True.
    ''' </summary>
    Private Function FncSIFT_DEL() As Boolean
        FncSIFT_DEL = True


        Dim ans As DialogResult
        Dim Mes As String

        Mes = "削除します。" & vbCrLf _
           & "  処理を続行していいいですか？" & vbCrLf _
           & vbCrLf & "  はい=続行　いいえ=終了 "

        '----------------------------------------------------------------------------------
        '　エラーチェック
        If gblnCellErr = True Then      'エラー存在の時
            ' Stops before any dialog or database work so that no rows are deleted while the grid
            ' has a flagged cell.
            MsgBox("エラーの項目があります")
            Return False
        End If

        '－－－ＩＮＩファイルが確認モードのときの処理 Start －－－
        If gblnIni実行chk = True Then   '確認モードの時はメッセージを表示

            ' The default button is Button2 (No), so pressing Enter on the dialog cancels the
            ' delete.
            ans = MessageBox.Show(Mes, "確認",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2)

            If ans = DialogResult.No Then       '終了の時 　　
                Return False            '戻る
            Else
                subSIFT_Del_Main()
            End If
        Else
            ' Without confirmation mode the delete runs at once with no prompt.
            subSIFT_Del_Main()
        End If

    End Function

    ''' <summary>
    ''' Deletes the shift transaction rows for the date range gintDateS to gintDateE and for person
    ''' glngTanto, and deletes the master rows only when gintSIFTMR_Type is 1, all inside one
    ''' transaction.
    ''' </summary>
    Private Sub subSIFT_Del_Main()
        Dim blnRtn As Boolean = True
        '------------------------------------------------------------------------------
        'トランザクションの生成
        mTranOracle = gobjCommDB.mcnnMate.BeginTransaction()

        ' Both objects must carry the same transaction before any call, or their deletes would not
        ' be covered by the single Commit or Rollback below.
        gobjSIFTTR.mtrnOracle = mTranOracle
        gobjSIFTMR.mtrnOracle = mTranOracle

        'シフトトラン削除
        '------------------------------------------------------------------------------
        With gobjSIFTTR
            .mintKaisya = gintIni会社
            .mintTNMTNO = gintIni端末
            .mstrPGMID = gstrPGMID

            .intInS_Date_F = gintDateS
            .intInS_Date_T = gintDateE
            .lngInTanto_F = glngTanto
        End With
        ' The master delete is attempted only if this transaction-table delete reports True, so a
        ' failure here skips it and goes straight to rollback.
        blnRtn = gobjSIFTTR.FncSiftTR_Delete_H7651DK
        '------------------------------------------------------------------------------
        'シフトマスター削除
        If blnRtn Then
            ' For any gintSIFTMR_Type other than 1, blnRtn keeps the transaction-table result and
            ' only that delete is committed.
            If gintSIFTMR_Type = 1 Then
                With gobjSIFTMR
                    .mintKaisya = gintIni会社
                    .mintSYYMM = gintYYMM
                    .mlngTANTO = glngTanto
                    .mintTNMTNO = gintIni端末
                    .mstrPGMID = gstrPGMID
                End With

                blnRtn = gobjSIFTMR.FncSIFTMR_Delete_Syori_No
            End If
        End If
        '------------------------------------------------------------------------------

        If blnRtn Then
            ' Commit runs only after every attempted delete has succeeded; the log line records
            ' glngIni担当者, not glngTanto used as the delete key.
            mTranOracle.Commit()
            '---------------------
            'ログ出力
            gobjCommDB.psbログ出力(gstrPGMID & ",勤怠データーを削除しました。 担当者:" & glngIni担当者)
        Else            '----------------------------------------------------------------------------------
            ' Any failed step rolls back all deletes made so far in this transaction and tells the
            ' user with a message box.
            mTranOracle.Rollback()
            MsgBox("削除できませんでした")
            '---------------------
            'ログ出力
            gobjCommDB.psbログ出力(gstrPGMID & ",勤怠データーを削除できませんでした。 担当者:" & glngIni担当者)
        End If


    End Sub

    ''' <summary>
    ''' Same gate as FncSIFT_DEL: False for a cell error or a No answer, otherwise True whatever the
    ''' outcome of the registration itself.
    ''' </summary>
    Private Function FncSIFT_OUT() As Boolean
        FncSIFT_OUT = True

        Dim ans As DialogResult
        Dim Mes As String

        ' The confirmation text is built before the error check, but the dialog is shown only in
        ' confirmation mode.
        Mes = "登録します。" & vbCrLf _
           & "  処理を続行していいいですか？" & vbCrLf _
           & vbCrLf & "  はい=続行　いいえ=終了 "

        '----------------------------------------------------------------------------------
        '　エラーチェック
        If gblnCellErr = True Then      'エラー存在の時
            MsgBox("エラーの項目があります")
            Return False
        End If

        '－－－ＩＮＩファイルが確認モードのときの処理 Start －－－
        If gblnIni実行chk = True Then   '確認モードの時はメッセージを表示

            ans = MessageBox.Show(Mes, "確認",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question,
                           MessageBoxDefaultButton.Button2)

            If ans = DialogResult.No Then       '終了の時 　　
                Return False            '戻る
            Else
                subSIFT_Out_Main()
            End If
        Else
            subSIFT_Out_Main()
        End If

    End Function

    ''' <summary>
    ''' Copies the grid into gdtbSIFTTR first, then opens the transaction and writes the transaction
    ''' rows before the master rows, committing only if both succeed.
    ''' </summary>
    Private Sub subSIFT_Out_Main()
        Dim blnRtn As Boolean = True

        'ＤＢ処理
        '------------------------------------------------------------------------------
        '画面表示クラスを作業クラスへ変換

        SUBmrsSIFT_To_gdtbSIFT()
        '------------------------------------------------------------------------------
        'トランザクションの生成
        mTranOracle = gobjCommDB.mcnnMate.BeginTransaction()

        ' The shared transaction lets FncSIFT_MR_Out_Go roll back together with the
        ' transaction-row writes when either fails.
        gobjSIFTTR.mtrnOracle = mTranOracle
        gobjSIFTMR.mtrnOracle = mTranOracle
        '------------------------------------------------------------------------------
        'シフトトラン処理
        If FncSIFT_TR_Out_Go() = True Then
            'シフトマスター処理
            If FncSIFT_MR_Out_Go() = True Then
                '処理済
            Else
                ' A master failure still rolls back the transaction rows that were already
                ' written, because both share mTranOracle.
                blnRtn = False
            End If
        Else
            blnRtn = False
        End If
        '------------------------------------------------------------------------------

        '------------------------------------------------------------------------------
        If blnRtn Then
            mTranOracle.Commit()
            '---------------------
            'ログ出力
            gobjCommDB.psbログ出力(gstrPGMID & ",勤怠データーを登録しました。 担当者:" & glngIni担当者)


        Else            '----------------------------------------------------------------------------------
            ' On failure nothing is shown to the user here; only the log line records it.
            mTranOracle.Rollback()
            '---------------------
            'ログ出力
            gobjCommDB.psbログ出力(gstrPGMID & ",勤怠データーシフトマスターを登録できませんでした。 担当者:" & glngIni担当者)
        End If
    End Sub


    ''' <summary>
    ''' Walks the grid rows by position and writes into the row with the same index in gdtbSIFTTR,
    ''' so the table must already hold at least MrsSIFT.RowCount rows in grid order, or
    ''' Rows(wrowCount) throws.
    ''' </summary>
    Private Sub SUBmrsSIFT_To_gdtbSIFT()
        Dim wrowCount As Integer
        Dim wPGMrow As DataRow

        For wrowCount = 0 To MrsSIFT.RowCount - 1
            ' The row is edited in place; no new DataRow is added, so TYPE and YYYYMMDD keep
            ' whatever values were loaded earlier.
            wPGMrow = gdtbSIFTTR.Rows(wrowCount)

            ' CStr turns the cell value into text; both codes are trimmed later in
            ' subgdtbSiftTR_To_mudtSift before they reach the database object.
            wPGMrow("CD_TEXT") = CStr(MrsSIFT.Item(wrowCount, "CD_TEXT").Value)
            'CD_TEXT_J
            wPGMrow("CD_TEXT_J") = CStr(MrsSIFT.Item(wrowCount, "CD_TEXT_J").Value)
            '自動出力の項目
            wPGMrow("SK_TIME") = CInt(wPGMrow("SK_TIME_J"))               '就業開始
            wPGMrow("TK_TIME") = CInt(wPGMrow("TK_TIME_J"))               '就業終了
            wPGMrow("BK1_ST") = CInt(wPGMrow("BK1_ST_J"))                 '休憩１開始
            wPGMrow("BK1_ED") = CInt(wPGMrow("BK1_ED_J"))                 '休憩１終了
            wPGMrow("BK2_ST") = CInt(wPGMrow("BK2_ST_J"))                 '休憩２開始
            wPGMrow("BK2_ED") = CInt(wPGMrow("BK2_ED_J"))                 '休憩２終了

            ' Overwriting the _J columns only after the copies above means SK_TIME, TK_TIME and
            ' the break columns keep the previous _J values while the _J columns take the new grid
            ' values. The colon is stripped before conversion, so "08:30" becomes 830 and "17:05"
            ' becomes 1705.
            wPGMrow("SK_TIME_J") = CInt(Replace(MrsSIFT.Item(wrowCount, "SK_TIME_J").Value, ":", ""))      '就業開始
            wPGMrow("TK_TIME_J") = CInt(Replace(MrsSIFT.Item(wrowCount, "TK_TIME_J").Value, ":", ""))      '就業終了
            wPGMrow("BK1_ST_J") = CInt(Replace(MrsSIFT.Item(wrowCount, "BK1_ST_J").Value, ":", ""))        '休憩１開始
            wPGMrow("BK1_ED_J") = CInt(Replace(MrsSIFT.Item(wrowCount, "BK1_ED_J").Value, ":", ""))        '休憩１終了
            wPGMrow("BK2_ST_J") = CInt(Replace(MrsSIFT.Item(wrowCount, "BK2_ST_J").Value, ":", ""))        '休憩２開始
            wPGMrow("BK2_ED_J") = CInt(Replace(MrsSIFT.Item(wrowCount, "BK2_ED_J").Value, ":", ""))        '休憩２終了

            '自動セットしない項目
            wPGMrow("K_OVE_HOURS") = CInt(MrsSIFT.Item(wrowCount, "K_OVE_HOURS").Value)                     '公用残業   
            ' These values are taken from the grid as they are, with no time-string conversion:
            ' Decimal for the hour totals and Integer for K_OVE_HOURS, LAT_HOURS and EAR_HOURS.
            wPGMrow("JOB_HOURS") = CDec(MrsSIFT.Item(wrowCount, "JOB_HOURS").Value)                       '実働時間
            wPGMrow("OVE_HOURS") = CDec(MrsSIFT.Item(wrowCount, "OVE_HOURS").Value)                     '残業
            wPGMrow("OVE_HOURS_S") = CDec(MrsSIFT.Item(wrowCount, "OVE_HOURS_S").Value)                   '残業_相殺
            wPGMrow("SOU_HOURS") = CDec(MrsSIFT.Item(wrowCount, "SOU_HOURS").Value)                     '深夜
            wPGMrow("SOU_HOURS_S") = CDec(MrsSIFT.Item(wrowCount, "SOU_HOURS_S").Value)                   '深夜_相殺
            wPGMrow("LAT_HOURS") = CInt(MrsSIFT.Item(wrowCount, "LAT_HOURS").Value)                      '遅刻時間
            wPGMrow("EAR_HOURS") = CInt(MrsSIFT.Item(wrowCount, "EAR_HOURS").Value)                      '早退時間


            ' The new SFLAG_J is the grid value plus one, capped at 10: 0 becomes 1 and 8 becomes
            ' 9, while 9, 10, any larger value and any negative value all become 10.
            Select Case CInt(MrsSIFT.Item(wrowCount, "SFLAG_J").Value)            'SFLAGの更新
                Case 0, 1, 2, 3, 4, 5, 6, 7, 8
                    wPGMrow("SFLAG_J") = CInt(MrsSIFT.Item(wrowCount, "SFLAG_J").Value) + 1 ' ＄変換更新の+1

                Case Else
                    wPGMrow("SFLAG_J") = 10

            End Select

        Next

    End Sub


    ''' <summary>
    ''' Sends each gdtbSIFTTR row to the database according to its TYPE, using the transaction set
    ''' by the caller. It returns False at the first failing row, and the writes already made are
    ''' left for the caller to roll back.
    ''' </summary>
    Private Function FncSIFT_TR_Out_Go() As Boolean
        Dim iRow As Integer
        Dim wrowSIFT As DataRow


        ' Starts as True, so an empty table or rows whose TYPE matches no case below count as
        ' success without any database call.
        FncSIFT_TR_Out_Go = True

        '各変更データを更新
        For iRow = 0 To gdtbSIFTTR.Rows.Count - 1


            wrowSIFT = gdtbSIFTTR.Rows(iRow)

            With gobjSIFTTR
                .mintKaisya = gintIni会社
                ' The date key and person are set on gobjSIFTTR before each row's call, so each
                ' insert, update or erase targets that row's date for glngTanto.
                .mintSdate = wrowSIFT.Item("YYYYMMDD")
                .mlngTANTO = glngTanto
            End With


            ' TYPE 0 means the row is not yet in the database and is inserted; eMerge.更新_修正
            ' updates the existing row; eMerge.削除_除外 erases it and inserts the new values. Any
            ' other TYPE is skipped.
            Select Case CInt(wrowSIFT.Item("TYPE"))
                'データがデータベースにないとき
                Case 0
                    subgdtbSiftTR_To_mudtSift(wrowSIFT)
                    If gobjSIFTTR.FncSiftTR_Insert_H7651DK Then
                    Else
                        FncSIFT_TR_Out_Go = False
                        Exit Function
                    End If
                    'データがデータベースにあるとき
                Case eMerge.更新_修正
                    subgdtbSiftTR_To_mudtSift(wrowSIFT)
                    If gobjSIFTTR.FncSiftTR_UpDate_H7651DK Then
                    Else
                        FncSIFT_TR_Out_Go = False
                        Exit Function
                    End If

                Case eMerge.削除_除外
                    subgdtbSiftTR_To_mudtSift(wrowSIFT)
                    ' The replace is done as erase then insert; if the erase succeeds but the
                    ' insert fails, the function returns False and the erase stays pending in the
                    ' transaction until rollback.
                    If gobjSIFTTR.FncSiftTR_Erase_H7651DK Then
                        If gobjSIFTTR.FncSiftTR_Insert_H7651DK Then
                        Else
                            FncSIFT_TR_Out_Go = False
                            Exit Function
                        End If
                    Else
                        FncSIFT_TR_Out_Go = False
                        Exit Function
                    End If

            End Select

        Next                            '各変更データを更新

    End Function

    ''' <summary>
    ''' Loads one DataRow into the single buffer element gobjSIFTTR.mudtSIFTTR(0), so it must run
    ''' right before each insert, update or erase call, because the next row overwrites the same
    ''' element.
    ''' </summary>
    Private Sub subgdtbSiftTR_To_mudtSift(RowS As DataRow)

        With gobjSIFTTR.mudtSIFTTR(0)

            ' Trim removes leading and trailing spaces from the code before it is stored, so " A1
            ' " is sent as "A1".
            .mstrCD_TEXT = Trim(RowS.Item("CD_TEXT"))           ' コード
            .mstrCD_TEXT_J = Trim(RowS.Item("CD_TEXT_J"))           ' コード
            .mintSK_TIME = RowS.Item("SK_TIME")         '就業開始
            .mintBK1_ST = RowS.Item("BK1_ST")         '休憩１開始
            .mintBK1_ED = RowS.Item("BK1_ED")         '休憩１終了
            .mintBK2_ST = RowS.Item("BK2_ST")         '休憩２開始
            .mintBK2_ED = RowS.Item("BK2_ED")         '休憩２終了
            .mintTK_TIME = RowS.Item("TK_TIME")         '就業終了
            .mintSK_TIME_J = RowS.Item("SK_TIME_J")         '就業開始
            .mintBK1_ST_J = RowS.Item("BK1_ST_J")         '休憩１開始
            .mintBK1_ED_J = RowS.Item("BK1_ED_J")         '休憩１終了
            .mintBK2_ST_J = RowS.Item("BK2_ST_J")         '休憩２開始
            .mintBK2_ED_J = RowS.Item("BK2_ED_J")         '休憩２終了
            .mintTK_TIME_J = RowS.Item("TK_TIME_J")         '就業終了
            ' K_OVE_HOURS, LAT_HOURS and EAR_HOURS are Integer columns passed through CInt into
            ' mdec fields, while the Decimal hour columns go across unconverted with their
            ' fractions intact.
            .mdecK_OVE_HOURS = CInt(RowS.Item("K_OVE_HOURS"))               '公用残業
            .mdecJOB_HOURS = RowS.Item("JOB_HOURS")                 '実働時間
            .mdecOVE_HOURS = RowS.Item("OVE_HOURS")               '残業時間
            .mdecOVE_HOURS_S = RowS.Item("OVE_HOURS_S")             '残業時間_相殺
            .mdecSOU_HOURS = RowS.Item("SOU_HOURS")               '深夜時間
            .mdecSOU_HOURS_S = RowS.Item("SOU_HOURS_S")             '深夜時間_相殺
            .mdecLAT_HOURS = CInt(RowS.Item("LAT_HOURS"))               '遅刻時間
            .mdecEAR_HOURS = CInt(RowS.Item("EAR_HOURS"))               '早退時間
            .mintSFLAG_J = RowS.Item("SFLAG_J")         'SFLAG_J
        End With

    End Sub

End Class
