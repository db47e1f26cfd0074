' Drives the staff-code and month entry of the form and the totals shown below the daily shift
' rows. SubTanto_Disp checks a staff code through gobjTanto and sets gblnTantoCheckOk. When a code
' leaving focus passes, the entry fields are locked, gdtbSIFTTR gets one row per day of the
' period, and the shift loads run. Sub下部表示_Main sums the day rows and then calls Sub労働計_Disp,
' which buckets each day's worked hours. subTantoUpDown and subTantoUpDown_Get step through
' gdtbTanto and keep F9/F10 matched to the position, while the other handlers reformat hour
' entries or select text on click.
Imports H7651DKA.clsCommDB
Imports H7651DKA.modFrmH7651DKA
Imports H7651DKA.clsTENPO.mclsTENPO
Imports H7651DKA.clsTANTO.mclsTANTO
Imports H7651DKA.clsSYSTM.mclsSYSTM


Partial Public Class mFrmH7651DKA
    Inherits Form

    ''' <summary>
    ''' Finds the row of lngTanto in gdtbTanto and sets which of F9/F10 may be pressed, then redraws
    ''' the function bar. If the code is not in the table, intTarget stays 0, so it is treated as
    ''' the first row.
    ''' </summary>
    Private Sub subTantoUpDown(lngTanto As Long)
        Dim i As Integer
        Dim intTarget As Integer    '変更されたフォーカスの位置

        Dim dt As DataRow
        Dim lngTop As Long = 0
        Dim lngEnd As Long = 0


        ' With an empty table lngEnd becomes -1, which also falls into the first branch below.
        lngEnd = gdtbTanto.Rows.Count - 1

        '現在のカーソルの位置を取得
        For i = 0 To gdtbTanto.Rows.Count - 1
            dt = gdtbTanto.Rows(i)
            If lngTanto = CLng(dt("CD")) Then
                intTarget = i
                Exit For
            End If
        Next

        ' With a single row or none both F9 and F10 are off. At the first row F9 is off, and at
        ' the last row F10 is off.
        If lngTop >= lngEnd Then
            CntFP.mcntFPintF_FUNC(9) = False
            CntFP.mcntFPintF_FUNC(10) = False

        ElseIf lngTop >= intTarget Then
            CntFP.mcntFPintF_FUNC(9) = False
            CntFP.mcntFPintF_FUNC(10) = True

        ElseIf lngEnd <= intTarget Then
            CntFP.mcntFPintF_FUNC(9) = True
            CntFP.mcntFPintF_FUNC(10) = False

        Else
            CntFP.mcntFPintF_FUNC(9) = True
            CntFP.mcntFPintF_FUNC(10) = True
        End If
        CntFP.cntsubFP_Disp(1)
    End Sub

    ''' <summary>
    ''' Moves the staff code one row down (intUpDown = 1) or up (-1) in gdtbTanto and shows that
    ''' staff member. Any other value changes nothing.
    ''' </summary>
    Private Sub subTantoUpDown_Get(intUpDown As Integer)
        Dim i As Integer
        Dim dt As DataRow       'データテーブルのローを取得
        Dim lngTanto As Long
        Dim intTarget As Integer    '変更されたフォーカスの位置

        ' The text is converted to Long implicitly, so the box must hold a number. If the code is
        ' not found, intTarget stays 0 and a step of 1 goes to the second row.
        lngTanto = txt担当者.Text

        '現在のカーソルの位置を取得
        For i = 0 To gdtbTanto.Rows.Count - 1
            dt = gdtbTanto.Rows(i)
            If lngTanto = CLng(dt("CD")) Then
                intTarget = i
                Exit For
            End If
        Next

        Select Case intUpDown
            Case 1
                ' Precondition: the neighbouring row in the chosen direction must exist, because
                ' the index is not range-checked here. At the first row, -1 would ask for
                ' Rows(-1).
                dt = gdtbTanto.Rows(intTarget + 1)
                txt担当者.Text = Format(CLng(dt("CD")), "0")
                SubTanto_Disp(dt("CD"))

            Case -1
                dt = gdtbTanto.Rows(intTarget - 1)
                txt担当者.Text = Format(CLng(dt("CD")), "0")
                SubTanto_Disp(dt("CD"))

        End Select
    End Sub

    Private Sub txt担当者_LostFocus(sender As Object, e As EventArgs) _
           Handles txt担当者.LostFocus

        ' Val turns non-numeric text into 0, so a blank or bad entry is looked up as code 0 and
        ' fails the check, not the conversion.
        Dim lngCD As Long


        '担当者のチェック
        lngCD = Val(txt担当者.Text)

        ' Clears the guidance message before anything else, so it is cleared even when the cancel
        ' flag makes the handler leave early.
        CntFP.mcntFPstrMsg = ""               'ガイダンス表示
        CntFP.cntsubFP_Disp(EM_cntFUNC_DISP_MSG)

        ' A set cancel flag skips the whole check once and is reset, so the next focus loss checks
        ' again.
        If gblnTanto_Cancel = True Then
            gblnTanto_Cancel = False
            Exit Sub
        End If

        ' SubTanto_Disp sets gblnTantoCheckOk, which decides whether the month is loaded below.
        SubTanto_Disp(lngCD)

        If gblnTantoCheckOk = True Then
            ' Locking both inputs keeps the staff code and month fixed while their shift data is
            ' on screen. F9/F10 stepping is also switched off.
            txt担当者.Enabled = False
            txtYYYYMM.Enabled = False

            CntFP.mcntFPintF_FUNC(9) = False
            CntFP.mcntFPintF_FUNC(10) = False
            CntFP.cntsubFP_Disp(1)

            'DB読込
            '空のSIFTTRのデータテーブルを作成する
            subgdtbsift_New_set()

            'SIFT_TR
            subSIFT_TR_GET()

            '追加　2014/12/18　　結果休日の再取得
            '-------------------------------------------------------------------------------
            'DataTableをMrmData
            subdtbSIFTTR_To_MrsSIFT()
            'SIFT_MR
            subSIFT_MR_GET()
            '-------------------------------------------------------------------------------

            'ファンクションボタンの設定
            CntFP.mcntFPintF_FUNC(1) = False
            ' Function key state for editing the loaded month: F1, F13 and F17 off, F3, F5 and F12
            ' on. The single redraw after Panel2 is shown applies all of them together.
            CntFP.mcntFPintF_FUNC(3) = True
            CntFP.mcntFPintF_FUNC(5) = True
            CntFP.mcntFPintF_FUNC(12) = True
            CntFP.mcntFPintF_FUNC(13) = False
            CntFP.mcntFPintF_FUNC(17) = False
            Panel2.Visible = True
            CntFP.cntsubFP_Disp(1)
        End If

        ' Resets the flag on the normal path as well, so a cancel request never lasts past one
        ' focus loss.
        gblnTanto_Cancel = False
    End Sub

    ''' <summary>
    ''' Looks up lngTanto for the configured company in two steps. fncTANTO_Check confirms the code
    ''' and gives the name, then fnc担当者_get fills mudtTANTO(0) with store and pay type. Either
    ''' failure clears the labels, returns focus with the text selected and leaves gblnTantoCheckOk
    ''' False.
    ''' </summary>
    Private Sub SubTanto_Disp(lngTanto As Long)
        With gobjTanto
            '初期値セット
            .mintKAISYA = gintIni会社
            .mlngCD = lngTanto

            If .fncTANTO_Check() = False Then
                'TANTO_CD なし
                Me.lblTantoNm.Text = ""
                Me.lblTenpoCD.Text = ""
                Me.txtKubnCD.Text = ""
                Me.lblKubnNM.Text = ""

                '担当者にフォーカス
                Me.txt担当者.Focus()
                Me.txt担当者.SelectAll()
                gblnTantoCheckOk = False
                Exit Sub
            End If


            ''サーバーから取得
            Me.lblTantoNm.Text = .mstrTANTO_Name
            '配列クリア
            .sub_Clear_All()

            ' mudtTANTO(0) is the only slot filled as the key for fnc担当者_get, after sub_Clear_All
            ' has emptied the array.
            .mudtTANTO(0).mintKAISYA = gintIni会社
            .mudtTANTO(0).mlngCD = lngTanto

            '配列にデータセット
            If .fnc担当者_get() = False Then

                Me.lblTantoNm.Text = ""
                Me.lblTenpoCD.Text = ""
                Me.txtKubnCD.Text = ""
                Me.lblKubnNM.Text = ""

                '担当者にフォーカス
                Me.txt担当者.Focus()
                Me.txt担当者.SelectAll()
                gblnTantoCheckOk = False
                Exit Sub
            Else
                ' The name label was already set from the first lookup; a failure of this second
                ' lookup clears it again.
                Me.lblTenpoCD.Text = Format(.mudtTANTO(0).mintTENPO, "0")
                Me.txtKubnCD.Text = Format(.mudtTANTO(0).mintSALARY, "0")

                ' Pay type 0 is shown as monthly salary and 1 as hourly. Any other code leaves the
                ' name blank but keeps the number in txtKubnCD.
                Select Case .mudtTANTO(0).mintSALARY
                    Case 0
                        Me.lblKubnNM.Text = "月給"
                    Case 1
                        Me.lblKubnNM.Text = "時給"
                    Case Else
                        Me.lblKubnNM.Text = ""
                End Select
            End If

            ' This is reached only when the code exists and its details loaded.
            gblnTantoCheckOk = True

        End With
    End Sub

    ''' <summary>
    ''' Rebuilds gdtbSIFTTR as empty day rows for the entered month, holding only date, day number
    ''' and weekday. It also stores the period and key values in the globals gintDateS, gintDateE,
    ''' glngTanto and gintYYMM, so it runs before the shift loads in txt担当者_LostFocus.
    ''' </summary>
    Private Sub subgdtbsift_New_set()
        Dim intDate As Integer
        Dim intCount As Integer
        Dim dtmDateS As DateTime
        Dim dtmDay As DateTime
        Dim dtmDateE As DateTime
        Dim dr As DataRow
        Dim dvwSIFTTR As DataView
        Dim dtb As DataTable
        Dim rowv As DataRowView

        ' "2018/02" becomes 201802 * 100 + 1 = 20180201, the first of the month. It is passed as
        ' both start and end so gobj日付管理 can work out the period around that month.
        intDate = CInt(Replace(txtYYYYMM.Text, "/", "")) * 100 + 1
        With gobj日付管理
            .mint週開始 = gintIni週開始曜日
            .mint期首 = gint期首
            .mint締日 = gint締日
            .mintStartDate = intDate
            .mintEndDate = intDate
            .Fnc日付範囲取得()
            .Fnc年月範囲取得()

            gintDateS = .mintStart月日付      '対象開始日付
            gintDateE = .mintEnd月日付        '対象終了日付

            glngTanto = txt担当者.Text
            gintYYMM = CInt(Replace(Me.txtYYYYMM.Text, "/", ""))

            ' The yyyymmdd integers are turned into dates through text: 20180201 formats as
            ' "2018/02/01", which CDate then parses.
            dtmDateS = CDate(Format(gintDateS, "0000/00/00"))
            dtmDateE = CDate(Format(gintDateE, "0000/00/00"))

        End With
        ' Clears the existing table first so no rows from a previous staff member or month remain.
        gdtbSIFTTR.Clear()

        ' At most 32 days are generated, counting from the start date. The loop stops at the first
        ' day after the end date, so a period longer than 32 days would be cut short.
        For intCount = 0 To 31
            dtmDay = dtmDateS.AddDays(intCount)

            If dtmDay > dtmDateE Then
                Exit For
            End If

            dr = gdtbSIFTTR.NewRow

            dr("YYYYMMDD") = Format(dtmDay, "yyyyMMdd")
            dr("DD") = Format(dtmDay, "dd")
            ' YOUBI is the abbreviated weekday name, so its text follows the current culture.
            dr("YOUBI") = Format(dtmDay, "ddd")

            gdtbSIFTTR.Rows.Add(dr)

        Next

        ' Copies the rows in YYYYMMDD order into a clone with the same columns, and that clone
        ' becomes the new table.
        dvwSIFTTR = gdtbSIFTTR.DefaultView
        dtb = gdtbSIFTTR.Clone
        dvwSIFTTR.Sort = " YYYYMMDD "

        For Each rowv In dvwSIFTTR
            dtb.ImportRow(rowv.Row)
        Next

        gdtbSIFTTR.Clear()

        ' gdtbSIFTTR now refers to a new table object. Anything still holding the old object sees
        ' it emptied rather than the new rows.
        gdtbSIFTTR = dtb


    End Sub

    ''' <summary>
    ''' Calls subgdtbTanto_Get every time the month passes validation, before any staff code is
    ''' checked for it.
    ''' </summary>
    Private Sub txtYYYYMM_Validated(sender As Object, e As EventArgs) _
           Handles txtYYYYMM.Validated

        subgdtbTanto_Get()

    End Sub

    ''' <summary>
    ''' Shows the pay type name for a typed code, using the same 0/1 mapping as SubTanto_Disp. Blank
    ''' text clears the name, and other text must convert with CInt.
    ''' </summary>
    Private Sub txtKubnCD_Validated(sender As Object, e As EventArgs) _
           Handles txtKubnCD.Validated

        If Trim(txtKubnCD.Text) = "" Then
            lblKubnNM.Text = ""
            Exit Sub
        End If

        Select Case CInt(txtKubnCD.Text)
            Case 0
                lblKubnNM.Text = "月給"
            Case 1
                lblKubnNM.Text = "時給"
            Case Else
                lblKubnNM.Text = ""
        End Select

    End Sub

    ''' <summary>
    ''' Sums every day row of gdtbSIFTTR into the totals boxes under the grid, then refreshes the
    ''' hours breakdown. Time columns named 予定/結果労働時間 hold hours times 100, while 遅刻分, 早退分 and 休憩超過
    ''' hold minutes.
    ''' </summary>
    Private Sub Sub下部表示_Main()
        Dim cnt As Integer
        Dim decSumYotei As Decimal
        Dim decSumKekka As Decimal

        Dim dr As DataRow
        Dim intSumKinmu_D As Integer
        Dim decSumKinmu_T As Decimal

        Dim intSumYotei_KY As Integer
        Dim intkekkin_KE As Integer

        Dim intZan_KO As Integer
        Dim intZan_K As Integer
        Dim decZanGai As Decimal
        Dim intAt_N As Integer
        '相殺追加
        Dim decSoji_N As Decimal
        Dim decSoji_I As Decimal

        Dim intIRYO_1 As Integer
        Dim intIRYO_2 As Integer
        Dim intGAI_KEKKIN As Integer

        Dim intYuKyuDay As Integer
        Dim intTKyuDay As Integer

        Dim cal遅刻Su As Integer
        Dim cal遅刻T As Integer

        ' Variables not reset here (decSumYotei, intZan_K, decZanGai, decSoji_N, decSoji_I) still
        ' start at 0, because VB initialises numeric locals.
        intSumKinmu_D = 0
        decSumKinmu_T = 0

        decSumKekka = 0

        intSumYotei_KY = 0

        intkekkin_KE = 0

        cal遅刻Su = 0
        cal遅刻T = 0

        intZan_KO = 0
        intAt_N = 0

        intIRYO_1 = 0
        intIRYO_2 = 0
        intGAI_KEKKIN = 0

        intYuKyuDay = 0
        intTKyuDay = 0

        For cnt = 0 To gdtbSIFTTR.Rows.Count - 1
            dr = gdtbSIFTTR.Rows(cnt)
            intSumKinmu_D = intSumKinmu_D + CInt(dr("内勤日数"))
            decSumKinmu_T = decSumKinmu_T + CDec(dr("内勤時間"))

            ' A stored 750 adds 7.5 hours. The division happens in Double before the value becomes
            ' Decimal.
            decSumYotei = decSumYotei + CDec(CInt(dr("予定労働時間")) / 100)

            decSumKekka = decSumKekka + CDec(CInt(dr("結果労働時間")) / 100)

            intSumYotei_KY = intSumYotei_KY + CInt(dr("予定休"))

            '休日１のみ
            If CInt(dr("結果休A")) = 1 Or CInt(dr("結果休B")) = 1 Then
                ' A day counts once even when both the A and B flags are 1.
                intkekkin_KE = intkekkin_KE + 1
            End If

            ' An absence day counts once, and its scheduled time adds only whole hours: 750 adds
            ' 7, not 7.5.
            If CInt(dr("欠勤日数A")) = 1 Or CInt(dr("欠勤日数B")) = 1 Then
                intGAI_KEKKIN = intGAI_KEKKIN + 1
                intAt_N = intAt_N + CInt(Int(CInt(dr("予定労働時間")) / 100))
            End If

            '-------------------------------------------------------------
            '2011/06/27
            If CInt(dr("遅刻分")) <> 0 Then
                ' Late arrival and early leave share one counter, so a day with both adds 2 to the
                ' count and both minute values to the total.
                cal遅刻Su = cal遅刻Su + 1
                cal遅刻T = cal遅刻T + CInt(dr("遅刻分"))
            End If

            If CInt(dr("早退分")) <> 0 Then
                cal遅刻Su = cal遅刻Su + 1
                cal遅刻T = cal遅刻T + CInt(dr("早退分"))
            End If

            If CInt(dr("休憩超過")) <> 0 Then
                intZan_KO = intZan_KO + 1
                intZan_K = intZan_K + CInt(dr("休憩超過"))
            End If


            ' Summed with no flag or count, unlike the break overrun above.
            decZanGai = decZanGai + CDec(dr("超過入力"))

            intIRYO_1 = intIRYO_1 + CInt(dr("出Ⅰ回数"))
            intIRYO_2 = intIRYO_2 + CInt(dr("出Ⅱ回数"))

            intYuKyuDay = intYuKyuDay + CInt(dr("有休回数"))
            intTKyuDay = intTKyuDay + CInt(dr("特休回数"))

            ' Both offset columns are summed, but only the 相殺入力 total is shown below.
            decSoji_N = decSoji_N + CDec(dr("相殺分"))
            decSoji_I = decSoji_I + CDec(dr("相殺入力"))

        Next

        txtNAI_DAY.Text = Format(intSumKinmu_D, "0")
        txtNAI_HOURS.Text = Format(decSumKinmu_T, "0.0")

        txtNAI_YOTEI.Text = Format(decSumYotei, "0.0")
        txtNAI_KEKKA.Text = Format(decSumKekka, "0.0")

        txtKYU_YOTEI.Text = Format(intSumYotei_KY, "0")
        '-------------------------------------------------------------
        '2011/09/04
        txtKYU_KEKKA.Text = Format(intkekkin_KE, "0")


        txtABS_DAY.Text = Format(intGAI_KEKKIN, "0")
        ' Whole absence hours are shown with one decimal, so 7 is shown as "7.0".
        txtABS_TIME.Text = Format(intAt_N, "0.0")

        txtLAT_CNT.Text = Format(cal遅刻Su, "0")
        ' Total minutes are shown as hours plus minutes in the hundredths, not as decimal hours:
        ' 125 minutes gives 2 + 5/100 = "2.05".
        txtLAT_TIME.Text = Format(CInt(Int((cal遅刻T / 60))) + ((cal遅刻T Mod 60) / 100), "0.00")

        txtK_OVE_CNT.Text = Format(intZan_KO, "0")
        txtK_OVE_TIME.Text = Format(intZan_K, "0")

        txtH_OVE_TIME.Text = Format(decZanGai, "0.0")

        txtG1_CNT.Text = Format(intIRYO_1, "0")
        txtG2_CNT.Text = Format(intIRYO_2, "0")

        txtYUKYU_DAY.Text = Format(intYuKyuDay, "0")
        txtTYUKYU_DAY.Text = Format(intTKyuDay, "0")

        '-------------------------------------------------------------
        '2014/07/04　相殺
        txtSOUSAI_TIME.Text = Format(decSoji_I, "0.0")

        ' Refreshes the hours breakdown last, from the same gdtbSIFTTR rows.
        Call Sub労働計_Disp()

    End Sub

    ''' <summary>
    ''' Works out each day's counted hours and counts the days at each hours value. It then shows
    ''' the counts and the month total. The formula depends on whether the month in txtYYYYMM is
    ''' before 201802.
    ''' </summary>
    Private Sub Sub労働計_Disp()
        Dim cnt As Integer
        Dim dec合計 As Decimal
        Dim dec時間 As Decimal
        Dim i As Integer
        Dim dr As DataRow
        ' Each bucket index is the hours times 10, so 7.5 hours goes to slot 75. Only 20 through
        ' 135 are used, and all slots start at 0 when the array is created.
        Dim aln_Cnt(135) As Integer

        dec合計 = 0

        For i = 0 To 13
            aln_Cnt(i) = 0
        Next

        For cnt = 0 To gdtbSIFTTR.Rows.Count - 1
            dr = gdtbSIFTTR.Rows(cnt)

            If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
                ' Up to 201801 the rounding is to whole hours. Early-start and overtime minutes
                ' round down, late and early-leave minutes round up, and 相殺分 is added. Example:
                ' 800 actual, 75 overtime, 10 late gives 8 + 1 - 1 = 8.
                dec時間 = CDec(CInt(dr("結果労働時間")) / 100) +
                          CDec(Int(CInt(dr("早出分")) / 60)) +
                          CDec(Int(CInt(dr("残業分")) / 60)) +
                          CDec(dr("相殺分")) -
                          CDec(Int((CInt(dr("遅刻分")) + 59) / 60)) -
                          CDec(Int((CInt(dr("早退分")) + 59) / 60))
            Else
                ' From 201802 the rounding is to half hours, and 相殺分 is subtracted instead of
                ' added. Example: 800 actual, 75 overtime (Int(75/30) = 2, so 1.0), 10 late
                ' (Int(39/30) = 1, so 0.5) gives 8.5.
                dec時間 = CDec(dr("結果労働時間")) / 100 +
                          (CDec(Int(CInt(dr("早出分")) / 30) / 2) +
                          CDec(Int(CInt(dr("残業分")) / 30)) / 2 -
                          CDec(dr("相殺分")) -
                          CDec(Int((CInt(dr("遅刻分")) + 29) / 30)) / 2 -
                          CDec(Int((CInt(dr("早退分")) + 29) / 30)) / 2)
            End If

            ' Days from 0.5 to 2 hours share slot 20, and anything from 13.5 up goes to slot 135.
            ' A day of 0, a negative value or a value off the half-hour steps (such as 7.25 from
            ' an actual time of 725) lands in no slot but still counts toward the total.
            Select Case dec時間
                Case 0.5, 1, 1.5, 2
                    aln_Cnt(20) = aln_Cnt(20) + 1
                Case 3
                    aln_Cnt(30) = aln_Cnt(30) + 1
                Case 4
                    aln_Cnt(40) = aln_Cnt(40) + 1
                Case 5
                    aln_Cnt(50) = aln_Cnt(50) + 1
                Case 6
                    aln_Cnt(60) = aln_Cnt(60) + 1
                Case 7
                    aln_Cnt(70) = aln_Cnt(70) + 1
                Case 8
                    aln_Cnt(80) = aln_Cnt(80) + 1
                Case 9
                    aln_Cnt(90) = aln_Cnt(90) + 1
                Case 10
                    aln_Cnt(100) = aln_Cnt(100) + 1
                Case 11
                    aln_Cnt(110) = aln_Cnt(110) + 1
                Case 12
                    aln_Cnt(120) = aln_Cnt(120) + 1
                Case 13
                    aln_Cnt(130) = aln_Cnt(130) + 1

                Case 2.5
                    aln_Cnt(25) = aln_Cnt(25) + 1
                Case 3.5
                    aln_Cnt(35) = aln_Cnt(35) + 1
                Case 4.5
                    aln_Cnt(45) = aln_Cnt(45) + 1
                Case 5.5
                    aln_Cnt(55) = aln_Cnt(55) + 1
                Case 6.5
                    aln_Cnt(65) = aln_Cnt(65) + 1
                Case 7.5
                    aln_Cnt(75) = aln_Cnt(75) + 1
                Case 8.5
                    aln_Cnt(85) = aln_Cnt(85) + 1
                Case 9.5
                    aln_Cnt(95) = aln_Cnt(95) + 1
                Case 10.5
                    aln_Cnt(105) = aln_Cnt(105) + 1
                Case 11.5
                    aln_Cnt(115) = aln_Cnt(115) + 1
                Case 12.5
                    aln_Cnt(125) = aln_Cnt(125) + 1
                Case Is >= 13.5
                    aln_Cnt(135) = aln_Cnt(135) + 1
            End Select

            ' The total adds every day's value, including days that matched no bucket.
            dec合計 = dec合計 + dec時間

        Next

        ' The "#" format shows a zero count as an empty box instead of "0".
        txtA20.Text = Format(aln_Cnt(20), "#")
        txtA30.Text = Format(aln_Cnt(30), "#")
        txtA40.Text = Format(aln_Cnt(40), "#")
        txtA50.Text = Format(aln_Cnt(50), "#")
        txtA60.Text = Format(aln_Cnt(60), "#")
        txtA70.Text = Format(aln_Cnt(70), "#")
        txtA80.Text = Format(aln_Cnt(80), "#")
        txtA90.Text = Format(aln_Cnt(90), "#")
        txtA100.Text = Format(aln_Cnt(100), "#")
        txtA110.Text = Format(aln_Cnt(110), "#")
        txtA120.Text = Format(aln_Cnt(120), "#")
        txtA130.Text = Format(aln_Cnt(130), "#")

        txtA25.Text = Format(aln_Cnt(25), "#")
        txtA35.Text = Format(aln_Cnt(35), "#")
        txtA45.Text = Format(aln_Cnt(45), "#")
        txtA55.Text = Format(aln_Cnt(55), "#")
        txtA65.Text = Format(aln_Cnt(65), "#")
        txtA75.Text = Format(aln_Cnt(75), "#")
        txtA85.Text = Format(aln_Cnt(85), "#")
        txtA95.Text = Format(aln_Cnt(95), "#")
        txtA105.Text = Format(aln_Cnt(105), "#")
        txtA115.Text = Format(aln_Cnt(115), "#")
        txtA125.Text = Format(aln_Cnt(125), "#")
        txtA135.Text = Format(aln_Cnt(135), "#")

        ' This is the sum of the daily values worked out above, not the 結果労働時間 total shown in
        ' txtNAI_KEKKA.
        txtAT.Text = Format(dec合計, "0.0")

    End Sub

    ''' <summary>
    ''' Each of these LostFocus handlers passes the entered value through FncHours_30_Get and writes
    ''' it back with one decimal. Val makes non-numeric text 0 before the call.
    ''' </summary>
    Private Sub txtJ_OVE_TIME_S_LostFocus(sender As Object, e As EventArgs) _
        Handles txtJ_OVE_TIME_S.LostFocus
        '基本給８
        txtJ_OVE_TIME_S.Text = Format(FncHours_30_Get(Val(txtJ_OVE_TIME_S.Text)), "0.0")

    End Sub

    Private Sub txtGAI_KEKKA_LostFocus(sender As Object, e As EventArgs) _
        Handles txtGAI_KEKKA.LostFocus
        '残業代７
        txtGAI_KEKKA.Text = Format(FncHours_30_Get(Val(txtGAI_KEKKA.Text)), "0.0")

    End Sub

    Private Sub txtKOJYO_TIME_LostFocus(sender As Object, e As EventArgs) _
        Handles txtKOJYO_TIME.LostFocus
        '控除時間２
        txtKOJYO_TIME.Text = Format(FncHours_30_Get(Val(txtKOJYO_TIME.Text)), "0.0")

    End Sub

    Private Sub txtH_OVE_TIME_S_LostFocus(sender As Object, e As EventArgs) _
        Handles txtH_OVE_TIME_S.LostFocus
        '時間外８
        txtH_OVE_TIME_S.Text = Format(FncHours_30_Get(Val(txtH_OVE_TIME_S.Text)), "0.0")

    End Sub

    Private Sub txtKOJYO_B_TIME_LostFocus(sender As Object, e As EventArgs) _
           Handles txtKOJYO_B_TIME.LostFocus
        '控除分３
        txtKOJYO_B_TIME.Text = Format(FncHours_30_Get(Val(txtKOJYO_B_TIME.Text)), "0.0")

    End Sub

    Private Sub txtG_B_TIME_LostFocus(sender As Object, e As EventArgs) _
        Handles txtG_B_TIME.LostFocus
        '残業分７
        txtG_B_TIME.Text = Format(FncHours_30_Get(Val(txtG_B_TIME.Text)), "0.0")

    End Sub

    Private Sub txtG_N_TIME_LostFocus(sender As Object, e As EventArgs) _
        Handles txtG_N_TIME.LostFocus
        '遅刻控除５
        txtG_N_TIME.Text = Format(FncHours_30_Get(Val(txtG_N_TIME.Text)), "0.0")

    End Sub

    ''' <summary>
    ''' Selecting all on click lets a new value replace the old one instead of being inserted into
    ''' it. The handlers below do the same for their own boxes.
    ''' </summary>
    Private Sub txtGAY_YOTEI_MouseClick(sender As Object, e As MouseEventArgs) _
        Handles txtGAY_YOTEI.MouseClick

        Me.txtGAY_YOTEI.SelectAll()

    End Sub

    Private Sub txtGAI_KEKKA_MouseClick(sender As Object, e As MouseEventArgs) _
        Handles txtGAI_KEKKA.MouseClick

        Me.txtGAI_KEKKA.SelectAll()

    End Sub

    Private Sub txtABS_TIME_S_MouseClick(sender As Object, e As MouseEventArgs) _
        Handles txtABS_TIME_S.MouseClick

        Me.txtABS_TIME_S.SelectAll()

    End Sub

    Private Sub txtWARI_CNT_MouseClick(sender As Object, e As MouseEventArgs) _
        Handles txtWARI_CNT.MouseClick

        Me.txtWARI_CNT.SelectAll()

    End Sub

    Private Sub txtWARI_DAY_MouseClick(sender As Object, e As MouseEventArgs) _
        Handles txtWARI_DAY.MouseClick

        Me.txtWARI_DAY.SelectAll()

    End Sub

End Class
