Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   店舗クラス (gobjTENPO) 画面は接続と共通クラスを渡すだけ
'/*-------------------------------------------------------------------------------
Public Class clsTENPO

    Public Structure mclsTENPO
        Public mintCD As Integer            '/* 店舗 */
    End Structure

    Public mcnnMate As OracleConnection
    Public mobjcommDB As clsCommDB
    ''' <summary>
    ''' Holds one element, index 0. No method in this class fills it, so callers set mintCD
    ''' directly.
    ''' </summary>
    Public mudtTENPO(0 To 0) As mclsTENPO

End Class
