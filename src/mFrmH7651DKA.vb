' Declares a Windows Forms screen that can start itself through its own Main entry point and that
' releases its designer-held components when it is disposed. As class-level state it keeps a list
' processing mode, a path to a screen-definition XML file, a cancel-check flag and an Oracle
' transaction. It also declares the panels, labels, header and function-key panels and template
' controls that make up the screen. Every control is declared WithEvents, so event handlers can
' attach to it with a Handles clause.
Imports System.Security.Cryptography
Imports System.Text
Imports Oracle.DataAccess.Client
Imports NnsTextBox.NnsTextBox


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    '/* 　リスト処理モード = 0:新規、1:修正、2:照会　*/
    Private mintMode As Integer ' リスト処理モード

#Region " デザイナで生成されたコード "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for COM-backed features
    ''' such as the clipboard, drag and drop and common dialogs, so this attribute must stay on the
    ''' entry point.
    ''' </summary>
    <System.STAThread()> _
    Public Shared Sub Main()
        ' Application.Run shows a new instance of this form and pumps its message loop on the
        ' calling thread; Main does not return until that form closes.
        Application.Run(New mFrmH7651DKA())
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only when Dispose is called explicitly, not from the finalizer, so
        ' managed components are released only on that path; during finalization they may already
        ' have been collected.
        If disposing Then
            ' The components container stays Nothing when the form hosts no container-managed
            ' components, so this check avoids a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is True, so the base Form still releases its
        ' window handle and child controls on both paths.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' Holds the path of the screen-definition XML file as a string, and it starts as Nothing until
    ''' something assigns it.
    ''' </summary>
    Private mstrXml画面定義_File As String
    '==入力制御関連 BEGIN=========================================================
    '==入力制御関連 END===========================================================

    '=========================================================
    Private mblnChk_Cancel As Boolean

    ' 画面 Validating イベントでのオブジェクトエラー時のメッセージ用

    '== メッセージ処理用 BEGIN=========================================================
    '== メッセージ処理用 END===========================================================

    Private mTranOracle As OracleTransaction

    ''' <summary>
    ''' Declaring each control WithEvents means that assigning a new instance to the field moves
    ''' every Handles-bound event handler from the old control to the new one.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblKubnNM As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTantoNm As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field's type is written as cntHaedPanel1250.cntHeadPanel1250, with the namespace spelled
    ''' differently from the class, and the declaration must keep that spelling exactly for the
    ''' reference to resolve.
    ''' </summary>
    Friend WithEvents CntHP As cntHaedPanel1250.cntHeadPanel1250
    ''' <summary>
    ''' Like the header panel above, this field names its type through a namespace of the same name
    ''' as the class.
    ''' </summary>
    Friend WithEvents CntFP As cntFkeyPanel1250.cntFkeyPanel1250
    Friend WithEvents lblTenpoCD As System.Windows.Forms.Label
    ''' <summary>
    ''' Template11 and Template12 use the unqualified name Template1, which resolves through the
    ''' imports and project namespaces in scope.
    ''' </summary>
    Friend WithEvents Template11 As Template1
    Friend WithEvents Template12 As Template1
    ''' <summary>
    ''' Template13 qualifies its type with the H7651DKA namespace, so renaming that namespace breaks
    ''' this declaration but not the two unqualified ones.
    ''' </summary>
    Friend WithEvents Template13 As H7651DKA.Template1

End Class
