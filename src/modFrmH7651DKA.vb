'/*-------------------------------------------------------------------------------
'/*　機能説明 :   勤怠登録 H7651DKA の共通変数・列挙・共通関数
'/*
'/*　機能詳細 :   画面 mFrmH7651DKA が読み書きするグローバル変数と、
'/*               データクラス・ダイアログの共有インスタンスを持つ
'/*-------------------------------------------------------------------------------
Public Module modFrmH7651DKA

    '/* プログラム情報 */
    Public gstrPGMID As String = "H7651DKA"
    ''' <summary>
    ''' Set during Load to "Ver " plus the product version, and shown in slot 2 of the screen
    ''' header.
    ''' </summary>
    Public gstrVER As String = ""
    ''' <summary>
    ''' Filled from the startup folder during Load and copied to gobjCommDB.mstrPATH before pfc共通開始
    ''' runs.
    ''' </summary>
    Public gstrAPL_PATH As String = ""
    ''' <summary>
    ''' Both start values come from a single pfcGetSysdate call made during Load.
    ''' </summary>
    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer

    '/* 初期設定 (端末の設定XMLから) */
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer
    Public gstrIni端末名称 As String
    ''' <summary>
    ''' Starts from the settings file, but subTANTO_OK overwrites it with each accepted staff code.
    ''' Frm_Shown keeps reopening the staff lookup while the header holds 0 or less.
    ''' </summary>
    Public glngIni担当者 As Long
    Public gintInt複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    ''' <summary>
    ''' Replaced by the accepted staff member's level in subTANTO_OK.
    ''' </summary>
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    Public gintIni処理店舗 As Integer
    Public gintIniTotalPage As Integer
    Public gintIni週開始曜日 As Integer

    '/* システム情報 */
    Public gint期首 As Integer
    Public gint締日 As Integer

    '/* 作業テーブル */
    Public gdtbSIFTTR As New DataTable
    ''' <summary>
    ''' The columns and the CD_TEXT primary key must exist before the fill routine runs, because
    ''' that routine uses Rows.Find.
    ''' </summary>
    Public gdtbSIFTMF As New DataTable
    Public gdtbTanto As New DataTable

    '/* 処理中の範囲・担当者・月度 */
    Public gintDateS As Integer
    Public gintDateE As Integer
    Public glngTanto As Long
    Public gintYYMM As Integer
    Public gintYYYYMM_Back As Integer
    Public gintSIFTMR_Type As Integer

    '/* 入力制御 */
    Public gblnCellErr As Boolean
    Public gintNextRow As Integer
    Public gstrNextCell As String
    Public gblnCompute_Disp As Boolean
    ''' <summary>
    ''' F1 and mouse presses on panel buttons 1, 9 and 10 set this flag. Any mouse release clears
    ''' it, and so do F9 and F10.
    ''' </summary>
    Public gblnTanto_Cancel As Boolean
    Public gblnTantoCheckOk As Boolean

    '/* ファンクションキーの色 */
    Public gcolBＣＳＶ As Color = Color.PaleGreen
    Public gcolFＣＳＶ As Color = Color.DarkGreen
    Public gcolB即印字 As Color = Color.LightBlue
    Public gcolF即印字 As Color = Color.Blue
    Public gcolBＰＤＦ As Color = Color.MistyRose
    Public gcolFＰＤＦ As Color = Color.DarkRed

    '/* 共有インスタンス (Load で接続を渡す) */
    Public gobjCommDB As New clsCommDB
    Public gobjSYSTM As New clsSYSTM
    Public gobjTENPO As New clsTENPO
    Public gobjTanto As New clsTANTO
    Public gobjSIFTMF As New clsSIFTMF
    Public gobjSIFTTR As New clsSIFTTR
    Public gobjSIFTMR As New clsSIFTMR
    Public gobjSNAME As New clsSNAME
    Public gobj日付管理 As New cls日付管理
    Public gFrmMs_Get As New FrmMs_Get
    ''' <summary>
    ''' After this dialog closes, its mintPassWord is compared with the stored staff password.
    ''' </summary>
    Public gobjPassWord As New FrmPassWord

    '/* ファンクションキー番号 (Shift+Fn は n + 12) */
    Public Enum eFncAccess
        F01_終了 = 1
        F04_挿入 = 4
        F05_検索 = 5
        F6_印刷 = 6
        F07_更新 = 7
        F08_種別 = 8
        F09_キャンセル = 9
        F10_訂正 = 10
        F11_協定 = 11
        F12_パターン = 12
        F13_ブレーク = 13
        F17_計算 = 17
    End Enum

    '/* 勤怠トランの TYPE (0 はデータベースになく、追加する) */
    Public Enum eMerge
        更新_修正 = 1
        削除_除外 = 2
    End Enum

    '/* 行表示の位置 (SubLine_Display_Main の intPos) */
    Public Enum eSheet
        WORK = 999
    End Enum

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   バイトカット
    '/*　機能詳細 :   Shift_JIS で intByte バイト以内に収まる先頭部分を返す。
    '/*               全角文字の途中では切らない ("外勤" を 1 バイトなら "")
    '/*-------------------------------------------------------------------------------
    Public Function gFncバイトカット(ByVal strText As String, ByVal intByte As Integer) As String
        Dim encSJIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim intLen As Integer

        ' If the whole string fits, the loop finishes with intLen one past the length, so the full
        ' text is returned. For "A1" with 1 byte, the loop stops at intLen 2 and returns "A".
        For intLen = 1 To Len(strText)
            If encSJIS.GetByteCount(Left(strText, intLen)) > intByte Then Exit For
        Next
        ' An empty strText skips the loop, so intLen stays 1 and the function returns an empty
        ' string.
        Return Left(strText, intLen - 1)
    End Function

End Module
