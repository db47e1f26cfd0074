Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   担当者マスタクラス (gobjTanto) TANTO
'/*-------------------------------------------------------------------------------
Public Class clsTANTO

    Public Structure mclsTANTO
        Public mintKAISYA As Integer        '/* 会社 */
        Public mlngCD As Long               '/* 担当者 */
        Public mintTENPO As Integer         '/* 店舗 */
        Public mintSALARY As Integer        '/* 0=月給 1=時給 */
    End Structure

    Public mcnnMate As OracleConnection
    Public mobjcommDB As clsCommDB
    ''' <summary>
    ''' Only sub_Clear_All and fnc担当者_get use this array, and they use only element 0. The separate
    ''' fields below belong to fncTANTO_Check.
    ''' </summary>
    Public mudtTANTO(0 To 0) As mclsTANTO

    '/* fncTANTO_Check の条件と結果 */
    Public mintKAISYA As Integer
    Public mlngCD As Long
    ''' <summary>
    ''' When no row matches, fncTANTO_Check leaves these result fields as they were, because it
    ''' assigns them only on a match.
    ''' </summary>
    Public mstrTANTO_Name As String = ""
    Public mintPassWord As Integer
    Public mintLevel As Integer

    '/* mintKAISYA, mlngCD の担当者が居れば True (名前, パスワード, レベルをセット) */
    Public Function fncTANTO_Check() As Boolean
        Try
            Dim dtb As New DataTable
            clsCommDB.psbSQL_Fill(mcnnMate, "SELECT NAME, PASSWORD, TLEVEL FROM TANTO WHERE KAISYA = :KAISYA AND CD = :CD", dtb,
                                  "KAISYA", mintKAISYA, "CD", mlngCD)
            If dtb.Rows.Count = 0 Then Return False

            ' Trim removes surrounding spaces. A null NAME makes CStr throw, so the method returns
            ' False before any result field is set.
            mstrTANTO_Name = Trim(CStr(dtb.Rows(0)("NAME")))
            mintPassWord = CInt(dtb.Rows(0)("PASSWORD"))
            mintLevel = CInt(dtb.Rows(0)("TLEVEL"))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub sub_Clear_All()
        ' This leaves element 0 all zeros, so its company and employee codes must be set again
        ' before fnc担当者_get is called.
        ReDim mudtTANTO(0 To 0)
    End Sub

    '/* mudtTANTO(0) の会社・担当者の行を読む。行が無ければ False */
    Public Function fnc担当者_get() As Boolean
        Try
            Dim dtb As New DataTable
            ' The keys come from element 0, not from the mintKAISYA and mlngCD fields that
            ' fncTANTO_Check uses.
            clsCommDB.psbSQL_Fill(mcnnMate, "SELECT TENPO, SALARY FROM TANTO WHERE KAISYA = :KAISYA AND CD = :CD", dtb,
                                  "KAISYA", mudtTANTO(0).mintKAISYA, "CD", mudtTANTO(0).mlngCD)
            If dtb.Rows.Count = 0 Then Return False

            mudtTANTO(0).mintTENPO = CInt(dtb.Rows(0)("TENPO"))
            mudtTANTO(0).mintSALARY = CInt(dtb.Rows(0)("SALARY"))
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '/* 会社 mintKAISYA の担当者 lngCD_F ～ lngCD_T を dtbTable に (CD, NAME, TENPO, SALARY) */
    Public Function FncTANTO_DataTable_Get_3(ByVal dtbTable As DataTable, ByVal lngCD_F As Long, ByVal lngCD_T As Long) As Boolean
        Try
            ' The rows go into the caller's table, ordered by CD. The company comes from the
            ' mintKAISYA field. If lngCD_F is above lngCD_T, BETWEEN matches nothing, yet the
            ' function still returns True.
            clsCommDB.psbSQL_Fill(mcnnMate, "SELECT CD, NAME, TENPO, SALARY FROM TANTO" &
                                  " WHERE KAISYA = :KAISYA AND CD BETWEEN :CD_F AND :CD_T ORDER BY CD", dtbTable,
                                  "KAISYA", mintKAISYA, "CD_F", lngCD_F, "CD_T", lngCD_T)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
