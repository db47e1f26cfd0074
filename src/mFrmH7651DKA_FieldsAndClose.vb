' Declares the form's text-box fields and its MultiRow grid, and handles shutdown when the form
' closes. On close it writes the current staff number, staff level and last CSV write path into
' gobjCommDB's Xml初期設定 settings, then calls psb共通終了, closes the mcnnMate connection and clears
' module-level object references. The settings are assigned before psb共通終了 runs, and the
' connection is closed only after that call.
Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text boxes are declared WithEvents so that handlers in this class can attach to them
    ''' with Handles clauses.
    ''' </summary>
    Public WithEvents txtKOJYO_B_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtSEIKIN_CNT As NnsTextBox.NnsTextBox
    Public WithEvents txtK_OVE_CNT As NnsTextBox.NnsTextBox
    Public WithEvents txtLAT_CNT As NnsTextBox.NnsTextBox
    Public WithEvents txtABS_DAY As NnsTextBox.NnsTextBox
    Public WithEvents txtKYU_KEKKA As NnsTextBox.NnsTextBox
    Public WithEvents txtNAI_KEKKA As NnsTextBox.NnsTextBox
    Public WithEvents txtNAI_YOTEI As NnsTextBox.NnsTextBox
    Public WithEvents txtNAI_HOURS_S As NnsTextBox.NnsTextBox
    Public WithEvents txtNAI_HOURS As NnsTextBox.NnsTextBox
    Public WithEvents txtKYU_YOTEI As NnsTextBox.NnsTextBox
    Public WithEvents txtGAI_KEKKA As NnsTextBox.NnsTextBox
    Public WithEvents txtGAY_YOTEI As NnsTextBox.NnsTextBox
    Public WithEvents txtA95 As NnsTextBox.NnsTextBox
    Public WithEvents txtA85 As NnsTextBox.NnsTextBox
    Public WithEvents txtA75 As NnsTextBox.NnsTextBox
    Public WithEvents txtA65 As NnsTextBox.NnsTextBox
    Public WithEvents txtA55 As NnsTextBox.NnsTextBox
    Public WithEvents txtA45 As NnsTextBox.NnsTextBox
    Public WithEvents txtA35 As NnsTextBox.NnsTextBox
    Public WithEvents txtA25 As NnsTextBox.NnsTextBox
    Public WithEvents txtA135 As NnsTextBox.NnsTextBox
    Public WithEvents txtA125 As NnsTextBox.NnsTextBox
    Public WithEvents txtA115 As NnsTextBox.NnsTextBox
    Public WithEvents txtA105 As NnsTextBox.NnsTextBox
    Public WithEvents txtKubnCD As NnsTextBox.NnsTextBox
    Private WithEvents MrsSIFT As GrapeCity.Win.MultiRow.GcMultiRow

    Private Sub mFrmH7651DKA_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            'フォームクローズ時の終了処理
            gobjCommDB.Xml初期設定.Xml担当者 = glngIni担当者.ToString("00000")
            gobjCommDB.Xml初期設定.Xml担当Level = gintIni担当Level.ToString("0")
            gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast = gstrIniCSV_WRITE_PATHLast
            gobjCommDB.psb共通終了()
            gobjCommDB.mcnnMate.Close()
            ' gobjCommDB is cleared only after the lines above, which still use it, have run.
            gobjCommDB = Nothing
            '現在登録済みのモジュールレベルの
            gobjTENPO = Nothing
            gobjTanto = Nothing
            gobjSIFTMF = Nothing
            gobjSIFTTR = Nothing
            gobjSNAME = Nothing
            gFrmMs_Get = Nothing
        Catch ex As Exception

        End Try

    End Sub
End Class
