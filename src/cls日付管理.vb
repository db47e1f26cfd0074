'/*-------------------------------------------------------------------------------
'/*　機能説明 :   日付管理
'/*
'/*　機能詳細 :   開始日・終了日 (yyyymmdd) から、締日で区切った月度の範囲を求める
'/*               締日 0 または 31 以上は暦月 (1日～末日)、それ以外は
'/*               前月の締日の翌日～当月の締日 (締日が月の日数を超える月は末日)
'/*-------------------------------------------------------------------------------
Public Class cls日付管理

    '/* 入力 */
    Public mint週開始 As Integer        '週の開始曜日
    Public mint期首 As Integer          '期首月
    Public mint締日 As Integer          '締日
    Public mintStartDate As Integer     '開始日付 yyyymmdd
    Public mintEndDate As Integer       '終了日付 yyyymmdd

    '/* 出力 */
    Public mintStart月日付 As Integer   '開始日付の月度の初日 yyyymmdd
    Public mintEnd月日付 As Integer     '終了日付の月度の末日 yyyymmdd

    Private mdtmStart As Date
    Private mdtmEnd As Date

    '/* 開始日付・終了日付を日付にする。日付でないか、順が逆なら False */
    Public Function Fnc日付範囲取得() As Boolean
        ' Exact parsing needs eight digits forming a real calendar day, so a seven-digit value or
        ' a 31st in a 30-day month returns False.
        If Not Date.TryParseExact(CStr(mintStartDate), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, mdtmStart) Then Return False
        If Not Date.TryParseExact(CStr(mintEndDate), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, mdtmEnd) Then Return False
        ' Equal dates pass, so a one-day range is valid.
        Return mdtmStart <= mdtmEnd
    End Function

    '/* 開始日付の月度の初日から終了日付の月度の末日まで */
    Public Function Fnc年月範囲取得() As Boolean
        If Fnc日付範囲取得() = False Then Return False
        ' The start is worked out from the calendar month of the start date. For example, with 締日
        ' 20 it becomes the 21st of the previous month.
        mintStart月日付 = CInt(Format(Fnc締日付(mdtmStart.AddMonths(-1)).AddDays(1), "yyyyMMdd"))
        ' The end is the closing day of the end date's calendar month.
        mintEnd月日付 = CInt(Format(Fnc締日付(mdtmEnd), "yyyyMMdd"))
        Return True
    End Function

    '/* その月の締めの日 */
    Private Function Fnc締日付(ByVal dtmMonth As Date) As Date
        Dim intDays As Integer = Date.DaysInMonth(dtmMonth.Year, dtmMonth.Month)

        ' Values of 0 or below, 31 or above, or past the month's length fall back to month end.
        ' For example, 締日 30 in a 28-day month gives the 28th.
        If mint締日 <= 0 Or mint締日 >= 31 Or mint締日 > intDays Then
            Return New Date(dtmMonth.Year, dtmMonth.Month, intDays)
        End If
        Return New Date(dtmMonth.Year, dtmMonth.Month, mint締日)
    End Function

End Class
