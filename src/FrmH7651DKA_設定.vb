'/*-------------------------------------------------------------------------------
'/*　機能説明 :   設定 (Shift+F5)
'/*
'/*　機能詳細 :   この端末の設定のうち、画面が動いている間に効くもの
'/*               (実行チェック、ログ出力) を表示・変更する
'/*               OK で設定XML の内容 (終了時に書き出す) と gblnIni実行chk に入れる
'/*-------------------------------------------------------------------------------
Public Class FrmH7651DKA_設定
    Inherits Form

    Private chk実行チェック As New CheckBox
    Private chkLOG As New CheckBox
    Private WithEvents btnOK As New Button
    Private btnCancel As New Button

    Public Sub New()
        Me.Text = "設定"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(360, 130)

        chk実行チェック.Text = "実行チェック (登録・削除の前に確認する)"
        chk実行チェック.SetBounds(15, 15, 330, 24)
        ' The boxes start from the loaded settings object. XmlLOG is a string there, so only "1"
        ' shows as checked and any other value shows as unchecked.
        chk実行チェック.Checked = gobjCommDB.Xml初期設定.Xml実行チェック
        chkLOG.Text = "ログ出力"
        chkLOG.SetBounds(15, 45, 330, 24)
        chkLOG.Checked = (gobjCommDB.Xml初期設定.XmlLOG = "1")
        btnOK.Text = "OK"
        btnOK.SetBounds(170, 85, 85, 30)
        btnCancel.Text = "キャンセル"
        btnCancel.SetBounds(260, 85, 85, 30)
        ' Cancel closes the dialog without running btnOK_Click, so neither the settings object nor
        ' the globals change.
        btnCancel.DialogResult = DialogResult.Cancel

        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.Controls.AddRange(New Control() {chk実行チェック, chkLOG, btnOK, btnCancel})
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        gobjCommDB.Xml初期設定.Xml実行チェック = chk実行チェック.Checked
        ' psbログ出力 reads XmlLOG on every call, so switching logging here takes effect from the next
        ' log line onward.
        gobjCommDB.Xml初期設定.XmlLOG = If(chkLOG.Checked, "1", "0")
        gblnIni実行chk = chk実行チェック.Checked
        gstrIniLOG = gobjCommDB.Xml初期設定.XmlLOG
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
