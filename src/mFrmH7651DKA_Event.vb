' Handles edits in the MrsSIFT multi-row grid of mFrmH7651DKA. When a cell finishes validation,
' its text is normalised: codes are byte-trimmed, times become HH:MM and hours are rounded to half
' hours. The cell is then coloured white for zero, black otherwise, and red where it differs from
' the matching field of its DataRow in gdtbSIFTTR, and SubLine_Compute_Main and
' SubLine_Display_Main run with a flag chosen per column. The grid row index doubles as the
' gdtbSIFTTR row index. A rejected time sets gblnCellErr with the target row and cell, and the
' next Validated event only clears that flag; further helpers check times, search duplicate codes,
' toggle delete boxes, round hours and work out excess break.
Option Strict On

Imports GrapeCity.Win.MultiRow

Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    '========================================================================================
    'セットされたグリッドセルでValidate(入力完了)された場合の処理
    '========================================================================================
    Private Sub MrsSIFT_CellValidated(ByVal sender As Object, _
                       ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) _
                       Handles MrsSIFT.CellValidated

        Dim intRowIndex As Integer = e.RowIndex
        Dim dtrTR As System.Data.DataRow
        Dim strCellName As String = e.CellName
        Dim intTime As Integer

        ' When the previous Validated run rejected a time, this run does nothing except reset the
        ' flag, so no recalculation or recolouring happens for it.
        If gblnCellErr = True Then          '入力エラーならば抜ける(Validatingイベントを実行)
            gblnCellErr = False             'フラグを初期化
        Else
            ' The grid row index is used directly as the DataRow index, so the grid rows and
            ' gdtbSIFTTR rows must stay in the same order and count.
            dtrTR = gdtbSIFTTR.Rows(intRowIndex)

            'グリッドセルチェック
            Select Case strCellName
                Case "CD_TEXT"
                    ' The code text is passed through gFncバイトカット with a limit of 4. Recalculation
                    ' flag 1 then runs, position 101 sets the JOB_HOURS font, and the bottom area
                    ' is refreshed last.
                    MrsSIFT(intRowIndex, strCellName).Value = gFncバイトカット(CStr(MrsSIFT(intRowIndex, strCellName).Value), 4)
                    SubLine_Compute_Main(1, intRowIndex, dtrTR) '再計算 Flag
                    SubLine_Display_Main(101, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    SubLine_Display_Main(1, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Call Sub下部表示_Main()

                Case "CD_TEXT_J"
                    MrsSIFT(intRowIndex, strCellName).Value = gFncバイトカット(CStr(MrsSIFT(intRowIndex, strCellName).Value), 4)
                    SubLine_Compute_Main(2, intRowIndex, dtrTR) '再計算 Flag
                    SubLine_Display_Main(101, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    ' CD_TEXT_J recomputes with flag 2 and refreshes the whole row through
                    ' eSheet.WORK, whereas CD_TEXT uses flag 1.
                    SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Call Sub下部表示_Main()

                Case "SFLAG_J"
                    ' SFLAG_J runs two recalculations in sequence, flag 2 then flag 17. There is
                    ' no direct Sub下部表示_Main call because the eSheet.WORK display already ends
                    ' with one, as long as gblnCompute_Disp is True.
                    SubLine_Compute_Main(2, intRowIndex, dtrTR) '再計算 Flag
                    SubLine_Compute_Main(17, intRowIndex, dtrTR)
                    SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)


                Case "SK_TIME_J"
                    ' Colons are removed and Val reads the leading digits, so "8:30" and "0830"
                    ' both become 830. Text with no leading digits gives 0, which passes
                    ' FncTime_Check.
                    intTime = CInt(Val(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If FncTime_Check(intTime) = True Then
                        ' Format with "00:00" pads and puts the colon back, so 830 is shown as
                        ' 08:30 and 5 as 00:05.
                        MrsSIFT(intRowIndex, strCellName).Value = Format(intTime, "00:00")
                        ' A zero time is drawn white and any other black. The comparison with the
                        ' row below can then override either colour with red.
                        If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                        Else
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                        End If

                        ' Red marks a value that differs from the SK_TIME field when both are
                        ' compared as integers, e.g. the cell 08:30 (830) against a row value of
                        ' 800.
                        If CInt((dtrTR.Item("SK_TIME"))) <> CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Red
                        End If

                        ' Each time column passes its own flag to SubLine_Compute_Main (3 here, 4
                        ' to 8 for the following columns) before the eSheet.WORK redisplay.
                        SubLine_Compute_Main(3, intRowIndex, dtrTR) '再計算 Flag
                        SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Else
                        ' On a failed check the typed text is left as is and nothing is
                        ' recalculated. The row and cell name go into gintNextRow and
                        ' gstrNextCell, and the flag turns the next Validated event into a no-op.
                        gblnCellErr = True
                        gintNextRow = intRowIndex
                        gstrNextCell = "SK_TIME_J"
                    End If

                ' Same steps as SK_TIME_J, compared against BK1_ST and recalculated with flag 4.
                Case "BK1_ST_J"
                    intTime = CInt(Val(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If FncTime_Check(intTime) = True Then
                        MrsSIFT(intRowIndex, strCellName).Value = Format(intTime, "00:00")
                        If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                        Else
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                        End If

                        If CInt((dtrTR.Item("BK1_ST"))) <> CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Red
                        End If

                        SubLine_Compute_Main(4, intRowIndex, dtrTR) '再計算 Flag
                        SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Else
                        gblnCellErr = True
                        gintNextRow = intRowIndex
                        gstrNextCell = "BK1_ST_J"
                    End If

                ' Same steps as SK_TIME_J, compared against BK1_ED and recalculated with flag 5.
                Case "BK1_ED_J"
                    intTime = CInt(Val(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If FncTime_Check(intTime) = True Then
                        MrsSIFT(intRowIndex, strCellName).Value = Format(intTime, "00:00")
                        If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                        Else
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                        End If

                        If CInt((dtrTR.Item("BK1_ED"))) <> CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Red
                        End If

                        SubLine_Compute_Main(5, intRowIndex, dtrTR) '再計算 Flag
                        SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Else
                        gblnCellErr = True
                        gintNextRow = intRowIndex
                        gstrNextCell = "BK1_ED_J"
                    End If

                ' Same steps as SK_TIME_J, compared against BK2_ST and recalculated with flag 6.
                Case "BK2_ST_J"
                    intTime = CInt(Val(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If FncTime_Check(intTime) = True Then
                        MrsSIFT(intRowIndex, strCellName).Value = Format(intTime, "00:00")
                        If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                        Else
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                        End If

                        If CInt((dtrTR.Item("BK2_ST"))) <> CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Red
                        End If

                        SubLine_Compute_Main(6, intRowIndex, dtrTR) '再計算 Flag
                        SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Else
                        gblnCellErr = True
                        gintNextRow = intRowIndex
                        gstrNextCell = "BK2_ST_J"
                    End If

                ' Same steps as SK_TIME_J, compared against BK2_ED and recalculated with flag 7.
                Case "BK2_ED_J"
                    intTime = CInt(Val(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If FncTime_Check(intTime) = True Then
                        MrsSIFT(intRowIndex, strCellName).Value = Format(intTime, "00:00")
                        If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                        Else
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                        End If

                        If CInt((dtrTR.Item("BK2_ED"))) <> CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Red
                        End If

                        SubLine_Compute_Main(7, intRowIndex, dtrTR) '再計算 Flag
                        SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Else
                        gblnCellErr = True
                        gintNextRow = intRowIndex
                        gstrNextCell = "BK2_ED_J"
                    End If

                ' Same steps as SK_TIME_J, compared against TK_TIME and recalculated with flag 8.
                Case "TK_TIME_J"
                    intTime = CInt(Val(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If FncTime_Check(intTime) = True Then
                        MrsSIFT(intRowIndex, strCellName).Value = Format(intTime, "00:00")
                        If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                        Else
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                        End If

                        If CInt((dtrTR.Item("TK_TIME"))) <> CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) Then
                            MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Red
                        End If

                        SubLine_Compute_Main(8, intRowIndex, dtrTR) '再計算 Flag
                        SubLine_Display_Main(eSheet.WORK, intRowIndex, dtrTR)  '画面表示処理(項目変更)
                    Else
                        gblnCellErr = True
                        gintNextRow = intRowIndex
                        gstrNextCell = "TK_TIME_J"
                    End If

                Case "K_OVE_HOURS"
                    ' Only the colour is set here; the value is not reformatted and nothing is
                    ' recalculated. Text that is not numeric after removing colons makes CInt
                    ' throw.
                    If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If

                Case "JOB_HOURS"
                    ' The entered hours are rounded by FncHours_30_Get. For periods from 201802
                    ' on, 7.6 becomes 7.5 and 7.4 becomes 7.
                    MrsSIFT(intRowIndex, strCellName).Value = FncHours_30_Get(CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If

                    ' The red check runs only when 予定労働時間 is positive. The cell value is
                    ' multiplied by 100 before comparing, so 7.5 matches a row value of 750.
                    If CInt(dtrTR.Item("予定労働時間")) > 0 Then
                        If CInt(CDec(MrsSIFT(intRowIndex, "JOB_HOURS").Value) * 100) <> CInt(dtrTR.Item("予定労働時間")) Then
                            MrsSIFT(intRowIndex, "JOB_HOURS").Style.ForeColor = Color.Red
                        End If
                    End If

                Case "OVE_HOURS"
                    ' Rounded and coloured like JOB_HOURS, but no row comparison and no
                    ' recalculation follow.
                    MrsSIFT(intRowIndex, strCellName).Value = FncHours_30_Get(CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If

                Case "OVE_HOURS_S"
                    ' OVE_HOURS_S is not rounded. After colouring it triggers flag 12 and
                    ' refreshes the bottom area directly, without the eSheet.WORK redisplay.
                    If CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If

                    SubLine_Compute_Main(12, intRowIndex, dtrTR) '再計算 Flag hh
                    Call Sub下部表示_Main()

                Case "SOU_HOURS"
                    MrsSIFT(intRowIndex, strCellName).Value = FncHours_30_Get(CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")))
                    If CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If

                Case "SOU_HOURS_S"
                    ' Same path as OVE_HOURS_S, but with recalculation flag 14.
                    If CDec(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If

                    SubLine_Compute_Main(14, intRowIndex, dtrTR) '再計算 Flag hh
                    Call Sub下部表示_Main()

                Case "LAT_HOURS"
                    ' LAT_HOURS and EAR_HOURS, like K_OVE_HOURS, are only recoloured when
                    ' validated.
                    If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If

                Case "EAR_HOURS"
                    If CInt(Replace(CStr(MrsSIFT(intRowIndex, strCellName).Value), ":", "")) = 0 Then
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.White
                    Else
                        MrsSIFT(intRowIndex, strCellName).Style.ForeColor = Color.Black
                    End If


            End Select

        End If

    End Sub

    '==================================Validated==================================

    '========================================================================================
    'チェック関数
    '========================================================================================

    '時刻入力セルがValidatingイベントで行う書式チェック
    Private Function FncTime_Check(ByVal intTime As Integer) As Boolean

        ' Accepts HHMM integers from 0 to 2400 whose last two digits are at most 59. For example,
        ' 1830 passes, 1875 fails on the minutes, and 2430 and 2500 fail the range check.
        FncTime_Check = True

        If (intTime < 0) Or (intTime > 2400) Then
            FncTime_Check = False
        ElseIf ((intTime Mod 100) > 59) Then
            FncTime_Check = False
        End If

    End Function

    '勤怠CD重複チェック（レコードが存在した場合 falseを返す）
    Private Function SIFTMF_CD_Check(ByVal intRow As Integer, ByVal intCD As Integer) As Boolean

        Dim intChkRow As Integer
        Dim intChkCd As Integer

        ' Returns True unless another row that is not marked for deletion and has a nonzero CD
        ' carries the same code as intCD. The row at intRow is skipped, so a row never conflicts
        ' with itself.
        SIFTMF_CD_Check = True

        'SIFT全件チェック
        With MrsSIFT
            For intChkRow = 0 To .RowCount - 1
                If intChkRow = intRow Then
                Else
                    ' A checked box converts to -1 under CInt, so only rows whose box converts to
                    ' 0 take part.
                    If CInt(.Item(intChkRow, "chkDelete").Value) = 0 Then   '削除フラグオフ
                        intChkCd = CInt(.Item(intChkRow, "CD").Value)    '現在のコード
                        ' Rows with code 0 are ignored, so an intCD of 0 never reports a
                        ' duplicate.
                        If intChkCd = 0 Then
                        Else
                            If intCD = intChkCd Then '同じコードがある
                                SIFTMF_CD_Check = False
                                ' The search stops at the first match, and later rows are not
                                ' inspected.
                                Exit For
                            Else
                            End If
                        End If
                    End If
                End If
            Next
        End With

    End Function

    '==================================チェック関数==================================

    Private Sub MrsSIFT_CellContentClick(ByVal sender As Object, _
                                           ByVal e As GrapeCity.Win.MultiRow.CellEventArgs) _
                                           Handles MrsSIFT.CellContentClick

        Dim intRow As Integer = e.RowIndex
        Dim strCellName As String = e.CellName
        With MrsSIFT
            '削除チェックボックス
            If strCellName = "chkDelete" Then
                ' The box is flipped from its current value: 0 becomes True, and anything else
                ' becomes False, including True, which CInt turns into -1.
                If CInt(.Item(intRow, "chkDelete").Value) = 0 Then
                    .Item(intRow, "chkDelete").Value = True
                Else
                    .Item(intRow, "chkDelete").Value = False
                End If
            End If
        End With
    End Sub

    '========================================================================================
    '丸め関数
    '========================================================================================
    Private Function FncHours_30_Get(ByVal decData As Decimal) As Decimal

        Dim decFigure As Decimal
        Dim intData As Integer

        Dim blnMINUS As Boolean
        blnMINUS = False

        FncHours_30_Get = 0

        '符号の退避
        If decData < 0 Then
            ' The sign is removed here and restored at the end, so negatives round by magnitude:
            ' -2.7 becomes -2.5, not -3.
            blnMINUS = True
            decData = decData * -1
        End If

        ' Int truncates the absolute value to whole hours, e.g. 7.8 gives 7.
        intData = CInt(Int(decData))

        If decData = 0 Then
            FncHours_30_Get = 0

        ElseIf CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
            ' For periods before 201802, read from txtYYYYMM with the slashes removed, the
            ' fraction is simply dropped: 7.8 returns 7.
            FncHours_30_Get = CDec(intData)

            '###202802 - 20180201 追加
        Else
            ' Only the tenths digit decides the result. For 7.56, (7.56 Mod 1) * 10 = 5.6 and Int
            ' gives 5, so the result is 7.5. Hundredths are ignored, so 7.49 gives digit 4 and
            ' returns 7.
            decFigure = Int((decData Mod 1) * 10)

            Select Case decFigure
                Case 0, 1, 2, 3, 4
                    FncHours_30_Get = CDec(intData)
                Case 5, 6, 7, 8, 9
                    ' intData + 0.5 is a Double, and CDec turns it back into Decimal, so 3 + 0.5
                    ' returns 3.5.
                    FncHours_30_Get = CDec(intData + 0.5)
            End Select
        End If

        '符号の挿入
        If blnMINUS Then
            FncHours_30_Get = FncHours_30_Get * -1
        End If

    End Function

    '画面表示＆色変更処理（項目単位）
    '引数(intPos)   変更された位置
    '          (1)  SIFTMF
    '          (2)  SIFTTR
    Private Sub SubLine_Display_Main(ByVal intPos As Integer, ByVal intRow As Integer, ByRef RowTR As System.Data.DataRow)

        ' All display updates are skipped unless gblnCompute_Disp is True. Only intPos 101 and
        ' eSheet.WORK do anything; other values fall through.
        If gblnCompute_Disp = True Then

            With MrsSIFT

                Select Case intPos

                    ' Position 101 makes the JOB_HOURS font bold when 予定労働時間 differs from 結果労働時間
                    ' and regular when they are equal.
                    Case 101
                        Dim fntBold As Font
                        Dim fntRegular As Font
                        Dim celCell As Cell
                        Dim fntBase As Font

                        celCell = .Item(intRow, "JOB_HOURS")
                        fntBase = celCell.InheritedStyle.Font
                        ' Both fonts are built from the inherited font, so family and size are
                        ' kept. The one not assigned to the cell style is disposed straight away,
                        ' and the assigned one stays with the style.
                        fntBold = New Font(fntBase, FontStyle.Bold)
                        fntRegular = New Font(fntBase, FontStyle.Regular)


                        If CInt(RowTR.Item("予定労働時間")) <> CInt(RowTR.Item("結果労働時間")) Then
                            celCell.Style.Font = fntBold
                            fntRegular.Dispose()
                        Else
                            celCell.Style.Font = fntRegular
                            fntBold.Dispose()
                        End If

                    Case eSheet.WORK
                        ' The six row routines run in this fixed order, and the bottom area is
                        ' refreshed only after all of them have finished.
                        Sub休憩超(intRow, RowTR)
                        Sub超過(intRow, RowTR)
                        Sub相殺(intRow, RowTR)
                        Sub労働計(intRow, RowTR)
                        Sub遅刻(intRow, RowTR)
                        Sub早退(intRow, RowTR)
                        Call Sub下部表示_Main()
                End Select

            End With
        End If
    End Sub

#Region "再計算処理 & 計算クラス呼び出し & East"

    '休憩超過
    Private Sub Sub休憩超(ByVal intRow As Integer, ByVal RowTR As System.Data.DataRow)


        With MrsSIFT
            ' Excess break is the break minutes above the standard, written both to the
            ' K_OVE_HOURS cell and to 休憩超過 in the DataRow. For example, 75 against a standard of
            ' 60 gives 15, while 45 against 60 gives 0, never a negative value.
            If CInt(RowTR.Item("休憩分")) > CInt(RowTR.Item("休憩標準")) Then
                ' The cell receives a string from Format and its colour is left unchanged. The
                ' white/black rule for K_OVE_HOURS is applied only when that cell is validated.
                .Item(intRow, "K_OVE_HOURS").Value = Format(CInt(RowTR.Item("休憩分")) - CInt(RowTR.Item("休憩標準")), "0")
                RowTR.Item("休憩超過") = Format(CInt(RowTR.Item("休憩分")) - CInt(RowTR.Item("休憩標準")), "0")
            Else
                .Item(intRow, "K_OVE_HOURS").Value = "0"
                RowTR.Item("休憩超過") = 0
            End If

        End With

    End Sub

#End Region   '再計算処理 & 計算クラス呼び出し & East

End Class
