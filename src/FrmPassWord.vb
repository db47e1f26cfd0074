'/*-------------------------------------------------------------------------------
'/*　機能説明 :   パスワード入力
'/*
'/*　機能詳細 :   伏せ字で入力させ、mintPassWord に数値で返す
'/*               (空欄・キャンセルは 0)。開くたびに入力欄を空にする
'/*-------------------------------------------------------------------------------
Public Class FrmPassWord
    Inherits Form

    ''' <summary>
    ''' 0 stands alike for a blank entry, a cancel, or text with no leading digits.
    ''' </summary>
    Public mintPassWord As Integer

    Private txtPassWord As New TextBox
    Private WithEvents btnOK As New Button
    Private btnCancel As New Button

    Public Sub New()
        Dim lblPassWord As New Label

        Me.Text = "パスワード"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(300, 110)

        lblPassWord.Text = "パスワード"
        lblPassWord.SetBounds(10, 18, 90, 20)
        txtPassWord.PasswordChar = "*"c
        ' Nine digits at most (999999999) stay below the Integer limit of 2147483647, so plain
        ' digits cannot overflow CInt in btnOK_Click.
        txtPassWord.MaxLength = 9
        txtPassWord.SetBounds(100, 15, 185, 24)
        btnOK.Text = "OK"
        btnOK.SetBounds(110, 65, 85, 30)
        btnCancel.Text = "キャンセル"
        btnCancel.SetBounds(200, 65, 85, 30)
        btnCancel.DialogResult = DialogResult.Cancel

        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.Controls.AddRange(New Control() {lblPassWord, txtPassWord, btnOK, btnCancel})
    End Sub

    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        MyBase.OnVisibleChanged(e)
        If Me.Visible Then
            ' Reset on every show because one instance is reused. A cancel then leaves 0.
            mintPassWord = 0
            txtPassWord.Text = ""
            Me.ActiveControl = txtPassWord
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Val reads leading digits and stops at the first other character: "12a3" gives 12 and
        ' "abc" gives 0.
        mintPassWord = CInt(Val(txtPassWord.Text))
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
