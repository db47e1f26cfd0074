' Sets up and drives a staff attendance-entry screen built on a MultiRow grid. The Load event
' opens one database connection, shares it with the helper objects, copies XML start-up settings
' into globals and loads the shift master into the in-memory table gdtbSIFTMF. The Shown event
' fills the header and function-key bar, then keeps asking until a registered staff member is
' chosen, and only then initialises the screen. Key events flip the bar between its normal and
' Shift sets and pass F-key numbers to CntFP, whose cntFkey_Down event comes back to
' CntFP_cntFkey_Down. Staff selection runs through subHome_Key_Down (lookup dialog), subGetTanto
' (existence and password check) and subTANTO_OK (commit); the shared flag mblnChk_Cancel makes
' subGetTanto skip its check while it is True.
Option Explicit On
Imports GrapeCity.Win.MultiRow

Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   Formのロード
    '/*
    '/*　機能詳細 :
    '/*　復帰情報 :
    '/*　備考 　 :
    '/*-------------------------------------------------------------------------------


    Private Sub mFrmH7651DKA_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        ' The version text built here is shown later in header slot 2.
        gstrVER = "Ver " & Me.ProductVersion

        Me.ControlBox = False
        Me.Text = " "
        Me.SizeGripStyle = Windows.Forms.SizeGripStyle.Hide
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D

        ' The start-up path is handed to the shared DB object before pfc共通開始 and pfcDBOpen run.
        gstrAPL_PATH = Application.StartupPath
        gobjCommDB.mstrPATH = gstrAPL_PATH

        ' If either start-up step fails, End stops the whole process at once, after the message
        ' box is closed.
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            MessageBox.Show("プログラム開始できませんでした。強制終了します。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

        If gobjCommDB.pfcDBOpen() = False Then
            MessageBox.Show("データベースに接続できませんでした。強制終了します。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If
        '/* データベース接続 */
        gobjSYSTM.mcnnMate = gobjCommDB.mcnnMate
        gobjTENPO.mcnnMate = gobjCommDB.mcnnMate
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjSIFTMF.mcnnMate = gobjCommDB.mcnnMate
        gobjSIFTTR.mcnnMate = gobjCommDB.mcnnMate
        gobjSIFTMR.mcnnMate = gobjCommDB.mcnnMate
        gobjSNAME.mcnnMate = gobjCommDB.mcnnMate
        ' gFrmMs_Get gets only the connection; unlike the objects below, it is not given
        ' gobjCommDB.
        gFrmMs_Get.mcnnMate = gobjCommDB.mcnnMate

        '/* 別クラスのデータベースオープンは親のみ */
        gobjSYSTM.mobjcommDB = gobjCommDB
        gobjTENPO.mobjcommDB = gobjCommDB
        gobjTanto.mobjcommDB = gobjCommDB
        gobjSIFTMF.mobjcommDB = gobjCommDB
        gobjSIFTTR.mobjcommDB = gobjCommDB
        gobjSIFTMR.mobjcommDB = gobjCommDB
        gobjSNAME.mobjcommDB = gobjCommDB

        '/* システム日付時刻を取得する */
        gobjCommDB.pfcGetSysdate()
        ' Start date and time are taken once, from the values pfcGetSysdate has just filled.
        gintSTART_Date = gobjCommDB.mintSYSDATE
        gintSTART_Time = gobjCommDB.mintSYSDATE_Time

        '/* 初期設定 */
        gintIni会社 = gobjCommDB.Xml初期設定.Xml会社
        gintIni店舗 = gobjCommDB.Xml初期設定.Xml店舗
        gstrIni名称 = gobjCommDB.Xml初期設定.Xml名称
        gintIni端末 = gobjCommDB.Xml初期設定.Xml端末
        gstrIni端末名称 = gobjCommDB.Xml初期設定.Xml端末名称
        glngIni担当者 = gobjCommDB.Xml初期設定.Xml担当者
        gintInt複数起動 = gobjCommDB.Xml初期設定.Xml複数起動
        gstrIniオラクル = gobjCommDB.Xml初期設定.Xmlオラクル
        gstrIniCSV_READ_PATH = gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        gstrIniCSV_READ_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        gintIniCSV_READ_Last = gobjCommDB.Xml初期設定.XmlCSV_READ_Last
        gstrIniCSV_WRITE_PATH = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        gstrIniCSV_WRITE_PATHLast = gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        gintIniCSV_WRITE_Last = gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last
        gstrIniEXCEL_PATH = gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        gstrIniPDF_PATH = gobjCommDB.Xml初期設定.XmlPDF_PATH
        gstrIniLOG_PATH = gobjCommDB.Xml初期設定.XmlLOG_PATH
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG

        gintIni端末Level = gobjCommDB.Xml初期設定.Xml端末Level
        gintIni担当Level = gobjCommDB.Xml初期設定.Xml担当Level
        gintIniメンテMode = gobjCommDB.Xml初期設定.XmlメンテMode
        gblnIni実行chk = gobjCommDB.Xml初期設定.Xml実行チェック
        gintIniSuperPassWord = gobjCommDB.Xml初期設定.XmlSuperPassWord
        gintIniPrintNo = gobjCommDB.Xml初期設定.XmlPrintNo
        gintIni検索 = gobjCommDB.Xml初期設定.Xml検索
        gintIni処理店舗 = gobjCommDB.Xml初期設定.Xml処理店舗
        gintIniTotalPage = gobjCommDB.Xml初期設定.XmlTotalPage
        gintIni週開始曜日 = gobjCommDB.Xml初期設定.Xml週開始曜日

        ' The system array is cleared and the company key set in element 0 before fncシステム_get
        ' runs; the 期首 and 締日 values below are then read from element 0.
        gobjSYSTM.subシステム_Clear_All()
        gobjSYSTM.mudtSYSTM(0).mintKAISYA = gintIni会社
        gobjSYSTM.fncシステム_get()

        '/* システム情報 */
        gint期首 = gobjSYSTM.mudtSYSTM(0).mintHAJIME
        gint締日 = gobjSYSTM.mudtSYSTM(0).mintSIME

        With MrsSIFT
            ' Enter moves to the next cell in the MrsSIFT grid instead of keeping its default
            ' behaviour.
            .ShortcutKeyManager.Register(SelectionActions.MoveToNextCell, Keys.Enter)
        End With

        Call subSiftTRDataTable_Set()
        Call subSiftMFDataTable_Set()

        ' The table set-up calls run first. The copy that follows looks rows up with Rows.Find,
        ' which needs gdtbSIFTMF to have a primary key.
        Call subSiftMF_To_gdtbSiftMF()

    End Sub

#Region "Fromが表示された後の処理 Frm_Shown"
    Private Sub Frm_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown

        ' Both bars are initialised before any slot is assigned, so the values set below are not
        ' wiped.
        Call Me.CntHP.mcntHP_Init()
        Call Me.CntFP.mcntFP_Init()

        With Me.CntHP
            .mcntHP_NAME(0) = "勤怠登録Ａ"
            .mcntHP_NAME(1) = gstrPGMID
            .mcntHP_NAME(2) = gstrVER
            .mcntHP_NAME(3) = "店舗番号:"
            ' "####0" prints the number without padding, so store 7 shows as "7". subTANTO_OK
            ' later writes staff codes padded, as "00007".
            .mcntHP_NAME(4) = Format(gintIni店舗, "####0")
            .mcntHP_NAME(5) = "端末番号:"
            .mcntHP_NAME(6) = Format(gintIni端末, "####0")
            .mcntHP_NAME(7) = "担当者:"
            .mcntHP_NAME(8) = Format(glngIni担当者, "####0")
        End With

        With Me.CntFP
            .mcntFPintF_FUNC(0) = True
            .mcntFPintF_FUNC(1) = True
            ' Each key slot has an enable flag, a label, a caption and two colours; F3 through F12
            ' start disabled here.
            .mcntFPstrL_NAME(1) = "F1"
            .mcntFPstrB_NAME(1) = "終了"
            .mcntFPcolBColor(1) = Color.LightCoral
            .mcntFPcolFColor(1) = Color.Black

            '/*---------------------------------------
            '/*　Ｆ３
            '/*---------------------------------------
            .mcntFPintF_FUNC(3) = False
            .mcntFPstrL_NAME(3) = "F3"
            .mcntFPstrB_NAME(3) = "中止"
            .mcntFPcolBColor(3) = Color.LightPink
            .mcntFPcolFColor(3) = Color.Red
            '/*---------------------------------------
            '/*　Ｆ５
            '/*---------------------------------------
            .mcntFPintF_FUNC(5) = False
            .mcntFPstrL_NAME(5) = "F5"
            .mcntFPstrB_NAME(5) = "削除"
            .mcntFPcolBColor(5) = gcolBＣＳＶ
            .mcntFPcolFColor(5) = gcolFＣＳＶ
            .mcntFPintF_FUNC(6) = False
            .mcntFPstrL_NAME(6) = "F6"
            .mcntFPstrB_NAME(6) = "即印字"
            .mcntFPcolBColor(6) = gcolB即印字
            .mcntFPcolFColor(6) = gcolF即印字
            '/*---------------------------------------
            '/*　Ｆ７
            '/*---------------------------------------
            .mcntFPintF_FUNC(7) = False
            .mcntFPstrL_NAME(7) = "F7"
            .mcntFPstrB_NAME(7) = "ＰＤＦ"
            .mcntFPcolBColor(7) = gcolBＰＤＦ
            .mcntFPcolFColor(7) = gcolFＰＤＦ

            '/*---------------------------------------
            '/*　Ｆ８
            '/*---------------------------------------
            .mcntFPintF_FUNC(8) = False
            .mcntFPstrL_NAME(8) = "F8"
            .mcntFPstrB_NAME(8) = "ＣＳＶ"
            .mcntFPcolBColor(8) = gcolBＣＳＶ
            .mcntFPcolFColor(8) = gcolFＣＳＶ
            '/*---------------------------------------
            '/*　Ｆ９
            '/*---------------------------------------
            .mcntFPintF_FUNC(9) = False
            .mcntFPstrL_NAME(9) = "F9"
            .mcntFPstrB_NAME(9) = "前担当者"
            .mcntFPcolBColor(9) = Color.LightBlue
            .mcntFPcolFColor(9) = Color.Blue
            '/*---------------------------------------
            '/*　Ｆ10
            '/*---------------------------------------
            .mcntFPintF_FUNC(10) = False
            .mcntFPstrL_NAME(10) = "F10"
            .mcntFPstrB_NAME(10) = "後担当者"
            .mcntFPcolBColor(10) = gcolB即印字
            .mcntFPcolFColor(10) = gcolF即印字

            '/*---------------------------------------
            '/*　Ｆ12
            '/*---------------------------------------
            .mcntFPintF_FUNC(12) = False
            .mcntFPstrL_NAME(12) = "F12"
            .mcntFPstrB_NAME(12) = "登録"
            .mcntFPcolBColor(12) = Color.WhiteSmoke
            .mcntFPcolFColor(12) = Color.DarkGreen

            '/*---------------------------------------
            '/*　Ｆ13
            '/*---------------------------------------
            .mcntFPintF_FUNC(13) = True
            ' Slots 13 and 17 carry the labels F1 and F5 again. CntFP_cntFkey_Down treats 13 as
            ' the staff lookup and 17 as the settings dialog.
            .mcntFPstrL_NAME(13) = "F1 "
            .mcntFPstrB_NAME(13) = "担当者"
            .mcntFPcolBColor(13) = Color.LightGray
            .mcntFPcolFColor(13) = Color.Black
            '/*---------------------------------------
            '/*　Ｆ17
            '/*---------------------------------------
            .mcntFPintF_FUNC(17) = True
            .mcntFPstrL_NAME(17) = "F5 "
            .mcntFPstrB_NAME(17) = "設定"
            .mcntFPcolBColor(17) = Color.LightGray
            .mcntFPcolFColor(17) = Color.Black

        End With
        ' Set 1 is the unshifted layout. Frm_KeyDown switches to set 2 while Shift is held, and
        ' Frm_KeyUp switches back.
        Call Me.CntFP.cntsubFP_Disp(1)


        '/* ユーザーマスタの読み込み */
        mintMode = 7            '/* 変更モード */
        ' The flag must be False, or subGetTanto skips the staff check entirely.
        mblnChk_Cancel = False


        '/* パラメータ無之 */
        Call subGetTanto(False)

        ' Slot 8 is rewritten as plain digits from glngIni担当者, e.g. 42 becomes "42". The loop
        ' below converts it with CLng, so padded or plain forms test the same.
        CntHP.mcntHP_NAME(8) = CStr(glngIni担当者)

        ' This loop ends only once the header holds a registered staff code. Each pass with an
        ' unregistered code reopens the staff lookup, so the screen cannot continue with a code of
        ' 0 or less, or with one that subGetTanto marked 担当者未登録.
        Do While CLng(CntHP.mcntHP_NAME(8)) <= 0 OrElse CntHP.mcntHP_NAME(9) = "担当者未登録"
            Call subGetTanto(False)
        Loop

        ' The header is redrawn once the loop has settled on a registered staff code.
        Call Me.CntHP.mcntHP_Disp()


        ' The default month is the one before today, so a January run shows December of the
        ' previous year.
        txtYYYYMM.Text = Format(Now().AddMonths(-1), "yyyy/MM")

        '/* 営業日カレンダーで使用する配列の設定 */
        Call subgdtbTanto_Get()

        ' Initialisation runs last, after the staff member and month are fixed.
        Call sub初期化()


    End Sub
#End Region


#Region "KeyDown時の処理 Frm_KeyDown"
    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   KeyDown時の処理
    '/*
    '/*　機能詳細 :   ファンクションキーの呼び出し等を行う 
    '/*
    '/*　復帰情報 :
    '/*                
    '/*　備考 　 :
    '/*-------------------------------------------------------------------------------
    Private Sub Frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Any exception in this handler is swallowed, so a failing key press does nothing.
        Try

            '/*------------------------------------------*/
            '/* 押されたキーがＳＨＩＦＴならＦキー作成  */
            '/*------------------------------------------*/
            If e.KeyCode = Keys.ShiftKey Then
                ' Holding Shift swaps the bar to set 2 until Frm_KeyUp restores set 1.
                Call Me.CntFP.cntsubFP_Disp(2)
                Exit Sub
            End If


            '/*------------------------------------------*/
            '/* 押されたキーがＦキーならキージャンプ    */
            '/*------------------------------------------*/
            If (e.KeyCode >= Keys.F1) And _
               (e.KeyCode <= Keys.F24) Then

                ' Keys.F1 is 112, so subtracting 111 gives 1 for F1 through 24 for F24, the
                ' numbering used by CntFP.
                Call Me.CntFP.cntFkey_Down_Chk(e.KeyCode - 111)

                Exit Sub
            End If


        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "KeyUp時の処理 Frm_KeyUp"
    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   KeyUp時の処理
    '/*
    '/*　機能詳細 :   ファンクションキーの呼び出し等を行う 
    '/*
    '/*　復帰情報 :
    '/*                
    '/*　備考 　 :
    '/*-------------------------------------------------------------------------------

    Private Sub Frm_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Try

            '/*------------------------------------------*/
            '/* 押されたキーがＳＨＩＦＴならＦキー作成  */
            '/*------------------------------------------*/
            If e.KeyCode = Keys.ShiftKey Then
                ' Releasing Shift restores the unshifted set that Frm_KeyDown replaced.
                Call Me.CntFP.cntsubFP_Disp(1)
                Exit Sub
            End If

        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "ファンクションキーの処理"
    Private Sub CntFP_cntFkey_Down(e As Integer) Handles CntFP.cntFkey_Down

        Try

            ' e is the slot number raised by CntFP. Numbers with no Case do nothing.
            Select Case e
                Case 1
                    ' The cancel flag is set before Close, so whatever reads gblnTanto_Cancel sees
                    ' the exit as a cancel.
                    gblnTanto_Cancel = True
                    Me.Close()
                Case 3
                    sub初期化()
                Case 9
                    ' -1 steps to the previous staff member; Case 10 uses +1 for the next.
                    ' subTantoUpDown then applies the code now in txt担当者.
                    Call subTantoUpDown_Get(-1)
                    Call subTantoUpDown(txt担当者.Text)
                    txt担当者.Focus()
                    txt担当者.SelectAll()

                    gblnTanto_Cancel = False

                    '/* 次の項目へ */
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                Case 10
                    Call subTantoUpDown_Get(1)
                    Call subTantoUpDown(txt担当者.Text)
                    txt担当者.Focus()
                    txt担当者.SelectAll()

                    gblnTanto_Cancel = False

                    '/* 次の項目へ */
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                Case 5
                    ' The screen is reset only when the deletion reports success; on False it is
                    ' left as it was.
                    If FncSIFT_DEL() = False Then Exit Sub
                    sub初期化()
                Case 12
                    ' Focus passes through txtSEIKIN_CNT and ends on txtGAY_YOTEI before output.
                    ' The screen is reset only when FncSIFT_OUT returns True.
                    txtSEIKIN_CNT.Focus()
                    txtSEIKIN_CNT.SelectAll()
                    txtGAY_YOTEI.Focus()
                    txtGAY_YOTEI.SelectAll()
                    If FncSIFT_OUT() = False Then Exit Sub

                    sub初期化()
                Case 13
                    ' The flag is set before the lookup opens; subHome_Key_Down clears it again
                    ' after its dialog closes.
                    mblnChk_Cancel = True
                    '０は必要ない
                    Call subHome_Key_Down(0)
                Case 17
                    Dim frm設定 As New FrmH7651DKA_設定
                    ' The settings dialog is modal and disposed right after. The bar is then
                    ' redrawn with the unshifted set.
                    frm設定.ShowDialog()
                    frm設定.Dispose()
                    Call Me.CntFP.cntsubFP_Disp(1)
            End Select
            Exit Sub

        Catch ex As Exception
            ' Unlike the key handlers, errors raised by a function action are shown to the user.
            MessageBox.Show(ex.Message, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub
#End Region

#Region "Key_Down時の処理"
    '/*-------------------------------------------------------------------------------
    '/*　機能説明 :   Key_Down時の処理
    '/*
    '/*　機能詳細 :   ファンクションキーの呼び出し等を行う
    '/*
    '/*　復帰情報 :
    '/*
    '/*　備考 　 :
    '/*-------------------------------------------------------------------------------
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        Try

            Dim intIn_マスター As Integer
            ' This value is passed to the lookup form as mintInMaster without change.
            intIn_マスター = 14

            With gFrmMs_Get

                ' gFrmMs_Get is the same object on every call, since it received its connection at
                ' load, so filters from an earlier call are cleared first.
                .mblnInCond1_Flag = False
                .mstrInCond1_Name = ""
                .mlngInCond1_From = 0
                .mlngInCond1_To = 0
                .mblnInCond2_Flag = False
                .mstrInCond2_Name = ""
                .mlngInCond2_From = 0
                .mlngInCond2_To = 0

                .mintInMaster = intIn_マスター
                .mintInKaisya = gintIni会社

                '/*------------------------------------------*/
                '/*  変更なし                                */
                '/*------------------------------------------*/
                mblnChk_Cancel = True

                If .mblnInCond1_Flag = True Then
                    .Height = 500

                    If .mblnInCond2_Flag = True Then
                        .Height = 525
                    End If
                End If

                '/*------------------------------------------*/
                '/* サブフォーム呼び出し                     */
                '/*------------------------------------------*/
                mblnChk_Cancel = True
                ' The flag stays True while the dialog is open and becomes False after it closes,
                ' so the subGetTanto(True) call below does run its check.
                Call .ShowDialog()
                mblnChk_Cancel = False


                '/*------------------------------------------*/
                '/* 戻り処理                                 */
                '/*------------------------------------------*/
                If .mblnOutFlag = True Then
                    ' Format with no pattern writes the chosen code as plain digits.
                    ' subGetTanto(True) then checks it with a password prompt.
                    CntHP.mcntHP_NAME(8) = Format(.mlngOutCD)
                    Call subGetTanto(True)
                    Me.CntFP.cntsubFP_Disp(1)

                End If

            End With

        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Get担当者"
    '/*-------------------------------------------------------------------------------
    '/*  機能説明 :   担当者チェック
    '/*
    '/*  機能詳細 :   
    '/*
    '/*　復帰情報 :
    '/*
    '/*　備考 　 :
    '/*-------------------------------------------------------------------------------
    Private Sub subGetTanto(ByVal blnCheck As Boolean)

        ' Errors are swallowed. An exception also skips the final reset of mblnChk_Cancel.
        Try

            '/* パラメータ用 */
            Dim lngBUMON_Tanto As Long

            lngBUMON_Tanto = 0
            ' When the flag is True, the lookup and check are skipped, and only the header redraw
            ' and the flag reset below run.
            If mblnChk_Cancel = False Then

                '/* 担当者を取得する */
                lngBUMON_Tanto = CntHP.mcntHP_NAME(8)

                '/* 担当者の取得 */
                gobjTanto.mintKAISYA = gintIni会社
                gobjTanto.mlngCD = lngBUMON_Tanto

                ' subTANTO_OK reads the name and level from gobjTanto, so it may only run after
                ' this check succeeds.
                If gobjTanto.fncTANTO_Check = True Then

                    '/* 担当者入力 */
                    If blnCheck Then
                        ' A stored password of 0 means the staff member is accepted without a
                        ' prompt.
                        If gobjTanto.mintPassWord = 0 Then
                            Call subTANTO_OK(lngBUMON_Tanto)
                        Else
                            '/* 入力するパスワヲード */
                            gobjPassWord.ShowDialog()

                            '/* パスワード比較 */
                            If gobjTanto.mintPassWord = gobjPassWord.mintPassWord Then
                                Call subTANTO_OK(lngBUMON_Tanto)
                            Else
                                MessageBox.Show("パスワードが違います。担当者入力できません", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                ' The refused code leaves the header, which shows the accepted staff
                                ' member again.
                                CntHP.mcntHP_NAME(8) = glngIni担当者.ToString("00000")
                                ' A wrong password reopens the lookup, which can call this method
                                ' again. The cycle ends when the user leaves the dialog without
                                ' choosing.
                                Call subHome_Key_Down(0)
                            End If
                        End If
                    Else
                        '// もしくはパラメータ時
                        Call subTANTO_OK(lngBUMON_Tanto)
                    End If
                Else
                    '/* 該当データなし */
                    CntHP.mcntHP_NAME(9) = "担当者未登録"
                    ' The marker in slot 9 is what Frm_Shown's loop tests. subTANTO_OK overwrites
                    ' it with the name once a valid code is accepted.
                    Call subHome_Key_Down(0)

                End If
            End If

            Call Me.CntHP.mcntHP_Disp()
            ' Clearing the flag here lets the next call perform a real check again.
            mblnChk_Cancel = False

        Catch ex As Exception

        End Try

    End Sub
#End Region


#Region "担当者ＯＫ処理"
    '/*-------------------------------------------------------------------------------
    '/*  機能説明 :   
    '/*
    '/*  機能詳細 :
    '/*
    '/*  復帰情報 :
    '/*
    '/*  備考 　 :
    '/*-------------------------------------------------------------------------------
    Private Sub subTANTO_OK(ByVal lngTanto As Long)

        Try

            '/* WINDOWES控える */
            CntHP.mcntHP_NAME(8) = lngTanto.ToString("00000")
            CntHP.mcntHP_NAME(9) = gobjTanto.mstrTANTO_Name
            ' The accepted code becomes the current staff member. The wrong-password path in
            ' subGetTanto falls back to this value.
            glngIni担当者 = lngTanto
            gintIni担当Level = gobjTanto.mintLevel

        Catch ex As Exception

        End Try

    End Sub
#End Region


#Region "勤怠ＭＦ SIFTMF"
    '/*-------------------------------------------------------------------------------
    '/*  機能説明 :   
    '/*
    '/*  機能詳細 :
    '/*
    '/*  復帰情報 :
    '/*
    '/*  備考 　 :
    '/*-------------------------------------------------------------------------------
    Private Sub subSiftMF_To_gdtbSiftMF()


        '/* 他の項目初期化 */
        Dim dtbtable As New DataTable

        With gobjSIFTMF
            ' The company is set before the query, which reads the master for that company.
            .mintKaisya = gintIni会社
            '/*他の項目初期化 */
            If .fncSQL_DataTable_Index_Get(dtbtable) = True Then
                Call subSiftMF_To_gdtbSiftMF_Go(dtbtable)
            End If

        End With
    End Sub

    Private Sub subSiftMF_To_gdtbSiftMF_Go(ByVal dtbtable As DataTable)

        Dim lngROW定位置 As Integer
        Dim drowDB_DATA As DataRow
        Dim drowMEMORY As DataRow
        Dim IdxCode(0) As Object
        Dim strCD_TEXT As String


        '/*枠内での処理 */
        gdtbSIFTMF.Clear()
        For lngROW定位置 = 0 To dtbtable.Rows.Count - 1

            drowDB_DATA = dtbtable.Rows(lngROW定位置)
            strCD_TEXT = gFncバイトカット(drowDB_DATA("CD_TEXT"), 1)
            ' Rows whose trimmed code is blank are skipped and never reach the table.
            If Trim(strCD_TEXT) = "" Then
                GoTo NEXT_lngROW定位置
            End If
            IdxCode(0) = strCD_TEXT
            ' Codes are matched on the table key. When a code repeats, the first row is kept and
            ' later rows are ignored.
            drowMEMORY = gdtbSIFTMF.Rows.Find(IdxCode)

            If drowMEMORY Is Nothing Then
                '/* Format処理を入れる */
                drowMEMORY = gdtbSIFTMF.NewRow
                drowMEMORY("CD_TEXT") = strCD_TEXT
                ' Time columns are stored as Integer through CInt, as read from the query result.
                drowMEMORY("SK_TIME") = CInt(drowDB_DATA("SK_TIME"))
                drowMEMORY("TK_TIME") = CInt(drowDB_DATA("TK_TIME"))
                drowMEMORY("BK1_ST") = CInt(drowDB_DATA("BK1_ST"))
                drowMEMORY("BK1_ED") = CInt(drowDB_DATA("BK1_ED"))
                drowMEMORY("BK2_ST") = CInt(drowDB_DATA("BK2_ST"))
                drowMEMORY("BK2_ED") = CInt(drowDB_DATA("BK2_ED"))
                drowMEMORY("STD_TIME") = CInt(drowDB_DATA("STD_TIME"))
                gdtbSIFTMF.Rows.Add(drowMEMORY)
                '/* Ins処理を入れる */
                GoTo NEXT_lngROW定位置

            End If

NEXT_lngROW定位置:

        Next lngROW定位置

    End Sub
#End Region



    Private Sub CntFP_cntFkey_Mouse(e As Boolean, intButtonPos As Integer) Handles CntFP.cntFkey_Mouse

        ' e is True on one mouse state and False on the other. The False case always clears the
        ' cancel flag.
        If e = True Then
            Select Case intButtonPos
                Case 1
                    ' Buttons 1, 9 and 10 mark the pending action as a cancel. Buttons 2 to 8
                    ' leave the flag unchanged, and so does any position without a Case.
                    gblnTanto_Cancel = True
                Case 2, 3, 4, 5, 6, 7, 8
                Case 9
                    gblnTanto_Cancel = True
                Case 10
                    gblnTanto_Cancel = True
            End Select
        Else
            gblnTanto_Cancel = False
        End If

    End Sub


End Class
