' Holds the state of a Windows Forms entry screen: item data, the screen definition file path, a
' Shift_JIS encoding, and parallel text box and label arrays sized from the item count. It also
' declares the public text boxes that raise events. The constructor only calls
' InitializeComponent.
Imports System.Windows.Forms

Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Indexes 0 to 3 give four slots, the same count as the arrays sized from mintMax項目.
    ''' </summary>
    Private mudt項目Data(0 To 3) As modH7651DKA_Main.項目

    Private mintMax項目 As Integer = 3
    Private mstr画面定義_File As String = "\INI\H7651DKA_勤怠登録DK.xml"

    Private Shift_JIS As System.Text.Encoding = _
        System.Text.Encoding.GetEncoding("Shift_JIS")

    ''' <summary>
    ''' Field initializers run in declaration order, so mintMax項目 is already 3 here. Both arrays
    ''' therefore get upper bound 3, giving four elements each.
    ''' </summary>
    Private cntTextBox(mintMax項目) As NnsTextBox.NnsTextBox
    Private cntLabel(mintMax項目) As Label

    '最後に入力してあったコントロール
    Private mconControl As New Control

    '表題
    Private mlbl処理区分 As New Label

    ''' <summary>
    ''' Start as zero and empty string, so they have defined values before any code assigns them.
    ''' </summary>
    Private mlngOutMain As Long = 0
    Private mintOutSub As Integer = 0
    Private mstrOutNm As String = ""
    ''' <summary>
    ''' Upper bound 13 gives fourteen flags, indexes 0 to 13.
    ''' </summary>
    Private mbln有効(13) As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Declared WithEvents, so any Handles clauses attach to whichever control is assigned to the
    ''' field, and detach from the one it replaces.
    ''' </summary>
    Public WithEvents txt担当者 As NnsTextBox.NnsTextBox
    Public WithEvents txtYYYYMM As NnsTextBox.NnsTextBox
    Public WithEvents txtNAI_DAY As NnsTextBox.NnsTextBox
    Public WithEvents txtAT As NnsTextBox.NnsTextBox
    Public WithEvents txtA130 As NnsTextBox.NnsTextBox
    Public WithEvents txtA120 As NnsTextBox.NnsTextBox
    Public WithEvents txtA110 As NnsTextBox.NnsTextBox
    Public WithEvents txtA100 As NnsTextBox.NnsTextBox
    Public WithEvents txtA90 As NnsTextBox.NnsTextBox
    Public WithEvents txtA80 As NnsTextBox.NnsTextBox
    Public WithEvents txtA70 As NnsTextBox.NnsTextBox
    Public WithEvents txtA60 As NnsTextBox.NnsTextBox
    Public WithEvents txtA50 As NnsTextBox.NnsTextBox
    Public WithEvents txtA40 As NnsTextBox.NnsTextBox
    Public WithEvents txtA30 As NnsTextBox.NnsTextBox
    Public WithEvents txtA20 As NnsTextBox.NnsTextBox
    Public WithEvents txtWARI_CNT As NnsTextBox.NnsTextBox
    Public WithEvents txtABS_TIME_S As NnsTextBox.NnsTextBox
    Public WithEvents txtK_OVE_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtLAT_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtABS_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtG2_CNT As NnsTextBox.NnsTextBox
    Public WithEvents txtG1_CNT As NnsTextBox.NnsTextBox
    Public WithEvents txtKOJYO_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtH_OVE_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtWARI_DAY As NnsTextBox.NnsTextBox
    Public WithEvents txtJ_OVE_TIME_S As NnsTextBox.NnsTextBox
    Public WithEvents txtH_OVE_TIME_S As NnsTextBox.NnsTextBox
    Public WithEvents txtSOUSAI_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtTYUKYU_DAY As NnsTextBox.NnsTextBox
    Public WithEvents txtYUKYU_DAY As NnsTextBox.NnsTextBox
    Public WithEvents txtG_N_TIME As NnsTextBox.NnsTextBox
    Public WithEvents txtG_B_TIME As NnsTextBox.NnsTextBox
End Class
