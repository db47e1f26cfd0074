Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   名称クラス (gobjSNAME) 画面は接続と共通クラスを渡すだけ
'/*-------------------------------------------------------------------------------
Public Class clsSNAME

    ''' <summary>
    ''' The class holds only this connection and the shared helper object, and it declares no
    ''' methods that use them.
    ''' </summary>
    Public mcnnMate As OracleConnection
    Public mobjcommDB As clsCommDB

End Class
