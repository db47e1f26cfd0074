' Stand-in for NnsTextBox (NnsTextBox.NnsTextBox), the input text box library of the program's
' maker that no registry serves. Written from how the form's designer files set it up: only the
' Nns properties they set, doing what their names say.

Namespace Global.NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        '/* 入力できる文字 */
        Public Enum CHAR_MODE
            Standard
            HANKAKU
            Num
        End Enum

        '/* 値の種類 (The designer's NUMBER is the same name as Number in Visual Basic.) */
        Public Enum USE_MODE
            Standard
            Num
            Number
            Ym
        End Enum

        Private Shared ReadOnly Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Public Property NnsCharMode As CHAR_MODE = CHAR_MODE.Standard
        Public Property NnsMode As USE_MODE = USE_MODE.Standard
        ''' <summary>Places allowed after the point; 0 allows no point in the numeric modes.</summary>
        Public Property NnsDecimal As Integer = 0
        ''' <summary>Put in the box when it is left empty.</summary>
        Public Property NnsDefault As String = ""
        ''' <summary>True while the value last checked on leaving was refused.</summary>
        Public Property NnsErrValue As Boolean = False
        ''' <summary>Check the value when the box is left.</summary>
        Public Property NnsExitCheck As Boolean = False
        ''' <summary>Format a good Num, Number or Ym value is written back in.</summary>
        Public Property NnsFormat As String = ""
        ''' <summary>Shift_JIS bytes allowed, counted before the point where NnsDecimal is above 0; 0 is no bound.</summary>
        Public Property NnsMaxByte As Integer = 0
        Public Property NnsMaxValue As Decimal = 0
        Public Property NnsMinValue As Decimal = 0
        ''' <summary>Shown when the value is refused on leaving.</summary>
        Public Property NnsMsg As String = ""
        ''' <summary>Enter moves to the next control.</summary>
        Public Property NnsNextFocus As Boolean = False
        ''' <summary>When not empty, only these characters can be typed.</summary>
        Public Property NnsOnlyChar As String = ""
        ''' <summary>Select the text when the box is entered.</summary>
        Public Property NnsSelAll As Boolean = False
        ''' <summary>A minus can be typed in the numeric modes.</summary>
        Public Property Nnsﾏｲﾅｽ As Boolean = False

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.Handled Then Exit Sub
            If e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None AndAlso NnsNextFocus Then
                e.Handled = True
                e.SuppressKeyPress = True
                Dim frm As Form = FindForm()
                If frm IsNot Nothing Then frm.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) Then Exit Sub

            '/* 入力後の文字列で判定する */
            Dim strNew As String = Text.Substring(0, SelectionStart) & e.KeyChar & Text.Substring(SelectionStart + SelectionLength)
            If Not fnc入力可(strNew) Then e.Handled = True
        End Sub

        ''' <summary>True when the text could be the result of typing under the Nns settings.</summary>
        Private Function fnc入力可(ByVal strNew As String) As Boolean
            Dim ch As Char
            Dim strBytes As String = strNew

            For Each ch In strNew
                If NnsOnlyChar <> "" AndAlso NnsOnlyChar.IndexOf(ch) < 0 Then Return False
                If NnsCharMode = CHAR_MODE.HANKAKU AndAlso Shift_JIS.GetByteCount(ch.ToString()) > 1 Then Return False
            Next

            If NnsMode = USE_MODE.Ym Then
                For Each ch In strNew
                    If "0123456789/".IndexOf(ch) < 0 Then Return False
                Next
            ElseIf NnsMode = USE_MODE.Num OrElse NnsMode = USE_MODE.Number OrElse NnsCharMode = CHAR_MODE.Num Then
                Dim strPattern As String = "^" & If(Nnsﾏｲﾅｽ, "-?", "") & "[0-9]*"
                If NnsDecimal > 0 Then strPattern &= "(\.[0-9]{0," & NnsDecimal & "})?"
                If Not System.Text.RegularExpressions.Regex.IsMatch(strNew, strPattern & "$") Then Return False
            End If

            '/* 小数のある項目は整数部のバイト数 */
            If NnsDecimal > 0 Then
                strBytes = strBytes.Split("."c)(0).TrimStart("-"c)
            End If
            If NnsMaxByte > 0 AndAlso Shift_JIS.GetByteCount(strBytes) > NnsMaxByte Then Return False

            Return True
        End Function

        Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
            '/* ReadOnly の項目は入力されないので見ない */
            If NnsExitCheck AndAlso Not Me.ReadOnly AndAlso Not fnc終了チェック() Then
                NnsErrValue = True
                MessageBox.Show(NnsMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                e.Cancel = True
                SelectAll()
            Else
                NnsErrValue = False
            End If
            MyBase.OnValidating(e)
        End Sub

        ''' <summary>Checks the value on leaving and writes a good one back in NnsFormat.</summary>
        Private Function fnc終了チェック() As Boolean
            Dim decValue As Decimal

            If Text = "" Then Text = NnsDefault
            If Text.Trim() = "" Then Return True

            Select Case NnsMode
                Case USE_MODE.Num, USE_MODE.Number
                    If Not Decimal.TryParse(Text, System.Globalization.NumberStyles.AllowLeadingSign Or System.Globalization.NumberStyles.AllowDecimalPoint, System.Globalization.CultureInfo.InvariantCulture, decValue) Then Return False
                    If decValue < NnsMinValue OrElse decValue > NnsMaxValue Then Return False

                Case USE_MODE.Ym
                    '/* 2026/11 も 202611 も可 */
                    Dim strYm As String = Text.Replace("/", "")
                    If Not System.Text.RegularExpressions.Regex.IsMatch(strYm, "^[0-9]{6}$") Then Return False
                    If Text.Contains("/") AndAlso Text <> strYm.Substring(0, 4) & "/" & strYm.Substring(4) Then Return False
                    decValue = CDec(strYm)
                    Dim intYear As Integer = CInt(strYm.Substring(0, 4))
                    Dim intMonth As Integer = CInt(strYm.Substring(4))
                    If intYear < 1 OrElse intMonth < 1 OrElse intMonth > 12 Then Return False
                    If decValue < NnsMinValue OrElse decValue > NnsMaxValue Then Return False

                Case Else
                    Return True
            End Select

            If NnsFormat <> "" Then Text = Format(decValue, NnsFormat)
            Return True
        End Function

    End Class

End Namespace
