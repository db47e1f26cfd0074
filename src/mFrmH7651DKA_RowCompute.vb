' Recomputes the time figures for one shift row and keeps a cell row of the MrsSIFT grid in step
' with a DataRow (RowTR). SubLine_Compute_Main uses the position passed in to choose which
' calculations run and in what order. The calculations share data only through RowTR columns, so a
' later step reads what an earlier one wrote: 休憩分 and 結果労働時間 feed 休憩標準, 早出分 and 遅刻分 feed the
' offset and hour totals, and 相殺分 and 休憩超過相殺 feed 労働計. Shift codes pass through gFncバイトカット and are
' looked up by key in gdtbSIFTMF to get the standard start and standard hours. For months before
' 201802 in txtYYYYMM, minutes become whole hours; from 201802 they become half hours.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.MultiRow

Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    '複数行変数宣言

    Private Sub Sub労働計(ByVal intRow As Integer, ByVal RowTR As DataRow)
        ' Sets JOB_HOURS on the grid and 労働計 on the row. SFLAG_J values 2, 4 and 5 (Case 3, 5 and
        ' 6 after adding 1) give a fixed 6 or 8 hours, and any other flag works the hours out from
        ' minutes. The grid text subtracts 休憩超過相殺 while 労働計 subtracts 相殺分, so the two results
        ' differ whenever those columns hold different values.
        Select Case CInt(MrsSIFT(intRow, "SFLAG_J").Value) + 1
            Case 3
                MrsSIFT(intRow, "JOB_HOURS").Value = "6"
                RowTR("労働計") = 6
            Case 5, 6
                MrsSIFT(intRow, "JOB_HOURS").Value = "8"
                RowTR("労働計") = 8
            Case Else
                ' Before 201802 each part is floored to whole hours on its own: 勤務分 540, 休憩標準 60,
                ' offsets 0 and 早出分 45 give Int(480/60) = 8 plus Int(45/60) = 0, shown as "8".
                If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
                    MrsSIFT(intRow, "JOB_HOURS").Value = Format(CDbl(Int((CInt(RowTR("勤務分")) - CInt(RowTR("休憩標準")) - (CDec(RowTR("休憩超過相殺")) * 60)) / 60)) + Int(CInt(RowTR("早出分")) / 60), "0")
                    RowTR("労働計") = CDbl(Int((CInt(RowTR("勤務分")) - CInt(RowTR("休憩標準")) - (CDec(RowTR("相殺分")) * 60)) / 60)) + Int(CInt(RowTR("早出分")) / 60)
                Else
                    ' From 201802 each part is floored to a half hour, so the same row gives
                    ' Int(480/30)/2 = 8 plus Int(45/30)/2 = 0.5, shown as "8.5"; an offset of 0.5
                    ' removes 30 minutes before the division.
                    MrsSIFT(intRow, "JOB_HOURS").Value = Format(CDbl(Int((CInt(RowTR("勤務分")) - CInt(RowTR("休憩標準")) - (CDec(RowTR("休憩超過相殺")) * 60)) / 30) / 2) + (Int(CInt(RowTR("早出分")) / 30) / 2), "0.0")
                    RowTR("労働計") = CDbl(Int((CInt(RowTR("勤務分")) - CInt(RowTR("休憩標準")) - (CDec(RowTR("相殺分")) * 60)) / 30) / 2) + (Int(CInt(RowTR("早出分")) / 30) / 2)
                End If
        End Select

        ' Compares the result with the planned hours, which use a scale of hundreds per hour (600,
        ' 800), so JOB_HOURS is multiplied by 100 first ("8.5" becomes 850). A plan of 0 skips the
        ' check, and a mismatch turns the cell text red.
        If CInt(RowTR("予定労働時間")) > 0 Then
            If CInt(CDec(MrsSIFT(intRow, "JOB_HOURS").Value) * 100) <> CInt(RowTR("予定労働時間")) Then
                MrsSIFT(intRow, "JOB_HOURS").Style.ForeColor = Color.Red
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills OVE_HOURS from early-start and overtime minutes, each floored separately. 早出分 45 and
    ''' 残業分 50 give 0 before 201802 and 0.5 + 0.5 = "1.0" after, not the 1.5 that their 95-minute
    ''' sum would give.
    ''' </summary>
    Private Sub Sub超過(ByVal intRow As Integer, ByVal RowTR As DataRow)
        If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
            MrsSIFT(intRow, "OVE_HOURS").Value = Format(CDbl(Int(CInt(RowTR("早出分")) / 60) + Int(CInt(RowTR("残業分")) / 60)), "0")
        Else
            MrsSIFT(intRow, "OVE_HOURS").Value = Format(CDbl((Int(CInt(RowTR("早出分")) / 30) / 2) + (Int(CInt(RowTR("残業分")) / 30) / 2)), "0.0")
        End If
    End Sub

    ''' <summary>
    ''' Recomputes offset hours for the actual code CD_TEXT_J. Everything is reset first, so a
    ''' one-character code, or a second character other than 2, 6 or 8, leaves SOU_HOURS at "0.0"
    ''' and both offset columns at 0. Unlike the other sums, these minutes are rounded up: (x+59)/60
    ''' to whole hours, or (x+29)/30 then halved from 201802. Consumed minutes are zeroed on RowTR,
    ''' so Sub遅刻, Sub早退 and Sub労働計 see the offset values only if they run after this.
    ''' </summary>
    Private Sub Sub相殺(ByVal intRow As Integer, ByVal RowTR As DataRow)
        Dim strCDTEXT As String, strKIND As String

        strCDTEXT = Trim(CStr(MrsSIFT(intRow, "CD_TEXT_J").Value))
        MrsSIFT(intRow, "SOU_HOURS").Value = "0.0"
        RowTR("相殺分") = 0         '10.0.1.0
        RowTR("休憩超過相殺") = 0
        If Len(strCDTEXT) = 1 Then
        Else
            strKIND = Mid(strCDTEXT, 2, 1)
            Select Case strKIND
                ' Kind 2 offsets only break overrun: 休憩超過 of 10 minutes gives 1 hour before 201802
                ' and Int(39/30)/2 = 0.5 after. The same amount goes to 休憩超過相殺, the overrun is
                ' cleared, and K_OVE_HOURS shows 0.
                Case "2"
                    If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
                        MrsSIFT(intRow, "SOU_HOURS").Value = Format(Int((CInt(RowTR("休憩超過")) + 59) / 60), "0")
                        RowTR("相殺分") = Format(Int((CInt(RowTR("休憩超過")) + 59) / 60), "0")
                    Else
                        MrsSIFT(intRow, "SOU_HOURS").Value = Format((Int((CInt(RowTR("休憩超過")) + 29) / 30) / 2), "0.0")
                        RowTR("相殺分") = Format((Int((CInt(RowTR("休憩超過")) + 29) / 30) / 2), "0.0")
                    End If

                    If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
                        RowTR("休憩超過相殺") = Format(Int((CInt(RowTR("休憩超過")) + 59) / 60), "0")
                    Else
                        RowTR("休憩超過相殺") = Format((Int((CInt(RowTR("休憩超過")) + 29) / 30) / 2), "0.0")
                    End If

                    RowTR("休憩超過") = 0
                    MrsSIFT(intRow, "K_OVE_HOURS").Value = "0"

                ' Kind 6 offsets lateness, early leave and break overrun together, each rounded up
                ' on its own, so 7 late minutes and 10 overrun minutes give 0.5 + 0.5 = 1.0 after
                ' 201802. 休憩超過相殺 receives only the overrun share, which is the figure Sub労働計
                ' subtracts for the grid text.
                Case "6"
                    If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
                        MrsSIFT(intRow, "SOU_HOURS").Value = Format((Int((CInt(RowTR("遅刻分")) + 59) / 60) + Int((CInt(RowTR("早退分")) + 59) / 60) + Int((CInt(RowTR("休憩超過")) + 59) / 60)), "0")
                        RowTR("相殺分") = Format((Int((CInt(RowTR("遅刻分")) + 59) / 60) + Int((CInt(RowTR("早退分")) + 59) / 60) + Int((CInt(RowTR("休憩超過")) + 59) / 60)), "0")
                    Else
                        MrsSIFT(intRow, "SOU_HOURS").Value = Format(((Int((CInt(RowTR("遅刻分")) + 29) / 30) / 2 + Int((CInt(RowTR("早退分")) + 29) / 30) / 2 + Int((CInt(RowTR("休憩超過")) + 29) / 30) / 2)), "0.0")
                        RowTR("相殺分") = Format(((Int((CInt(RowTR("遅刻分")) + 29) / 30) / 2 + Int((CInt(RowTR("早退分")) + 29) / 30) / 2 + Int((CInt(RowTR("休憩超過")) + 29) / 30) / 2)), "0.0")
                    End If

                    If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
                        RowTR("休憩超過相殺") = Format(Int((CInt(RowTR("休憩超過")) + 59) / 60), "0")
                    Else
                        RowTR("休憩超過相殺") = Format((Int((CInt(RowTR("休憩超過")) + 29) / 30) / 2), "0.0")
                    End If

                    RowTR("休憩超過") = 0
                    RowTR("遅刻分") = 0
                    RowTR("早退分") = 0
                    MrsSIFT(intRow, "K_OVE_HOURS").Value = "0"

                ' Kind 8 offsets lateness and early leave only. 休憩超過相殺 stays at 0 from the reset,
                ' and 休憩超過 and K_OVE_HOURS are not touched.
                Case "8"
                    If CInt(Replace(txtYYYYMM.Text, "/", "")) < 201802 Then
                        MrsSIFT(intRow, "SOU_HOURS").Value = Format((Int((CInt(RowTR("遅刻分")) + 59) / 60) + Int((CInt(RowTR("早退分")) + 59) / 60)), "0")
                        RowTR("相殺分") = Format((Int((CInt(RowTR("遅刻分")) + 59) / 60) + Int((CInt(RowTR("早退分")) + 59) / 60)), "0")
                    Else
                        MrsSIFT(intRow, "SOU_HOURS").Value = Format(((Int((CInt(RowTR("遅刻分")) + 29) / 30) / 2 + Int((CInt(RowTR("早退分")) + 29) / 30) / 2)), "0.0")
                        RowTR("相殺分") = Format(((Int((CInt(RowTR("遅刻分")) + 29) / 30) / 2 + Int((CInt(RowTR("早退分")) + 29) / 30) / 2)), "0.0")
                    End If

                    RowTR("遅刻分") = 0
                    RowTR("早退分") = 0
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shows lateness as raw minutes, not hours, read from 遅刻分 as it currently stands, so after a
    ''' kind 6 or 8 offset it shows 0.
    ''' </summary>
    Private Sub Sub遅刻(ByVal intRow As Integer, ByVal RowTR As DataRow)
        MrsSIFT(intRow, "LAT_HOURS").Value = Format(CInt(RowTR("遅刻分")), "0")
    End Sub

    ''' <summary>
    ''' Shows early leave as raw minutes read from 早退分, which is 0 after a kind 6 or 8 offset.
    ''' </summary>
    Private Sub Sub早退(ByVal intRow As Integer, ByVal RowTR As DataRow)
        MrsSIFT(intRow, "EAR_HOURS").Value = Format(CInt(RowTR("早退分")), "0")
    End Sub

    ''' <summary>
    ''' intPos selects which recalculations run, and positions not listed change nothing. Nothing
    ''' runs while gblnCompute_Disp is False.
    ''' </summary>
    Private Sub SubLine_Compute_Main(ByVal intPos As Integer, ByVal intRow As Integer, ByRef RowTR As DataRow)
        'コンピュータ
        If gblnCompute_Disp = False Then Exit Sub
        ' Order inside each case matters because 休憩標準 reads 休憩分 and 結果労働時間. Case 2 computes both
        ' first, while Cases 3 and 8 use whatever those columns already hold. Cases 4 to 7 run the
        ' same steps. RowTR is a reference type, so every callee writes to the same row whether it
        ' is passed ByRef or ByVal.
        Select Case intPos
            Case 1
                Sub予定労働時間(intRow, RowTR)
            Case 2
                Sub結果労働時間(intRow, RowTR)
                Sub休憩分(intRow, RowTR)
                Sub勤務分(intRow, RowTR)
                Sub休憩標準(intRow, RowTR)
                Sub早出遅刻分(intRow, RowTR)    'バイトカットに伴い追加
                Sub残業早退分(intRow, RowTR)    'バイトカットに伴い追加
                Sub結果休(intRow, RowTR)        'バイトカットに伴い追加
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_ADD
            Case 3
                Sub勤務分(intRow, RowTR)
                Sub休憩標準(intRow, RowTR)
                Sub早出遅刻分(intRow, RowTR)    'バイトカットに伴い追加
                Sub残業早退分(intRow, RowTR)    'バイトカットに伴い追加
                Sub欠勤日数(intRow, RowTR)      'バイトカットに伴い追加
                Sub結果休(intRow, RowTR)        'バイトカットに伴い追加
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_ADD
            Case 4
                Sub休憩分(intRow, RowTR)
                Sub休憩標準(intRow, RowTR)
                Sub欠勤日数(intRow, RowTR)      'バイトカットに伴い追加
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_ADD
                Sub早出遅刻分(intRow, RowTR)    'バイトカットに伴い追加
                Sub残業早退分(intRow, RowTR)    'バイトカットに伴い追加
            Case 5
                Sub休憩分(intRow, RowTR)
                Sub休憩標準(intRow, RowTR)
                Sub欠勤日数(intRow, RowTR)      'バイトカットに伴い追加
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_ADD
                Sub早出遅刻分(intRow, RowTR)    'バイトカットに伴い追加
                Sub残業早退分(intRow, RowTR)    'バイトカットに伴い追加
            Case 6
                Sub休憩分(intRow, RowTR)
                Sub休憩標準(intRow, RowTR)
                Sub欠勤日数(intRow, RowTR)      'バイトカットに伴い追加
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_ADD
                Sub早出遅刻分(intRow, RowTR)    'バイトカットに伴い追加
                Sub残業早退分(intRow, RowTR)    'バイトカットに伴い追加
            Case 7
                Sub休憩分(intRow, RowTR)
                Sub休憩標準(intRow, RowTR)
                Sub欠勤日数(intRow, RowTR)      'バイトカットに伴い追加
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_ADD
                Sub早出遅刻分(intRow, RowTR)    'バイトカットに伴い追加
                Sub残業早退分(intRow, RowTR)    'バイトカットに伴い追加
            Case 8
                Sub勤務分(intRow, RowTR)
                Sub休憩標準(intRow, RowTR)
                Sub早出遅刻分(intRow, RowTR)    'バイトカットに伴い追加
                Sub残業早退分(intRow, RowTR)    'バイトカットに伴い追加
                Sub欠勤日数(intRow, RowTR)      'バイトカットに伴い追加
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_ADD
            Case 12         '超過入力_UPD
                Sub超過入力(intRow, RowTR)
            Case 14         '相殺入力_UPD
                Sub相殺入力(intRow, RowTR)
            Case 17         '年休記号_UPD
                Sub区分(intRow, RowTR)
                sub内勤時間(intRow, RowTR)      '実績時間はFlagにかかわらず表示する_UPD
        End Select
    End Sub

    ''' <summary>
    ''' Derives the planned hours from the planned code CD_TEXT after clearing both outputs. A blank
    ''' code marks a planned day off (予定休 = 1) with 0 hours, 外勤 and 出Ⅰ/出Ⅱ have fixed values, and any
    ''' other code is looked up through gFncバイトカット. An empty result, or a code absent from
    ''' gdtbSIFTMF, yields 0. Rows.Find with a one-element key needs gdtbSIFTMF to have a
    ''' single-column primary key.
    ''' </summary>
    Private Sub Sub予定労働時間(ByVal intRow As Integer, ByVal RowTR As DataRow)
        Dim strCDTEXT As String, strCDTEXTh As String
        Dim strKey(0) As Object
        Dim RowMF As DataRow

        strCDTEXT = Trim(CStr(MrsSIFT(intRow, "CD_TEXT").Value))
        RowTR("予定休") = 0
        RowTR("予定労働時間") = 0
        Select Case strCDTEXT
            Case ""
                RowTR("予定休") = 1
            Case "外勤"
                '不明
                RowTR("予定労働時間") = 600
            Case "出Ⅰ", "出Ⅱ"
                '不明
                RowTR("予定労働時間") = 800
            Case Else
                strCDTEXTh = gFncバイトカット(strCDTEXT, 1)    'バイトカットに伴い追加
                If strCDTEXTh = "" Then     'バイトカットに伴い追加
                    RowTR("予定労働時間") = 0
                Else
                    strKey(0) = strCDTEXTh      'バイトカットに伴い追加
                    RowMF = gdtbSIFTMF.Rows.Find(strKey)
                    If RowMF Is Nothing Then
                        RowTR("予定労働時間") = 0
                    Else
                        RowTR("予定労働時間") = CInt(RowMF("STD_TIME"))
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Does the same lookup for the actual code CD_TEXT_J and stores the result in 結果労働時間, which
    ''' 休憩標準 later reads. A blank code and 休日 both give 0, and no day-off flag is set here.
    ''' </summary>
    Private Sub Sub結果労働時間(ByVal intRow As Integer, ByVal RowTR As DataRow)
        Dim strKey(0) As Object
        Dim RowMF As DataRow
        Dim strCDTEXT_J As String, strCDTEXT_Jh As String 'バイトカットに伴い追加

        strCDTEXT_J = Trim(CStr(MrsSIFT(intRow, "CD_TEXT_J").Value))
        RowTR("結果労働時間") = 0
        Select Case strCDTEXT_J
            Case ""
            Case "外勤"
                '不明
                RowTR("結果労働時間") = 600
            Case "出Ⅰ", "出Ⅱ"
                '不明
                RowTR("結果労働時間") = 800
            Case "休日", ""
                RowTR("結果労働時間") = 0
            Case Else
                strCDTEXT_Jh = gFncバイトカット(strCDTEXT_J, 1)    'バイトカットに伴い追加
                If strCDTEXT_Jh = "" Then     'バイトカットに伴い追加
                    RowTR("結果労働時間") = 0
                Else
                    strKey(0) = strCDTEXT_Jh      'バイトカットに伴い追加
                    RowMF = gdtbSIFTMF.Rows.Find(strKey)
                    If RowMF Is Nothing Then
                        RowTR("結果労働時間") = 0
                    Else
                        RowTR("結果労働時間") = CInt(RowMF("STD_TIME"))
                    End If
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Break minutes are the sum of both actual break intervals, so 12:00–13:00 and 15:00–15:15
    ''' give 75. All four cells must convert to a date; a break with equal start and end adds 0, and
    ''' an end before its start subtracts.
    ''' </summary>
    Private Sub Sub休憩分(ByVal intRow As Integer, ByVal RowTR As DataRow)
        Dim DtKの1_SJ As DateTime, DtKの1_EJ As DateTime, DtKの2_SJ As DateTime, DtKの2_EJ As DateTime

        DtKの1_SJ = CDate(MrsSIFT(intRow, "BK1_ST_J").Value)
        DtKの1_EJ = CDate(MrsSIFT(intRow, "BK1_ED_J").Value)
        DtKの2_SJ = CDate(MrsSIFT(intRow, "BK2_ST_J").Value)
        DtKの2_EJ = CDate(MrsSIFT(intRow, "BK2_ED_J").Value)

        RowTR("休憩分") = DateDiff("n", DtKの1_SJ, DtKの1_EJ) + DateDiff("n", DtKの2_SJ, DtKの2_EJ)
    End Sub

    ''' <summary>
    ''' Work minutes run from the actual start to the actual finish TK_TIME_J, but an early start is
    ''' clamped to the master start SK_TIME so that early minutes are left to 早出分. With a 09:00
    ''' standard start and an 18:00 finish, starting at 08:40 gives 540 and starting at 09:10 gives
    ''' 530. A missing code or master row leaves 0.
    ''' </summary>
    Private Sub Sub勤務分(ByVal intRow As Integer, ByVal RowTR As DataRow)
        Dim DtKIHON_S As DateTime, DtKSTIME_J As DateTime, DtKTTIME_J As DateTime
        Dim strKey(0) As Object
        Dim RowMF As DataRow
        Dim strCDTEXT_J As String, strCDTEXT_Jh As String    'バイトカットに伴い追加

        strCDTEXT_J = Trim(CStr(MrsSIFT(intRow, "CD_TEXT_J").Value))
        DtKSTIME_J = CDate(MrsSIFT(intRow, "SK_TIME_J").Value)
        DtKTTIME_J = CDate(MrsSIFT(intRow, "TK_TIME_J").Value)

        RowTR("勤務分") = 0
        strCDTEXT_Jh = gFncバイトカット(strCDTEXT_J, 1)     'バイトカットに伴い追加
        If strCDTEXT_Jh = "" Then                           'バイトカットに伴い追加
            RowTR("勤務分") = 0                             'バイトカットに伴い追加
        Else                                                'バイトカットに伴い追加
            strKey(0) = strCDTEXT_Jh                        'バイトカットに伴い追加
            RowMF = gdtbSIFTMF.Rows.Find(strKey)
            If RowMF Is Nothing Then
                RowTR("勤務分") = 0
            Else
                ' The master start becomes a time by formatting it with "00:00" and parsing the
                ' result, and the comparison with the grid time relies on both values having the
                ' same date part.
                DtKIHON_S = CDate(Format(RowMF("SK_TIME"), "00:00"))    ' 遅刻休憩があれば休憩に変わり、勤務が長く変わるため
                If DtKSTIME_J < DtKIHON_S Then
                    RowTR("勤務分") = DateDiff("n", DtKIHON_S, DtKTTIME_J)
                Else
                    RowTR("勤務分") = DateDiff("n", DtKSTIME_J, DtKTTIME_J)
                End If

            End If
        End If        'バイトカットに伴い追加
    End Sub

    ''' <summary>
    ''' The standard break is set only when a break was taken (休憩分 &gt; 0) and the code has a master
    ''' row; otherwise it stays 0.
    ''' </summary>
    Private Sub Sub休憩標準(ByVal intRow As Integer, ByVal RowTR As DataRow)
        Dim strKey(0) As Object
        Dim RowMF As DataRow
        Dim strCDTEXT_J As String, strCDTEXT_Jh As String    'バイトカットに伴い追加
        Dim intWwork As Integer

        strCDTEXT_J = Trim(CStr(MrsSIFT(intRow, "CD_TEXT_J").Value))
        RowTR("休憩標準") = 0
        If CInt(RowTR("休憩分")) > 0 Then
            strCDTEXT_Jh = gFncバイトカット(strCDTEXT_J, 1)     'バイトカットに伴い追加
            If strCDTEXT_Jh = "" Then                           'バイトカットに伴い追加
                RowTR("休憩標準") = 0                             'バイトカットに伴い追加
            Else                                                'バイトカットに伴い追加
                strKey(0) = strCDTEXT_Jh                        'バイトカットに伴い追加
                RowMF = gdtbSIFTMF.Rows.Find(strKey)
                If RowMF Is Nothing Then
                    RowTR("休憩標準") = 0
                Else
                    ' 結果労働時間 is divided by 100 and rounded by CInt, which rounds halves to even.
                    ' So 750 gives 8, then 480 minutes, then 90; 650 gives 6, then 360, then 60;
                    ' and 700 gives 420, then 90.
                    intWwork = CInt(CInt(RowTR("結果労働時間")) / 100) * 60

                    If intWwork >= 420 Then
                        RowTR("休憩標準") = 90
                    Else
                        RowTR("休憩標準") = 60
                    End If

                    ' A code whose first character is a lowercase "v" always gets 60, overriding
                    ' the hours rule above.
                    If strCDTEXT_J.Substring(0, 1) = "v" Then              '2017/11/23 追記
                        RowTR("休憩標準") = 60
                    End If

                End If
            End If        'バイトカットに伴い追加
        End If
    End Sub

    ''' <summary>
    ''' Splits the gap between the actual start and the master start into early minutes or late
    ''' minutes, never both. With a 09:00 standard start, arriving at 08:30 gives 早出分 30 and
    ''' arriving at 09:07 gives 遅刻分 7. Both are reset first, so a missing code or master row leaves
    ''' 0 in each. These values feed Sub相殺, Sub超過 and Sub労働計.
    ''' </summary>
    Private Sub Sub早出遅刻分(ByVal intRow As Integer, ByVal RowTR As DataRow)
        Dim DtKIHON_S As DateTime, DtKSTIME_J As DateTime
        Dim strKey(0) As Object
        Dim RowMF As DataRow
        Dim strCDTEXT_J As String, strCDTEXT_Jh As String    'バイトカットに伴い追加

        DtKSTIME_J = CDate(MrsSIFT(intRow, "SK_TIME_J").Value)
        strCDTEXT_J = Trim(CStr(MrsSIFT(intRow, "CD_TEXT_J").Value))
        RowTR("早出分") = 0
        RowTR("遅刻分") = 0

        strCDTEXT_Jh = gFncバイトカット(strCDTEXT_J, 1)     'バイトカットに伴い追加
        If strCDTEXT_Jh = "" Then                           'バイトカットに伴い追加
            RowTR("早出分") = 0                             'バイトカットに伴い追加
            RowTR("遅刻分") = 0                             'バイトカットに伴い追加
        Else                                                'バイトカットに伴い追加
            strKey(0) = strCDTEXT_Jh                        'バイトカットに伴い追加
            RowMF = gdtbSIFTMF.Rows.Find(strKey)
            If RowMF Is Nothing Then
                RowTR("早出分") = 0
                RowTR("遅刻分") = 0
            Else
                DtKIHON_S = CDate(Format(RowMF("SK_TIME"), "00:00"))    ' 遅刻休憩があれば休憩に変わり、勤務が長く変わるため
                If DtKSTIME_J = DtKIHON_S Then              'バイトカットに伴い追加
                    RowTR("早出分") = 0                     'バイトカットに伴い追加
                    RowTR("遅刻分") = 0                     'バイトカットに伴い追加
                ElseIf DtKSTIME_J < DtKIHON_S Then          'バイトカットに伴い追加
                    RowTR("早出分") = DateDiff("n", DtKSTIME_J, DtKIHON_S)
                    RowTR("遅刻分") = 0                     'バイトカットに伴い追加
                Else                                        'バイトカットに伴い追加
                    RowTR("早出分") = 0                     'バイトカットに伴い追加
                    RowTR("遅刻分") = DateDiff("n", DtKIHON_S, DtKSTIME_J)
                End If                                      'バイトカットに伴い追加
            End If
        End If        'バイトカットに伴い追加
    End Sub

End Class
