' Turns one shift-grid row of MrsSIFT into per-day figures on a DataRow RowTR, and moves a monthly
' summary record between gobjSIFTMR and the form's text boxes. Sub区分 rewrites the grid's CD_TEXT_J
' cell, which Sub残業早退分 and Sub結果休 read, so their results depend on whether it has already run.
' Sub区分 also resets 内勤時間, which sub内勤時間 sets, and sub内勤時間 needs 勤務分, 早出分, 休憩分 and the break
' columns already on RowTR. subSIFT_MR_GET sets gintSIFTMR_Type, which FncSIFT_MR_Out_Go uses to
' pick how to write. subgdtbTanto_Get builds the month's staff list and reuses the same gobjSIFTMR
' object while doing so.
Option Strict Off
Option Explicit On

Imports NnsTextBox
Imports GrapeCity.Win.MultiRow
Imports Oracle.DataAccess.Client
Imports Microsoft.VisualBasic.Strings
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Collections.Generic
Imports System.Windows.Forms

Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares the actual end time TK_TIME_J with the master end time TK_TIME. A later actual time
    ''' gives overtime minutes and an earlier one gives early-leave minutes. Both are zeroed first,
    ''' so every early exit leaves 0 and 0.
    ''' </summary>
    Private Sub Sub残業早退分(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)
        Dim dtmTANTO As Date
        Dim dtmMF As Date
        Dim RowMF As System.Data.DataRow
        Dim KeyMF(0) As Object
        Dim strTEXT As String

        dtmTANTO = MrsSIFT(intRow, "TK_TIME_J").Value
        strTEXT = Trim(MrsSIFT(intRow, "CD_TEXT_J").Value)
        RowTR("残業分") = 0
        RowTR("早退分") = 0
        ' The key for gdtbSIFTMF is the text passed through gFncバイトカット with 1. A blank result, or
        ' no master row for that key, gives zeros.
        strTEXT = gFncバイトカット(strTEXT, 1)
        If strTEXT = "" Then
            RowTR("残業分") = 0
            RowTR("早退分") = 0
            Exit Sub
        End If
        KeyMF(0) = strTEXT

        ' Rows.Find needs gdtbSIFTMF to have a one-column primary key, or it throws.
        RowMF = gdtbSIFTMF.Rows.Find(KeyMF)
        If (RowMF Is Nothing = True) Then
            RowTR("残業分") = 0
            RowTR("早退分") = 0
            Exit Sub
        End If
        ' A master value such as 1730 is formatted as "17:30", and with Option Strict Off that
        ' string is converted to a Date holding that time of day.
        dtmMF = Format(RowMF("TK_TIME"), "00:00")
        If dtmTANTO = dtmMF Then
            RowTR("残業分") = 0
            RowTR("早退分") = 0
            Exit Sub
        End If
        ' Example: actual 17:00 against master 17:30 gives 早退分 30. When 休憩分 is 0, 60 is
        ' subtracted, so 90 minutes early becomes 30 and 30 minutes early becomes -30.
        If dtmTANTO < dtmMF Then
            RowTR("残業分") = 0
            RowTR("早退分") = DateDiff("n", dtmTANTO, dtmMF)
            If CInt(RowTR("休憩分")) = 0 Then
                RowTR("早退分") = Int(CInt(RowTR("早退分")) - 60)
            End If
            Exit Sub
        End If
        ' Example: actual 19:15 against master 17:30 gives 残業分 105 and 早退分 0.
        RowTR("残業分") = DateDiff("n", dtmMF, dtmTANTO)
        RowTR("早退分") = 0
    End Sub

    ''' <summary>
    ''' SFLAG_J is zero-based, so adding 1 maps it onto cases 1 to 10. All eight counters are zeroed
    ''' first, so kinds 9 and 10 and any value outside 1 to 10 leave them all at 0.
    ''' </summary>
    Private Sub Sub区分(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)
        Dim intSFLAG As Integer

        intSFLAG = CInt(MrsSIFT(intRow, "SFLAG_J").Value) + 1
        RowTR("内勤日数") = 0
        RowTR("内勤時間") = 0
        RowTR("欠勤日数A") = 0
        RowTR("結果休B") = 0
        RowTR("出Ⅰ回数") = 0
        RowTR("出Ⅱ回数") = 0
        RowTR("有休回数") = 0
        RowTR("特休回数") = 0
        Select Case intSFLAG
            Case 1 '内
                RowTR("内勤日数") = 1
            Case 2 '結
                RowTR("結果休B") = 1
            Case 3 '外
                RowTR("内勤日数") = 1
                RowTR("内勤時間") = 6
            Case 4 '欠
                RowTR("欠勤日数A") = 1
            Case 5 '出Ⅰ
                RowTR("内勤日数") = 1
                RowTR("内勤時間") = 8
                RowTR("出Ⅰ回数") = 1
            Case 6 '出Ⅱ
                RowTR("内勤日数") = 1
                RowTR("内勤時間") = 8
                RowTR("出Ⅱ回数") = 1
            Case 7 '有
                RowTR("有休回数") = 1
            Case 8 '特
                RowTR("特休回数") = 1
            Case 9 '他
        End Select
        ' Rewrites the grid's CD_TEXT_J label for each kind. Kind 1 and values outside 1 to 10
        ' keep the typed text. Kinds 2 and 10 blank it, which makes the shift-master lookup in
        ' Sub残業早退分 return zeros.
        Select Case intSFLAG
            Case 1 '内
            Case 2 '結
                MrsSIFT(intRow, "CD_TEXT_J").Value = ""
            Case 3 '外
                MrsSIFT(intRow, "CD_TEXT_J").Value = "外勤"
            Case 4 '欠
                MrsSIFT(intRow, "CD_TEXT_J").Value = "欠勤"
            Case 5 '出Ⅰ
                MrsSIFT(intRow, "CD_TEXT_J").Value = "出Ⅰ"
            Case 6 '出Ⅱ
                MrsSIFT(intRow, "CD_TEXT_J").Value = "出Ⅱ"
            Case 7 '有
                MrsSIFT(intRow, "CD_TEXT_J").Value = "有休"
            Case 8 '特
                MrsSIFT(intRow, "CD_TEXT_J").Value = "休業"
            Case 9 '他
                MrsSIFT(intRow, "CD_TEXT_J").Value = "他"
            Case 10
                MrsSIFT(intRow, "CD_TEXT_J").Value = ""
        End Select
    End Sub

    ''' <summary>
    ''' 結果休A is 1 only when the text is blank and SK_TIME_J is 0 after its colons are removed, for
    ''' example "00:00" becomes "0000", which is 0. And does not short-circuit, so SK_TIME_J must
    ''' convert with CInt even when the text is not blank.
    ''' </summary>
    Private Sub Sub結果休(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)
        Dim strCDNM As String

        RowTR("結果休A") = 0
        strCDNM = Trim(MrsSIFT(intRow, "CD_TEXT_J").Value)
        If strCDNM = "" And CInt(Replace(MrsSIFT(intRow, "SK_TIME_J").Value, ":", "")) = 0 Then
            RowTR("結果休A") = 1
        End If
    End Sub

    ''' <summary>
    ''' Only kind 1 (SFLAG_J 0) can set 欠勤日数B. It needs the start time, both break start and end
    ''' times and the end time all to be zero after colons are removed. Every other kind stays at 0.
    ''' </summary>
    Private Sub Sub欠勤日数(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)
        Dim intSFLAG As Integer

        RowTR("欠勤日数B") = 0
        intSFLAG = CInt(MrsSIFT(intRow, "SFLAG_J").Value) + 1
        Select Case intSFLAG
            Case 1 '内
                If (CInt(Replace(MrsSIFT(intRow, "SK_TIME_J").Value, ":", "")) = 0 And _
                        CInt(Replace(MrsSIFT(intRow, "BK1_ST_J").Value, ":", "")) = 0 And _
                        CInt(Replace(MrsSIFT(intRow, "BK1_ED_J").Value, ":", "")) = 0 And _
                        CInt(Replace(MrsSIFT(intRow, "BK2_ST_J").Value, ":", "")) = 0 And _
                        CInt(Replace(MrsSIFT(intRow, "BK2_ED_J").Value, ":", "")) = 0 And _
                        CInt(Replace(MrsSIFT(intRow, "TK_TIME_J").Value, ":", "")) = 0) _
                        Then
                    RowTR("欠勤日数B") = 1
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Copies the entered hours straight from the grid. CDec throws if the cell is not numeric.
    ''' </summary>
    Private Sub Sub超過入力(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)
        RowTR("超過入力") = CDec(MrsSIFT(intRow, "OVE_HOURS_S").Value)
    End Sub

    Private Sub Sub相殺入力(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)
        RowTR("相殺入力") = CDec(MrsSIFT(intRow, "SOU_HOURS_S").Value)
    End Sub

    ''' <summary>
    ''' Only kind 1 is computed here, and other kinds keep the value set by Sub区分. If Sub区分 runs
    ''' after this, it resets the value to 0. Before month 201802, work and early minutes are each
    ''' truncated to whole hours. From 201802 on, they are each truncated to half hours. Example:
    ''' 勤務分 500, 早出分 45, 休憩分 0 gives 8 + 0 = 8 before that month and 8 + 0.5 = 8.5 after it.
    ''' </summary>
    Private Sub sub内勤時間(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)
        Dim intSFLAG As Integer

        intSFLAG = CInt(MrsSIFT(intRow, "SFLAG_J").Value) + 1
        Select Case intSFLAG
            Case 1 '内
                If CInt(RowTR("休憩分")) = 0 Then
                    '2018/02/01 オーバーフローエラーが発生するため変換
                    If (CInt(Replace(txtYYYYMM.Text, "/", "", , , CompareMethod.Binary)) < 201802) Then
                        RowTR("内勤時間") = Int(CInt(RowTR("勤務分")) / 60) + Int(CInt(RowTR("早出分")) / 60)
                    Else
                        RowTR("内勤時間") = Int(CInt(RowTR("勤務分")) / 30) / 2 + Int(CInt(RowTR("早出分")) / 30) / 2
                    End If
                Else
                    '2018/02/01 オーバーフローエラーが発生するため変換
                    If (CInt(Replace(txtYYYYMM.Text, "/", "", , , CompareMethod.Binary)) < 201802) Then
                        ' With a break, the standard break minutes and the offset hours times 60
                        ' are taken off first. Example: 540 - 60 - 0.5*60 = 450 minutes, which is
                        ' 7 hours here and 7.5 in the half-hour branch.
                        RowTR("内勤時間") = Int((CInt(RowTR("勤務分")) - CInt(RowTR("休憩標準")) - CDec(RowTR("休憩超過相殺")) * 60) / 60) + Int(CInt(RowTR("早出分")) / 60)
                    Else
                        RowTR("内勤時間") = Int((CInt(RowTR("勤務分")) - CInt(RowTR("休憩標準")) - CDec(RowTR("休憩超過相殺")) * 60) / 30) / 2 + Int(CInt(RowTR("早出分")) / 30) / 2
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Reads the summary record for the company, month gintYYMM and staff glngTanto. If the read
    ''' fails, gintSIFTMR_Type keeps its old value and the boxes show whatever mudtSIFTMR(0) holds.
    ''' </summary>
    Private Sub subSIFT_MR_GET()

        With gobjSIFTMR
            .subシフトMR_Clear_All()
            .mintKaisya = gintIni会社
            .mintSYYMM = gintYYMM
            .mlngTANTO = glngTanto
            If .FncSIFTMR_Read_Syori = True Then
                ' Maps mintDeldate to the write path used later: 0 gives type 1 (update), 99999999
                ' gives type 0 (insert), and any other value gives type 2 (erase then insert). For
                ' type 2 the object is cleared, so the boxes show cleared values.
                Select Case .mudtSIFTMR(0).mintDeldate
                    Case 0
                        gintSIFTMR_Type = 1
                    Case 99999999
                        gintSIFTMR_Type = 0
                    Case Else
                        gintSIFTMR_Type = 2
                        .subシフトMR_Clear_All()
                End Select
            End If
            txtNAI_DAY.Text = Format(.mudtSIFTMR(0).mintNAI_DAY, "0")
            txtNAI_HOURS.Text = Format(.mudtSIFTMR(0).mdecNAI_HOURS, "0.0")
            txtNAI_HOURS_S.Text = Format(.mudtSIFTMR(0).mdecNAI_HOURS_S, "0.00")
            txtGAY_YOTEI.Text = Format(.mudtSIFTMR(0).mdecGAY_YOTEI, "0.0")
            txtGAI_KEKKA.Text = Format(.mudtSIFTMR(0).mdecGAI_KEKKA, "0.0")
            txtNAI_YOTEI.Text = Format(.mudtSIFTMR(0).mdecNAI_YOTEI, "0.0")
            txtNAI_KEKKA.Text = Format(.mudtSIFTMR(0).mdecNAI_KEKKA, "0.0")
            txtKYU_YOTEI.Text = Format(.mudtSIFTMR(0).mintKYU_YOTEI, "0")
            txtKYU_KEKKA.Text = Format(.mudtSIFTMR(0).mintKYU_KEKKA, "0")
            txtABS_DAY.Text = Format(.mudtSIFTMR(0).mintABS_DAY, "0")
            txtABS_TIME.Text = Format(.mudtSIFTMR(0).mdecABS_TIME, "0.0")
            txtLAT_CNT.Text = Format(.mudtSIFTMR(0).mintLAT_CNT, "0")
            txtLAT_TIME.Text = Format(.mudtSIFTMR(0).mdecLAT_TIME, "0.00")
            txtK_OVE_CNT.Text = Format(.mudtSIFTMR(0).mintK_OVE_CNT, "0")
            txtK_OVE_TIME.Text = Format(.mudtSIFTMR(0).mintK_OVE_TIME, "0")
            'F11
            txtABS_TIME_S.Text = Format(.mudtSIFTMR(0).mdecABS_TIME_S, "0.00")
            txtWARI_DAY.Text = Format(.mudtSIFTMR(0).mintWARI_DAY, "0")
            txtWARI_CNT.Text = Format(.mudtSIFTMR(0).mintWARI_CNT, "0")
            txtH_OVE_TIME.Text = Format(.mudtSIFTMR(0).mdecH_OVE_TIME, "0.0")
            txtKOJYO_TIME.Text = Format(.mudtSIFTMR(0).mdecKOJYO_TIME, "0.0")
            txtG1_CNT.Text = Format(.mudtSIFTMR(0).mintG1_CNT, "0")
            txtG2_CNT.Text = Format(.mudtSIFTMR(0).mintG2_CNT, "0")
            txtYUKYU_DAY.Text = Format(.mudtSIFTMR(0).mintYUKYU_DAY, "0")
            txtTYUKYU_DAY.Text = Format(.mudtSIFTMR(0).mintTYUKYU_DAY, "0")
            txtSOUSAI_TIME.Text = Format(.mudtSIFTMR(0).mdecSOUSAI_TIME, "0.0")
            txtH_OVE_TIME_S.Text = Format(.mudtSIFTMR(0).mdecH_OVE_TIME_S, "0.0")
            txtJ_OVE_TIME_S.Text = Format(.mudtSIFTMR(0).mdecJ_OVE_TIME_S, "0.0")
            txtSEIKIN_CNT.Text = Format(.mudtSIFTMR(0).mintSEIKIN_CNT, "0")
            txtKOJYO_B_TIME.Text = Format(.mudtSIFTMR(0).mdecKOJYO_B_TIME, "0.0")
            txtG_B_TIME.Text = Format(.mudtSIFTMR(0).mdecG_B_TIME, "0.0")
            txtG_N_TIME.Text = Format(.mudtSIFTMR(0).mdecG_N_TIME, "0.0")
            txtKubnCD.Text = Format(.mudtSIFTMR(0).mintTENPO, "0")
            ' Code 0 shows 月給, 1 shows 時給, and any other number blanks the label. CInt throws if
            ' the box is not numeric.
            Select Case CInt(txtKubnCD.Text)
                Case 0
                    lblKubnNM.Text = "月給"
                Case 1
                    lblKubnNM.Text = "時給"
                Case Else
                    lblKubnNM.Text = ""
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Copies every box back into mudtSIFTMR(0). Each CInt or CDec throws on blank or non-numeric
    ''' text, so the boxes must hold numbers first. For type 2, the function returns False without
    ''' inserting if the erase fails. A type other than 0, 1 or 2 writes nothing and returns True.
    ''' </summary>
    Private Function FncSIFT_MR_Out_Go() As Boolean
        Dim blnRtn As Boolean

        blnRtn = True
        With gobjSIFTMR
            .mintKaisya = gintIni会社
            .mintSYYMM = gintYYMM
            .mlngTANTO = glngTanto
            .mintTNMTNO = gintIni端末
            .mstrPGMID = gstrPGMID
            .mudtSIFTMR(0).mintTENPO = CInt(txtKubnCD.Text)
            .mudtSIFTMR(0).mintNAI_DAY = CInt(txtNAI_DAY.Text)
            .mudtSIFTMR(0).mdecNAI_HOURS = CDec(txtNAI_HOURS.Text)
            .mudtSIFTMR(0).mdecNAI_HOURS_S = CDec(txtNAI_HOURS_S.Text)
            .mudtSIFTMR(0).mdecGAY_YOTEI = CDec(txtGAY_YOTEI.Text)
            .mudtSIFTMR(0).mdecGAI_KEKKA = CDec(txtGAI_KEKKA.Text)
            .mudtSIFTMR(0).mdecNAI_YOTEI = CDec(txtNAI_YOTEI.Text)
            .mudtSIFTMR(0).mdecNAI_KEKKA = CDec(txtNAI_KEKKA.Text)
            .mudtSIFTMR(0).mintKYU_YOTEI = CInt(txtKYU_YOTEI.Text)
            .mudtSIFTMR(0).mintKYU_KEKKA = CInt(txtKYU_KEKKA.Text)
            .mudtSIFTMR(0).mintABS_DAY = CInt(txtABS_DAY.Text)
            .mudtSIFTMR(0).mdecABS_TIME = CDec(txtABS_TIME.Text)
            .mudtSIFTMR(0).mintLAT_CNT = CInt(txtLAT_CNT.Text)
            .mudtSIFTMR(0).mdecLAT_TIME = CDec(txtLAT_TIME.Text)
            .mudtSIFTMR(0).mintK_OVE_CNT = CInt(txtK_OVE_CNT.Text)
            .mudtSIFTMR(0).mintK_OVE_TIME = CInt(txtK_OVE_TIME.Text)
            'F11
            .mudtSIFTMR(0).mdecABS_TIME_S = CDec(txtABS_TIME_S.Text)
            .mudtSIFTMR(0).mintWARI_DAY = CInt(txtWARI_DAY.Text)
            .mudtSIFTMR(0).mintWARI_CNT = CInt(txtWARI_CNT.Text)
            .mudtSIFTMR(0).mdecH_OVE_TIME = CDec(txtH_OVE_TIME.Text)
            .mudtSIFTMR(0).mdecKOJYO_TIME = CDec(txtKOJYO_TIME.Text)
            .mudtSIFTMR(0).mintG1_CNT = CInt(txtG1_CNT.Text)
            .mudtSIFTMR(0).mintG2_CNT = CInt(txtG2_CNT.Text)
            .mudtSIFTMR(0).mintYUKYU_DAY = CInt(txtYUKYU_DAY.Text)
            .mudtSIFTMR(0).mintTYUKYU_DAY = CInt(txtTYUKYU_DAY.Text)
            .mudtSIFTMR(0).mdecSOUSAI_TIME = CDec(txtSOUSAI_TIME.Text)
            .mudtSIFTMR(0).mdecH_OVE_TIME_S = CDec(txtH_OVE_TIME_S.Text)
            .mudtSIFTMR(0).mdecJ_OVE_TIME_S = CDec(txtJ_OVE_TIME_S.Text)
            .mudtSIFTMR(0).mintSEIKIN_CNT = CInt(txtSEIKIN_CNT.Text)
            .mudtSIFTMR(0).mdecKOJYO_B_TIME = CDec(txtKOJYO_B_TIME.Text)
            .mudtSIFTMR(0).mdecG_B_TIME = CDec(txtG_B_TIME.Text)
            .mudtSIFTMR(0).mdecG_N_TIME = CDec(txtG_N_TIME.Text)
            Select Case gintSIFTMR_Type
                Case 0
                    blnRtn = .FncSIFTMR_Insert_Syori_No()
                Case 1
                    blnRtn = .FncSIFTMR_UpDate_Syori_No()
                Case 2
                    If .FncSIFTMR_Erase_Syori_No() = True Then
                        blnRtn = .FncSIFTMR_Insert_Syori_No()
                    Else
                        blnRtn = False
                    End If
            End Select
        End With

        FncSIFT_MR_Out_Go = blnRtn

    End Function

    Private Sub subgdtbTanto_Get()
        Dim intIdx As Integer
        Dim intYYYYMM As Integer
        Dim lngTANTO As Long
        Dim RowTNT As System.Data.DataRow
        Dim dtbTNT As System.Data.DataTable
        Dim dtv As System.Data.DataView
        Dim drv As System.Data.DataRowView

        ' The month box is in YYYY/MM form. Removing the slash gives a six-digit number used both
        ' as the cache key and as the month for each summary lookup.
        intYYYYMM = CInt(Replace(txtYYYYMM.Text, "/", "", , , CompareMethod.Binary))
        With gobjTanto
            .mintKAISYA = gintIni会社
            ' The staff list is rebuilt only when the month changes. The month is remembered only
            ' once a non-empty list is built, so an empty month is queried again each time, and
            ' the month whose list is cleared here is forgotten.
            If Not (gintYYYYMM_Back = intYYYYMM) Then
                gdtbTanto.Clear()
                gintYYYYMM_Back = 0
                ' If the fetch returns False, the list stays empty and gintYYYYMM_Back stays 0, so
                ' the next call fetches again.
                If .FncTANTO_DataTable_Get_3(gdtbTanto, 0, 999999999999) Then
                    '存在しない月度の月度のチェック
                    txt担当者.Text = ""
                    ' Walks backward because rows are removed inside the loop. Staff whose summary
                    ' record for the month has a nonzero mintDeldate are dropped. Each pass
                    ' overwrites the shared gobjSIFTMR with that staff member's record.
                    For intIdx = gdtbTanto.Rows.Count - 1 To 0 Step -1
                        RowTNT = gdtbTanto.Rows(intIdx)
                        lngTANTO = CLng(RowTNT("CD"))
                        With gobjSIFTMR
                            .subシフトMR_Clear_All()
                            .mintKaisya = gintIni会社
                            .mlngTANTO = lngTANTO
                            .mintSYYMM = intYYYYMM
                            .FncSIFTMR_Read_Syori()
                            If .mudtSIFTMR(0).mintDeldate <> 0 Then
                                gdtbTanto.Rows.Remove(RowTNT)
                            End If
                        End With
                    Next
                    ' With no staff left, a no-data message is shown and entries 9 and 10 of
                    ' mcntFPintF_FUNC are turned off before the keys are redrawn.
                    If gdtbTanto.Rows.Count = 0 Then
                        CntFP.mcntFPstrMsg = txtYYYYMM.Text & " 月度のデーターはありません。"
                        CntFP.cntsubFP_Disp(EM_cntFUNC_DISP_MSG)
                        CntFP.mcntFPintF_FUNC(9) = False
                        CntFP.mcntFPintF_FUNC(10) = False
                        CntFP.cntsubFP_Disp(EM_cntFUNC_DISP_ALL)
                    Else
                        ' Sorts by TENPO then CD by copying rows through the DefaultView into a
                        ' clone. gdtbTanto then points to the new table, and the old one is left
                        ' emptied by Clear.
                        dtv = gdtbTanto.DefaultView
                        dtbTNT = gdtbTanto.Clone
                        dtv.Sort = " TENPO , CD "
                        For Each drv In dtv
                            dtbTNT.ImportRow(drv.Row)
                        Next
                        gdtbTanto.Clear()
                        gdtbTanto = dtbTNT
                        '担当者フィールドセット
                        CntFP.mcntFPstrMsg = ""
                        CntFP.cntsubFP_Disp(EM_cntFUNC_DISP_MSG)
                        ' Selects the first staff member in sorted order, puts their code in the
                        ' staff box, passes it to subTantoUpDown, and only then records the month
                        ' as built.
                        RowTNT = gdtbTanto.Rows(0)
                        txt担当者.Text = Format(CLng(RowTNT("CD")), "0")
                        subTantoUpDown(CLng(RowTNT("CD")))
                        gintYYYYMM_Back = intYYYYMM
                    End If
                End If
            End If
        End With
    End Sub

End Class
