' Stand-in for cntFkeyPanel1250 (cntFkeyPanel1250.cntFkeyPanel1250), the function-key panel
' control of the program's maker that no registry serves. Written from the form's calls: twelve
' buttons showing keys 1-12 (page 1) or 13-24 (page 2, Shift+F1...F12), a message line, the key
' arrays, cntsubFP_Disp, cntFkey_Down_Chk and the events cntFkey_Down and cntFkey_Mouse.

Namespace Global.cntFkeyPanel1250

    Public Module modFkeyPanel1250
        '/* cntsubFP_Disp のモード (1: 1ページ目, 2: 2ページ目) */
        Public Const EM_cntFUNC_DISP_MSG As Integer = 5     'メッセージ表示
        Public Const EM_cntFUNC_DISP_ALL As Integer = 9     '表示中のページを再表示
    End Module

    Public Class cntFkeyPanel1250
        Inherits UserControl

        ''' <summary>Raised with the key number (1-24) when an enabled key is pressed or clicked.</summary>
        Public Event cntFkey_Down(e As Integer)
        ''' <summary>Raised with True on a mouse press on a key button, before it takes the focus, and with False on release.</summary>
        Public Event cntFkey_Mouse(e As Boolean, intButtonPos As Integer)

        '/* キーごとの設定 (添字 1-24、0 は未使用) */
        Public mcntFPintF_FUNC(24) As Boolean
        Public mcntFPstrL_NAME(24) As String
        Public mcntFPstrB_NAME(24) As String
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color
        Public mcntFPstrMsg As String = ""

        Private mintPage As Integer = 1
        Private mbtnKey(12) As FkeyButton
        Private mlblMsg As Label

        ''' <summary>A button that reports a left press before its own handling takes the focus.</summary>
        Private Class FkeyButton
            Inherits Button

            Public mintPos As Integer
            Public Event LeftPress(ByVal btn As FkeyButton)

            Protected Overrides Sub WndProc(ByRef m As Message)
                If m.Msg = &H201 Then RaiseEvent LeftPress(Me)     'WM_LBUTTONDOWN
                MyBase.WndProc(m)
            End Sub
        End Class

        Public Sub New()
            Dim intPos As Integer
            Dim intX As Integer

            Me.Size = New Size(1234, 102)
            Me.TabStop = False

            mlblMsg = New Label
            mlblMsg.AutoSize = False
            mlblMsg.Location = New Point(10, 2)
            mlblMsg.Size = New Size(1214, 26)
            mlblMsg.TextAlign = ContentAlignment.MiddleLeft
            mlblMsg.ForeColor = Color.Red
            mlblMsg.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
            Me.Controls.Add(mlblMsg)

            '/* 4個ずつ間を空けて並べる */
            intX = 11
            For intPos = 1 To 12
                mbtnKey(intPos) = New FkeyButton
                With mbtnKey(intPos)
                    .mintPos = intPos
                    .TabStop = False
                    .UseVisualStyleBackColor = False
                    .Location = New Point(intX, 30)
                    .Size = New Size(96, 68)
                    .Font = New Font("MS UI Gothic", 12.0!, FontStyle.Bold, GraphicsUnit.Point, CType(128, Byte))
                End With
                AddHandler mbtnKey(intPos).LeftPress, AddressOf subKey_LeftPress
                AddHandler mbtnKey(intPos).MouseUp, AddressOf subKey_MouseUp
                AddHandler mbtnKey(intPos).Click, AddressOf subKey_Click
                Me.Controls.Add(mbtnKey(intPos))
                intX += 96 + 4
                If intPos Mod 4 = 0 Then intX += 8
            Next

            mcntFP_Init()
        End Sub

        ''' <summary>Clears every key and the message and shows page 1.</summary>
        Public Sub mcntFP_Init()
            Dim intKey As Integer

            For intKey = 0 To 24
                mcntFPintF_FUNC(intKey) = False
                mcntFPstrL_NAME(intKey) = ""
                mcntFPstrB_NAME(intKey) = ""
                mcntFPcolBColor(intKey) = Color.Empty
                mcntFPcolFColor(intKey) = Color.Empty
            Next
            mcntFPstrMsg = ""
            mintPage = 1
            subPage_Disp()
            mlblMsg.Text = ""
        End Sub

        ''' <summary>1: page 1, 2: page 2, EM_cntFUNC_DISP_MSG: the message, EM_cntFUNC_DISP_ALL: the page shown again.</summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1, 2
                    mintPage = intMode
                    subPage_Disp()
                Case EM_cntFUNC_DISP_MSG
                    mlblMsg.Text = mcntFPstrMsg
                Case EM_cntFUNC_DISP_ALL
                    subPage_Disp()
            End Select
        End Sub

        ''' <summary>Takes a key 1-24 from the keyboard (1-12 count as 13-24 while page 2 is shown) and raises cntFkey_Down when it is enabled.</summary>
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If mintPage = 2 AndAlso intKey <= 12 Then intKey += 12
            If intKey < 1 OrElse intKey > 24 Then Exit Sub
            If mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
        End Sub

        Private Sub subPage_Disp()
            Dim intPos As Integer
            Dim intKey As Integer

            For intPos = 1 To 12
                intKey = fncKey(intPos)
                With mbtnKey(intPos)
                    .Text = mcntFPstrL_NAME(intKey) & vbCrLf & mcntFPstrB_NAME(intKey)
                    .Enabled = mcntFPintF_FUNC(intKey)
                    If .Enabled Then
                        .BackColor = mcntFPcolBColor(intKey)
                        .ForeColor = mcntFPcolFColor(intKey)
                    Else
                        '/* 使えないキーは灰色 */
                        .BackColor = SystemColors.Control
                        .ForeColor = SystemColors.GrayText
                    End If
                End With
            Next
        End Sub

        '/* 表示中のページでのキー番号 */
        Private Function fncKey(ByVal intPos As Integer) As Integer
            Return intPos + (mintPage - 1) * 12
        End Function

        Private Sub subKey_LeftPress(ByVal btn As FkeyButton)
            If btn.Enabled Then RaiseEvent cntFkey_Mouse(True, fncKey(btn.mintPos))
        End Sub

        Private Sub subKey_MouseUp(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then RaiseEvent cntFkey_Mouse(False, fncKey(CType(sender, FkeyButton).mintPos))
        End Sub

        Private Sub subKey_Click(sender As Object, e As EventArgs)
            Dim intKey As Integer = fncKey(CType(sender, FkeyButton).mintPos)

            If mcntFPintF_FUNC(intKey) Then RaiseEvent cntFkey_Down(intKey)
        End Sub

    End Class

End Namespace
