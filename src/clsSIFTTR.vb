Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   勤怠トランクラス (gobjSIFTTR) SIFTTR  担当者・日ごとの予定と実績
'/*-------------------------------------------------------------------------------
Public Class clsSIFTTR

    ''' <summary>
    ''' One SIFTTR row: fields without _J hold the plan, and _J fields hold the actual values.
    ''' fncExec binds every field, so a new column must be added to the structure, to both SQL texts
    ''' and to fncExec.
    ''' </summary>
    Public Structure mclsSIFTTR
        Public mstrCD_TEXT As String        '/* 予定コード */
        Public mstrCD_TEXT_J As String      '/* 実績コード */
        Public mintSFLAG_J As Integer       '/* 区分 */
        Public mintSK_TIME As Integer       '/* 就業開始 */
        Public mintTK_TIME As Integer       '/* 就業終了 */
        Public mintBK1_ST As Integer        '/* 休憩１開始 */
        Public mintBK1_ED As Integer        '/* 休憩１終了 */
        Public mintBK2_ST As Integer        '/* 休憩２開始 */
        Public mintBK2_ED As Integer        '/* 休憩２終了 */
        Public mintSK_TIME_J As Integer
        Public mintTK_TIME_J As Integer
        Public mintBK1_ST_J As Integer
        Public mintBK1_ED_J As Integer
        Public mintBK2_ST_J As Integer
        Public mintBK2_ED_J As Integer
        Public mdecK_OVE_HOURS As Decimal   '/* 公用残業 */
        Public mdecJOB_HOURS As Decimal     '/* 実働時間 */
        Public mdecOVE_HOURS As Decimal     '/* 残業 */
        Public mdecOVE_HOURS_S As Decimal   '/* 残業_相殺 */
        Public mdecSOU_HOURS As Decimal     '/* 深夜 */
        Public mdecSOU_HOURS_S As Decimal   '/* 深夜_相殺 */
        Public mdecLAT_HOURS As Decimal     '/* 遅刻 */
        Public mdecEAR_HOURS As Decimal     '/* 早退 */
    End Structure

    Public mcnnMate As OracleConnection
    Public mobjcommDB As clsCommDB
    Public mtrnOracle As OracleTransaction
    ''' <summary>
    ''' Only element 0 is used, by the single-row methods.
    ''' </summary>
    Public mudtSIFTTR(0 To 0) As mclsSIFTTR

    Public mintKaisya As Integer
    Public mintTNMTNO As Integer            '/* 端末 */
    Public mstrPGMID As String = ""

    '/* 範囲の条件 (読込・削除) */
    Public intInS_Date_F As Integer
    ''' <summary>
    ''' BETWEEN is inclusive on both ends, so equal From and To values select a single date.
    ''' </summary>
    Public intInS_Date_T As Integer
    ''' <summary>
    ''' Range methods use lngInTanto_F, while single-row methods use mlngTANTO, so each must be set
    ''' for its own calls.
    ''' </summary>
    Public lngInTanto_F As Long

    '/* 1 行の条件 (登録・更新・抹消) */
    Public mintSdate As Integer
    ''' <summary>
    ''' Bound as :S_DATE together with mlngTANTO and mintKaisya to address exactly one row.
    ''' </summary>
    Public mlngTANTO As Long

    '/* 担当者 lngInTanto_F の intInS_Date_F ～ intInS_Date_T の行 (削除済みも) を dtbTable に */
    Public Function FncSQL_DataTable_Data_Get_H7651DK(ByVal dtbTable As DataTable) As Boolean
        Try
            ' No DELDATE filter is applied, so the caller has to check DELDATE itself. Rows come
            ' in date order.
            clsCommDB.psbSQL_Fill(mcnnMate, "SELECT * FROM SIFTTR" &
                                  " WHERE KAISYA = :KAISYA AND TANTO = :TANTO AND S_DATE BETWEEN :S_DATE_F AND :S_DATE_T" &
                                  " ORDER BY S_DATE", dtbTable,
                                  "KAISYA", mintKaisya, "TANTO", lngInTanto_F, "S_DATE_F", intInS_Date_F, "S_DATE_T", intInS_Date_T)
            Return True
        Catch ex As Exception
            ' Any failure returns False and the exception is discarded.
            Return False
        End Try
    End Function

    '/* mintSdate, mlngTANTO の行を mudtSIFTTR(0) で登録 */
    Public Function FncSiftTR_Insert_H7651DK() As Boolean
        ' The column and placeholder lists are written out in the same order. Binding is by name,
        ' so only the names have to match fncExec. DELDATE is a literal 0, marking the row live.
        Dim cmd As New OracleCommand("INSERT INTO SIFTTR (KAISYA, S_DATE, TANTO, CD_TEXT, CD_TEXT_J, SFLAG_J," &
                                     " SK_TIME, TK_TIME, BK1_ST, BK1_ED, BK2_ST, BK2_ED," &
                                     " SK_TIME_J, TK_TIME_J, BK1_ST_J, BK1_ED_J, BK2_ST_J, BK2_ED_J," &
                                     " K_OVE_HOURS, JOB_HOURS, OVE_HOURS, OVE_HOURS_S, SOU_HOURS, SOU_HOURS_S, LAT_HOURS, EAR_HOURS," &
                                     " DELDATE, TNMTNO, PGMID)" &
                                     " VALUES (:KAISYA, :S_DATE, :TANTO, :CD_TEXT, :CD_TEXT_J, :SFLAG_J," &
                                     " :SK_TIME, :TK_TIME, :BK1_ST, :BK1_ED, :BK2_ST, :BK2_ED," &
                                     " :SK_TIME_J, :TK_TIME_J, :BK1_ST_J, :BK1_ED_J, :BK2_ST_J, :BK2_ED_J," &
                                     " :K_OVE_HOURS, :JOB_HOURS, :OVE_HOURS, :OVE_HOURS_S, :SOU_HOURS, :SOU_HOURS_S, :LAT_HOURS, :EAR_HOURS," &
                                     " 0, :TNMTNO, :PGMID)", mcnnMate)
        Return fncExec(cmd, True)
    End Function

    '/* mintSdate, mlngTANTO の行を mudtSIFTTR(0) で更新 */
    Public Function FncSiftTR_UpDate_H7651DK() As Boolean
        ' DELDATE is not in the SET list, so an update keeps a deletion date stamped earlier.
        Dim cmd As New OracleCommand("UPDATE SIFTTR SET CD_TEXT = :CD_TEXT, CD_TEXT_J = :CD_TEXT_J, SFLAG_J = :SFLAG_J," &
                                     " SK_TIME = :SK_TIME, TK_TIME = :TK_TIME, BK1_ST = :BK1_ST, BK1_ED = :BK1_ED, BK2_ST = :BK2_ST, BK2_ED = :BK2_ED," &
                                     " SK_TIME_J = :SK_TIME_J, TK_TIME_J = :TK_TIME_J, BK1_ST_J = :BK1_ST_J, BK1_ED_J = :BK1_ED_J," &
                                     " BK2_ST_J = :BK2_ST_J, BK2_ED_J = :BK2_ED_J," &
                                     " K_OVE_HOURS = :K_OVE_HOURS, JOB_HOURS = :JOB_HOURS, OVE_HOURS = :OVE_HOURS, OVE_HOURS_S = :OVE_HOURS_S," &
                                     " SOU_HOURS = :SOU_HOURS, SOU_HOURS_S = :SOU_HOURS_S, LAT_HOURS = :LAT_HOURS, EAR_HOURS = :EAR_HOURS," &
                                     " TNMTNO = :TNMTNO, PGMID = :PGMID" &
                                     " WHERE KAISYA = :KAISYA AND S_DATE = :S_DATE AND TANTO = :TANTO", mcnnMate)
        ' Returns True even when no row matched, since the affected count is not checked.
        Return fncExec(cmd, True)
    End Function

    '/* mintSdate, mlngTANTO の行を消す */
    Public Function FncSiftTR_Erase_H7651DK() As Boolean
        ' Physically removes one row, while FncSiftTR_Delete_H7651DK stamps a date over a whole
        ' range.
        Dim cmd As New OracleCommand("DELETE FROM SIFTTR WHERE KAISYA = :KAISYA AND S_DATE = :S_DATE AND TANTO = :TANTO", mcnnMate)
        Return fncExec(cmd, False)
    End Function

    '/* 担当者 lngInTanto_F の intInS_Date_F ～ intInS_Date_T の行に削除日 (当日) を付ける */
    Public Function FncSiftTR_Delete_H7651DK() As Boolean
        Try
            ' Refreshes mintSYSDATE so the stamp is today's date. A missing mobjcommDB throws into
            ' the catch.
            mobjcommDB.pfcGetSysdate()
            Dim cmd As New OracleCommand("UPDATE SIFTTR SET DELDATE = :DELDATE, TNMTNO = :TNMTNO, PGMID = :PGMID" &
                                         " WHERE KAISYA = :KAISYA AND TANTO = :TANTO AND S_DATE BETWEEN :S_DATE_F AND :S_DATE_T", mcnnMate)
            ' This method binds its own parameters because it is keyed by the range fields, not by
            ' the single-row mintSdate and mlngTANTO that fncExec binds.
            cmd.BindByName = True
            cmd.Transaction = mtrnOracle
            cmd.Parameters.Add("DELDATE", mobjcommDB.mintSYSDATE)
            cmd.Parameters.Add("TNMTNO", mintTNMTNO)
            cmd.Parameters.Add("PGMID", clsCommDB.pfcText(mstrPGMID))
            cmd.Parameters.Add("KAISYA", mintKaisya)
            cmd.Parameters.Add("TANTO", lngInTanto_F)
            cmd.Parameters.Add("S_DATE_F", intInS_Date_F)
            cmd.Parameters.Add("S_DATE_T", intInS_Date_T)
            ' Every row in the range is stamped, including rows already marked, whose earlier date
            ' is overwritten. The affected count is ignored.
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '/* 1 行の文を mtrnOracle で実行 (blnData = True なら mudtSIFTTR(0) の値も渡す) */
    Private Function fncExec(ByVal cmd As OracleCommand, ByVal blnData As Boolean) As Boolean
        Try
            ' Name binding lets parameters be added in any order relative to the SQL text.
            cmd.BindByName = True
            ' Commit or rollback is left to whoever owns mtrnOracle.
            cmd.Transaction = mtrnOracle
            cmd.Parameters.Add("KAISYA", mintKaisya)
            cmd.Parameters.Add("S_DATE", mintSdate)
            cmd.Parameters.Add("TANTO", mlngTANTO)
            ' Only insert and update pass True. Erase binds just the three keys.
            If blnData Then
                With mudtSIFTTR(0)
                    ' Blank codes are stored as a single space, so a read returns " " rather than
                    ' "" for them.
                    cmd.Parameters.Add("CD_TEXT", clsCommDB.pfcText(.mstrCD_TEXT))
                    cmd.Parameters.Add("CD_TEXT_J", clsCommDB.pfcText(.mstrCD_TEXT_J))
                    cmd.Parameters.Add("SFLAG_J", .mintSFLAG_J)
                    cmd.Parameters.Add("SK_TIME", .mintSK_TIME)
                    cmd.Parameters.Add("TK_TIME", .mintTK_TIME)
                    cmd.Parameters.Add("BK1_ST", .mintBK1_ST)
                    cmd.Parameters.Add("BK1_ED", .mintBK1_ED)
                    cmd.Parameters.Add("BK2_ST", .mintBK2_ST)
                    cmd.Parameters.Add("BK2_ED", .mintBK2_ED)
                    cmd.Parameters.Add("SK_TIME_J", .mintSK_TIME_J)
                    cmd.Parameters.Add("TK_TIME_J", .mintTK_TIME_J)
                    cmd.Parameters.Add("BK1_ST_J", .mintBK1_ST_J)
                    cmd.Parameters.Add("BK1_ED_J", .mintBK1_ED_J)
                    cmd.Parameters.Add("BK2_ST_J", .mintBK2_ST_J)
                    cmd.Parameters.Add("BK2_ED_J", .mintBK2_ED_J)
                    cmd.Parameters.Add("K_OVE_HOURS", .mdecK_OVE_HOURS)
                    cmd.Parameters.Add("JOB_HOURS", .mdecJOB_HOURS)
                    cmd.Parameters.Add("OVE_HOURS", .mdecOVE_HOURS)
                    cmd.Parameters.Add("OVE_HOURS_S", .mdecOVE_HOURS_S)
                    cmd.Parameters.Add("SOU_HOURS", .mdecSOU_HOURS)
                    cmd.Parameters.Add("SOU_HOURS_S", .mdecSOU_HOURS_S)
                    cmd.Parameters.Add("LAT_HOURS", .mdecLAT_HOURS)
                    cmd.Parameters.Add("EAR_HOURS", .mdecEAR_HOURS)
                End With
                ' TNMTNO and PGMID are bound only along with the data. The update sets both, and
                ' the insert stores them next to DELDATE 0.
                cmd.Parameters.Add("TNMTNO", mintTNMTNO)
                cmd.Parameters.Add("PGMID", clsCommDB.pfcText(mstrPGMID))
            End If
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            ' Any database error returns False and the exception is discarded.
            Return False
        End Try
    End Function

End Class
