Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   システム情報クラス (gobjSYSTM) SYSTM
'/*-------------------------------------------------------------------------------
Public Class clsSYSTM

    Public Structure mclsSYSTM
        Public mintKAISYA As Integer        '/* 会社 */
        Public mintHAJIME As Integer        '/* 期首月 */
        Public mintSIME As Integer          '/* 締日 (0=月末) */
    End Structure

    Public mcnnMate As OracleConnection
    Public mobjcommDB As clsCommDB
    ''' <summary>
    ''' A one-element array. Both methods here work only on element 0, so mintKAISYA must be set
    ''' there before fncシステム_get runs.
    ''' </summary>
    Public mudtSYSTM(0 To 0) As mclsSYSTM

    Public Sub subシステム_Clear_All()
        ' ReDim without Preserve replaces element 0 with a zeroed structure, so the company key
        ' must be set again after clearing.
        ReDim mudtSYSTM(0 To 0)
    End Sub

    '/* mudtSYSTM(0).mintKAISYA の行を読む。行が無ければ False */
    Public Function fncシステム_get() As Boolean
        Try
            Dim dtb As New DataTable
            ' The company key comes from element 0. If the query returns several rows, only the
            ' first row is used.
            clsCommDB.psbSQL_Fill(mcnnMate, "SELECT HAJIME, SIME FROM SYSTM WHERE KAISYA = :KAISYA", dtb,
                                  "KAISYA", mudtSYSTM(0).mintKAISYA)
            If dtb.Rows.Count = 0 Then Return False

            mudtSYSTM(0).mintHAJIME = CInt(dtb.Rows(0)("HAJIME"))
            mudtSYSTM(0).mintSIME = CInt(dtb.Rows(0)("SIME"))
            Return True
        Catch ex As Exception
            ' A query error, or a column that CInt cannot convert, returns False just like a
            ' missing row. In that case mintHAJIME may already have been overwritten.
            Return False
        End Try
    End Function

End Class
