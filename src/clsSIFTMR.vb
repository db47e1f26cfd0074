Imports Oracle.DataAccess.Client

'/*-------------------------------------------------------------------------------
'/*　機能説明 :   勤怠月次クラス (gobjSIFTMR) SIFTMR  担当者・月ごとの集計
'/*-------------------------------------------------------------------------------
Public Class clsSIFTMR

    ''' <summary>
    ''' One SIFTMR row held in memory. The read code, mstrCOLS and fncExec must all change together
    ''' when a column is added.
    ''' </summary>
    Public Structure mclsSIFTMR
        Public mintDeldate As Integer       '/* 削除日 (0=有効 99999999=レコード無し) */
        Public mintTENPO As Integer         '/* 区分 (0=月給 1=時給) */
        Public mintNAI_DAY As Integer
        Public mdecNAI_HOURS As Decimal
        Public mdecNAI_HOURS_S As Decimal
        Public mdecGAY_YOTEI As Decimal
        Public mdecGAI_KEKKA As Decimal
        Public mdecNAI_YOTEI As Decimal
        Public mdecNAI_KEKKA As Decimal
        Public mintKYU_YOTEI As Integer
        Public mintKYU_KEKKA As Integer
        Public mintABS_DAY As Integer
        Public mdecABS_TIME As Decimal
        Public mintLAT_CNT As Integer
        Public mdecLAT_TIME As Decimal
        Public mintK_OVE_CNT As Integer
        Public mintK_OVE_TIME As Integer
        Public mdecABS_TIME_S As Decimal
        Public mintWARI_DAY As Integer
        Public mintWARI_CNT As Integer
        Public mdecH_OVE_TIME As Decimal
        Public mdecKOJYO_TIME As Decimal
        Public mintG1_CNT As Integer
        Public mintG2_CNT As Integer
        Public mintYUKYU_DAY As Integer
        Public mintTYUKYU_DAY As Integer
        Public mdecSOUSAI_TIME As Decimal
        Public mdecH_OVE_TIME_S As Decimal
        Public mdecJ_OVE_TIME_S As Decimal
        Public mintSEIKIN_CNT As Integer
        Public mdecKOJYO_B_TIME As Decimal
        Public mdecG_B_TIME As Decimal
        Public mdecG_N_TIME As Decimal
    End Structure

    '/* 登録・更新する列 (削除日と登録情報を除く) */
    Private Shared mstrCOLS() As String = {"TENPO", "NAI_DAY", "NAI_HOURS", "NAI_HOURS_S", "GAY_YOTEI", "GAI_KEKKA",
        "NAI_YOTEI", "NAI_KEKKA", "KYU_YOTEI", "KYU_KEKKA", "ABS_DAY", "ABS_TIME", "LAT_CNT", "LAT_TIME",
        "K_OVE_CNT", "K_OVE_TIME", "ABS_TIME_S", "WARI_DAY", "WARI_CNT", "H_OVE_TIME", "KOJYO_TIME",
        "G1_CNT", "G2_CNT", "YUKYU_DAY", "TYUKYU_DAY", "SOUSAI_TIME", "H_OVE_TIME_S", "J_OVE_TIME_S",
        "SEIKIN_CNT", "KOJYO_B_TIME", "G_B_TIME", "G_N_TIME"}

    ''' <summary>
    ''' The connection, common object and transaction are set by the caller; each write binds
    ''' mtrnOracle to its command.
    ''' </summary>
    Public mcnnMate As OracleConnection
    Public mobjcommDB As clsCommDB
    Public mtrnOracle As OracleTransaction
    ''' <summary>
    ''' Only element 0 is ever used. ReDim in subシフトMR_Clear_All replaces the whole array.
    ''' </summary>
    Public mudtSIFTMR(0 To 0) As mclsSIFTMR

    ''' <summary>
    ''' These three values form the row key for every read and write, so set them before each call.
    ''' </summary>
    Public mintKaisya As Integer
    Public mintSYYMM As Integer             '/* 年月 yyyymm */
    Public mlngTANTO As Long
    Public mintTNMTNO As Integer            '/* 端末 */
    Public mstrPGMID As String = ""

    Public Sub New()
        ' Starts in the no-record state, so a read that finds nothing leaves 99999999.
        subシフトMR_Clear_All()
    End Sub

    '/* 0 クリア、削除日 99999999 (レコード無し) */
    Public Sub subシフトMR_Clear_All()
        ' ReDim without Preserve zeroes every field, and the sentinel is then set on top.
        ReDim mudtSIFTMR(0 To 0)
        mudtSIFTMR(0).mintDeldate = 99999999
    End Sub

    '/* mintKaisya, mintSYYMM, mlngTANTO のレコードを読む。読めた時 True、レコードが有れば mudtSIFTMR(0) に */
    Public Function FncSIFTMR_Read_Syori() As Boolean
        Try
            Dim dtb As New DataTable
            ' SELECT * is enough because the columns are read by name below.
            clsCommDB.psbSQL_Fill(mcnnMate, "SELECT * FROM SIFTMR WHERE KAISYA = :KAISYA AND SYYMM = :SYYMM AND TANTO = :TANTO", dtb,
                                  "KAISYA", mintKaisya, "SYYMM", mintSYYMM, "TANTO", mlngTANTO)
            ' When no row is found, this returns True but leaves mudtSIFTMR(0) untouched. The
            ' caller must clear it first to tell an absent row from the previous row's data.
            If dtb.Rows.Count = 0 Then Return True

            Dim drow As DataRow = dtb.Rows(0)
            With mudtSIFTMR(0)
                ' A soft-deleted row comes back with its deletion date, so callers can tell it
                ' apart from 0 (live) and 99999999 (absent).
                .mintDeldate = CInt(drow("DELDATE"))
                .mintTENPO = CInt(drow("TENPO"))
                .mintNAI_DAY = CInt(drow("NAI_DAY"))
                ' A NULL in any column makes the conversion throw. The catch then returns False,
                ' with the fields up to that column already overwritten.
                .mdecNAI_HOURS = CDec(drow("NAI_HOURS"))
                .mdecNAI_HOURS_S = CDec(drow("NAI_HOURS_S"))
                .mdecGAY_YOTEI = CDec(drow("GAY_YOTEI"))
                .mdecGAI_KEKKA = CDec(drow("GAI_KEKKA"))
                .mdecNAI_YOTEI = CDec(drow("NAI_YOTEI"))
                .mdecNAI_KEKKA = CDec(drow("NAI_KEKKA"))
                .mintKYU_YOTEI = CInt(drow("KYU_YOTEI"))
                .mintKYU_KEKKA = CInt(drow("KYU_KEKKA"))
                .mintABS_DAY = CInt(drow("ABS_DAY"))
                .mdecABS_TIME = CDec(drow("ABS_TIME"))
                .mintLAT_CNT = CInt(drow("LAT_CNT"))
                .mdecLAT_TIME = CDec(drow("LAT_TIME"))
                .mintK_OVE_CNT = CInt(drow("K_OVE_CNT"))
                .mintK_OVE_TIME = CInt(drow("K_OVE_TIME"))
                .mdecABS_TIME_S = CDec(drow("ABS_TIME_S"))
                .mintWARI_DAY = CInt(drow("WARI_DAY"))
                .mintWARI_CNT = CInt(drow("WARI_CNT"))
                .mdecH_OVE_TIME = CDec(drow("H_OVE_TIME"))
                .mdecKOJYO_TIME = CDec(drow("KOJYO_TIME"))
                .mintG1_CNT = CInt(drow("G1_CNT"))
                .mintG2_CNT = CInt(drow("G2_CNT"))
                .mintYUKYU_DAY = CInt(drow("YUKYU_DAY"))
                .mintTYUKYU_DAY = CInt(drow("TYUKYU_DAY"))
                .mdecSOUSAI_TIME = CDec(drow("SOUSAI_TIME"))
                .mdecH_OVE_TIME_S = CDec(drow("H_OVE_TIME_S"))
                .mdecJ_OVE_TIME_S = CDec(drow("J_OVE_TIME_S"))
                .mintSEIKIN_CNT = CInt(drow("SEIKIN_CNT"))
                .mdecKOJYO_B_TIME = CDec(drow("KOJYO_B_TIME"))
                .mdecG_B_TIME = CDec(drow("G_B_TIME"))
                .mdecG_N_TIME = CDec(drow("G_N_TIME"))
            End With
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    '/* mudtSIFTMR(0) を登録 (削除日 0) */
    Public Function FncSIFTMR_Insert_Syori_No() As Boolean
        ' The column list and the placeholder list both come from mstrCOLS, so they stay aligned:
        ' the first two entries give "TENPO, NAI_DAY" and ":TENPO, :NAI_DAY". DELDATE is a literal
        ' 0, marking the row live.
        Dim cmd As New OracleCommand("INSERT INTO SIFTMR (KAISYA, SYYMM, TANTO, " & String.Join(", ", mstrCOLS) & ", DELDATE, TNMTNO, PGMID)" &
                                     " VALUES (:KAISYA, :SYYMM, :TANTO, :" & String.Join(", :", mstrCOLS) & ", 0, :TNMTNO, :PGMID)", mcnnMate)
        ' True makes fncExec bind all row values plus TNMTNO and PGMID.
        Return fncExec(cmd, True)
    End Function

    '/* mudtSIFTMR(0) で更新 */
    Public Function FncSIFTMR_UpDate_Syori_No() As Boolean
        ' Builds "TENPO = :TENPO, NAI_DAY = :NAI_DAY, ...". The trailing comma and space are
        ' followed by the TNMTNO clause.
        Dim strSet As String = ""
        For Each strCol As String In mstrCOLS
            strSet &= strCol & " = :" & strCol & ", "
        Next
        ' DELDATE is not in the SET list, so an update keeps any deletion date the row already
        ' has.
        Dim cmd As New OracleCommand("UPDATE SIFTMR SET " & strSet & "TNMTNO = :TNMTNO, PGMID = :PGMID" &
                                     " WHERE KAISYA = :KAISYA AND SYYMM = :SYYMM AND TANTO = :TANTO", mcnnMate)
        ' Returns True even when no row matched, since the affected count is not checked.
        Return fncExec(cmd, True)
    End Function

    '/* レコードを消す */
    Public Function FncSIFTMR_Erase_Syori_No() As Boolean
        ' Physically removes the row, unlike FncSIFTMR_Delete_Syori_No, which only stamps a date.
        ' Only the key parameters are bound.
        Dim cmd As New OracleCommand("DELETE FROM SIFTMR WHERE KAISYA = :KAISYA AND SYYMM = :SYYMM AND TANTO = :TANTO", mcnnMate)
        Return fncExec(cmd, False)
    End Function

    '/* レコードに削除日 (当日) を付ける */
    Public Function FncSIFTMR_Delete_Syori_No() As Boolean
        Try
            ' Refreshes mintSYSDATE so the stamp is today's date. If mobjcommDB is not set, this
            ' throws into the catch.
            mobjcommDB.pfcGetSysdate()
            Dim cmd As New OracleCommand("UPDATE SIFTMR SET DELDATE = :DELDATE, TNMTNO = :TNMTNO, PGMID = :PGMID" &
                                         " WHERE KAISYA = :KAISYA AND SYYMM = :SYYMM AND TANTO = :TANTO", mcnnMate)
            ' These are added before fncExec adds the keys. The order doesn't matter, because
            ' fncExec turns on binding by name.
            cmd.Parameters.Add("DELDATE", mobjcommDB.mintSYSDATE)
            cmd.Parameters.Add("TNMTNO", mintTNMTNO)
            cmd.Parameters.Add("PGMID", clsCommDB.pfcText(mstrPGMID))
            Return fncExec(cmd, False)
        Catch ex As Exception
            Return False
        End Try
    End Function

    '/* 文を mtrnOracle で実行 (blnData = True なら mudtSIFTMR(0) の値と登録情報も渡す) */
    Private Function fncExec(ByVal cmd As OracleCommand, ByVal blnData As Boolean) As Boolean
        Try
            ' Name binding is needed because the statements list their parameters in a different
            ' order from the one they are added in here.
            cmd.BindByName = True
            ' Commit or rollback is left to whoever owns mtrnOracle.
            cmd.Transaction = mtrnOracle
            ' The three keys are bound for every statement, and each SQL text in this class uses
            ' all of them.
            cmd.Parameters.Add("KAISYA", mintKaisya)
            cmd.Parameters.Add("SYYMM", mintSYYMM)
            cmd.Parameters.Add("TANTO", mlngTANTO)
            ' Only insert and update pass True. Erase passes False, and the date stamp adds its
            ' own TNMTNO and PGMID.
            If blnData Then
                With mudtSIFTMR(0)
                    cmd.Parameters.Add("TENPO", .mintTENPO)
                    cmd.Parameters.Add("NAI_DAY", .mintNAI_DAY)
                    cmd.Parameters.Add("NAI_HOURS", .mdecNAI_HOURS)
                    cmd.Parameters.Add("NAI_HOURS_S", .mdecNAI_HOURS_S)
                    cmd.Parameters.Add("GAY_YOTEI", .mdecGAY_YOTEI)
                    cmd.Parameters.Add("GAI_KEKKA", .mdecGAI_KEKKA)
                    cmd.Parameters.Add("NAI_YOTEI", .mdecNAI_YOTEI)
                    cmd.Parameters.Add("NAI_KEKKA", .mdecNAI_KEKKA)
                    cmd.Parameters.Add("KYU_YOTEI", .mintKYU_YOTEI)
                    cmd.Parameters.Add("KYU_KEKKA", .mintKYU_KEKKA)
                    cmd.Parameters.Add("ABS_DAY", .mintABS_DAY)
                    cmd.Parameters.Add("ABS_TIME", .mdecABS_TIME)
                    cmd.Parameters.Add("LAT_CNT", .mintLAT_CNT)
                    cmd.Parameters.Add("LAT_TIME", .mdecLAT_TIME)
                    cmd.Parameters.Add("K_OVE_CNT", .mintK_OVE_CNT)
                    cmd.Parameters.Add("K_OVE_TIME", .mintK_OVE_TIME)
                    cmd.Parameters.Add("ABS_TIME_S", .mdecABS_TIME_S)
                    cmd.Parameters.Add("WARI_DAY", .mintWARI_DAY)
                    cmd.Parameters.Add("WARI_CNT", .mintWARI_CNT)
                    cmd.Parameters.Add("H_OVE_TIME", .mdecH_OVE_TIME)
                    cmd.Parameters.Add("KOJYO_TIME", .mdecKOJYO_TIME)
                    cmd.Parameters.Add("G1_CNT", .mintG1_CNT)
                    cmd.Parameters.Add("G2_CNT", .mintG2_CNT)
                    cmd.Parameters.Add("YUKYU_DAY", .mintYUKYU_DAY)
                    cmd.Parameters.Add("TYUKYU_DAY", .mintTYUKYU_DAY)
                    cmd.Parameters.Add("SOUSAI_TIME", .mdecSOUSAI_TIME)
                    cmd.Parameters.Add("H_OVE_TIME_S", .mdecH_OVE_TIME_S)
                    cmd.Parameters.Add("J_OVE_TIME_S", .mdecJ_OVE_TIME_S)
                    cmd.Parameters.Add("SEIKIN_CNT", .mintSEIKIN_CNT)
                    cmd.Parameters.Add("KOJYO_B_TIME", .mdecKOJYO_B_TIME)
                    cmd.Parameters.Add("G_B_TIME", .mdecG_B_TIME)
                    cmd.Parameters.Add("G_N_TIME", .mdecG_N_TIME)
                End With
                cmd.Parameters.Add("TNMTNO", mintTNMTNO)
                ' pfcText turns an empty program id into a single space before it is stored.
                cmd.Parameters.Add("PGMID", clsCommDB.pfcText(mstrPGMID))
            End If
            ' The affected-row count is discarded.
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
