Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   シフトマスタクラス (gobjSIFTMF) SIFTMF
'/*-------------------------------------------------------------------------------
Public Class clsSIFTMF

    ''' <summary>
    ''' The connection and the company code must be set before the query runs.
    ''' </summary>
    Public mcnnMate As OracleConnection
    Public mobjcommDB As clsCommDB
    Public mintKaisya As Integer

    '/* 会社 mintKaisya のシフトを dtbTable に (時刻は hhmm, STD_TIME は 1/100 時間) */
    Public Function fncSQL_DataTable_Index_Get(ByVal dtbTable As DataTable) As Boolean
        Try
            ' The company is bound as :KAISYA through the name and value pairs of psbSQL_Fill.
            clsCommDB.psbSQL_Fill(mcnnMate, "SELECT CD_TEXT, SK_TIME, TK_TIME, BK1_ST, BK1_ED, BK2_ST, BK2_ED, STD_TIME" &
                                  " FROM SIFTMF WHERE KAISYA = :KAISYA ORDER BY CD_TEXT", dtbTable, "KAISYA", mintKaisya)
            Return True
        Catch ex As Exception
            ' Any failure returns False and the exception is discarded. On success, rows come in
            ' CD_TEXT order.
            Return False
        End Try
    End Function

End Class
