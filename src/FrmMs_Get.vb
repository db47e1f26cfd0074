Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   マスター検索 (担当者)
'/*
'/*　機能詳細 :   会社の担当者をコード順に一覧し、選ばれた担当者コードを返す
'/*               条件1・2 のフラグが立つ間は、その項目が From～To の行だけを出す
'/*               一つのインスタンスを何度も ShowDialog する
'/*-------------------------------------------------------------------------------
Public Class FrmMs_Get
    Inherits Form

    '/* 入力 */
    Public mcnnMate As OracleConnection
    Public mintInMaster As Integer          '14: 担当者マスタ (この画面が呼ぶ唯一のマスター)
    ''' <summary>
    ''' Company code bound as :KAISYA, so every listed row belongs to this company.
    ''' </summary>
    Public mintInKaisya As Integer
    ''' <summary>
    ''' When a flag is True, its Name is pasted into the SQL text as a column name, while From and
    ''' To are bound as parameters. With both flags off, the whole company is listed.
    ''' </summary>
    Public mblnInCond1_Flag As Boolean
    Public mstrInCond1_Name As String
    Public mlngInCond1_From As Long
    Public mlngInCond1_To As Long
    Public mblnInCond2_Flag As Boolean
    Public mstrInCond2_Name As String
    Public mlngInCond2_From As Long
    Public mlngInCond2_To As Long

    '/* 出力 */
    Public mblnOutFlag As Boolean
    ''' <summary>
    ''' Holds a meaningful code only when mblnOutFlag is True; otherwise it keeps the previous pick.
    ''' </summary>
    Public mlngOutCD As Long

    Private WithEvents lvwList As New ListView
    Private WithEvents btnOK As New Button
    Private btnCancel As New Button

    Public Sub New()
        Me.Text = "担当者検索"
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ClientSize = New Size(360, 430)

        lvwList.View = View.Details
        lvwList.FullRowSelect = True
        lvwList.MultiSelect = False
        lvwList.HideSelection = False
        lvwList.Columns.Add("コード", 90)
        lvwList.Columns.Add("担当者名", 230)
        lvwList.SetBounds(10, 10, 340, 370)
        lvwList.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

        btnOK.Text = "OK"
        btnOK.SetBounds(170, 390, 85, 30)
        btnCancel.Text = "キャンセル"
        btnCancel.SetBounds(265, 390, 85, 30)
        btnCancel.DialogResult = DialogResult.Cancel
        btnOK.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right

        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.Controls.AddRange(New Control() {lvwList, btnOK, btnCancel})
    End Sub

    '/* 表示のたびに一覧を作り直す */
    Protected Overrides Sub OnVisibleChanged(e As EventArgs)
        ' Only the change to visible rebuilds the list. Hiding the form after ShowDialog leaves
        ' mblnOutFlag and mlngOutCD readable by the caller.
        MyBase.OnVisibleChanged(e)
        If Me.Visible Then Call subList_Set()
    End Sub

    Private Sub subList_Set()
        Dim strSQL As String = "SELECT CD, NAME FROM TANTO WHERE KAISYA = :KAISYA"
        ' Flat name and value pairs, as psbSQL_Fill expects. With only condition 1 set, it becomes
        ' {"KAISYA", company, "FROM1", from, "TO1", to}.
        Dim lstParam As New List(Of Object) From {"KAISYA", mintInKaisya}
        Dim dtbList As New DataTable

        ' Cleared on each show, so a cancelled dialog reports no selection even after an earlier
        ' pick.
        mblnOutFlag = False
        lvwList.Items.Clear()

        If mblnInCond1_Flag Then
            strSQL &= " AND " & mstrInCond1_Name & " BETWEEN :FROM1 AND :TO1"
            lstParam.AddRange({"FROM1", mlngInCond1_From, "TO1", mlngInCond1_To})
        End If
        If mblnInCond2_Flag Then
            strSQL &= " AND " & mstrInCond2_Name & " BETWEEN :FROM2 AND :TO2"
            lstParam.AddRange({"FROM2", mlngInCond2_From, "TO2", mlngInCond2_To})
        End If
        ' ORDER BY goes after the optional conditions so it stays the last clause. Query errors
        ' are not caught here.
        clsCommDB.psbSQL_Fill(mcnnMate, strSQL & " ORDER BY CD", dtbList, lstParam.ToArray())

        For Each drwList As DataRow In dtbList.Rows
            lvwList.Items.Add(CStr(drwList("CD"))).SubItems.Add(CStr(drwList("NAME")))
        Next
        ' Preselecting the first row lets Enter pick it at once. An empty list leaves nothing
        ' selected.
        If lvwList.Items.Count > 0 Then lvwList.Items(0).Selected = True
        Me.ActiveControl = lvwList
    End Sub

    '/* ダブルクリック・Enter・OK で選ぶ */
    Private Sub lvwList_ItemActivate(sender As Object, e As EventArgs) Handles lvwList.ItemActivate
        Call subChoose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Call subChoose()
    End Sub

    Private Sub subChoose()
        ' With no selection, DialogResult stays unset, so the dialog remains open.
        If lvwList.SelectedItems.Count = 0 Then Exit Sub
        ' The item text is the CD value written by subList_Set, so CLng turns it back into the
        ' code.
        mlngOutCD = CLng(lvwList.SelectedItems(0).Text)
        mblnOutFlag = True
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
