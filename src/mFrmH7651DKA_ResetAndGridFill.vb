' Clears and resets the entry form, loads attendance rows into the shared table gdtbSIFTTR, and
' copies that table into the MultiRow grid MrsSIFT. subSIFT_TR_GET fetches rows through gobjSIFTTR
' and passes them to subSIFTTR_To_gdtbSIFTTR. That merge only updates rows already in gdtbSIFTTR
' (matched on S_DATE), so the table must be populated before the fetch. subdtbSIFTTR_To_MrsSIFT
' then rebuilds the grid and calls SubMrsSIFT_Line_Set followed by SubMrsSIFT_Line_Compute for
' each row, with gblnCompute_Disp held False throughout. The focus and click handlers send focus
' on from two boxes and select a box's whole text on click.
Option Strict Off
Option Explicit On

Imports GrapeCity.Win.MultiRow


Partial Public Class mFrmH7651DKA
	Inherits System.Windows.Forms.Form
#Region "クラス、構造体変数宣言"
#End Region
#Region "Controlイベント"
	''' <summary>
	''' Focus arriving at txtH_OVE_TIME is passed straight on to txtKOJYO_TIME with its text
	''' selected, so the operator cannot type into txtH_OVE_TIME by tabbing or clicking.
	''' </summary>
	Private Sub txtH_OVE_TIME_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH_OVE_TIME.GotFocus
		txtKOJYO_TIME.Focus()
		txtKOJYO_TIME.SelectAll()
	End Sub
	
	''' <summary>
	''' Selecting all on click makes the next keystroke replace the whole value instead of inserting
	''' at the caret; the MouseClick handlers below repeat this for their own boxes.
	''' </summary>
	Private Sub txtKOJYO_TIME_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKOJYO_TIME.MouseClick
		txtKOJYO_TIME.SelectAll()
	End Sub
	
	''' <summary>
	''' Same redirect as txtH_OVE_TIME: focus reaching txtSOUSAI_TIME moves on to txtH_OVE_TIME_S.
	''' </summary>
	Private Sub txtSOUSAI_TIME_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSOUSAI_TIME.GotFocus
		txtH_OVE_TIME_S.Focus()
		txtH_OVE_TIME_S.SelectAll()
	End Sub
	
	Private Sub txtH_OVE_TIME_S_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtH_OVE_TIME_S.MouseClick
		txtH_OVE_TIME_S.SelectAll()
	End Sub
	
	Private Sub txtJ_OVE_TIME_S_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtJ_OVE_TIME_S.MouseClick
		txtJ_OVE_TIME_S.SelectAll()
	End Sub
	
	Private Sub txtSEIKIN_CNT_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSEIKIN_CNT.MouseClick
		txtSEIKIN_CNT.SelectAll()
	End Sub
	
	Private Sub txtKOJYO_B_TIME_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtKOJYO_B_TIME.MouseClick
		txtKOJYO_B_TIME.SelectAll()
	End Sub
	
	Private Sub txtG_B_TIME_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtG_B_TIME.MouseClick
		txtG_B_TIME.SelectAll()
	End Sub
	
	Private Sub txtG_N_TIME_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtG_N_TIME.MouseClick
		txtG_N_TIME.SelectAll()
	End Sub
	
	Private Sub txtNAI_HOURS_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtNAI_HOURS.MouseClick
	End Sub
	
	Private Sub txtNAI_HOURS_S_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtNAI_HOURS_S.MouseClick
		txtNAI_HOURS_S.SelectAll()
	End Sub
#End Region
#Region "初期化処理"
	''' <summary>
	''' Hides the grid and Panel2, empties the labels and total boxes, resets the function-key
	''' flags, puts the cursor in the month box and clears gdtbSIFTTR. The form is then back in its
	''' state before any data is loaded.
	''' </summary>
	Private Sub sub初期化()

		'UPGRADE_ISSUE: Control プロパティ mFrmH7651DKA.MrsSIFT.Visible はサポートされていない動作を返します。 状況については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="238"' をクリックしてください。
		MrsSIFT.Visible = False

        ' The month and staff boxes are enabled again here, so a new month and staff code can be
        ' entered after a previous load.
        txtYYYYMM.Enabled = True
        txt担当者.Enabled = True
		
		lblTantoNm.Text = ""
		lblTenpoCD.Text = ""
		lblTantoNm.Text = ""
		txtKubnCD.Text = ""
		lblKubnNM.Text = ""
		
		'データ移送場所の初期化
		txtNAI_DAY.Text = ""
		txtNAI_HOURS.Text = ""
		txtNAI_HOURS_S.Text = ""
		txtGAY_YOTEI.Text = ""
        ' Some total boxes are reset to "0.0" rather than blank: txtGAI_KEKKA, txtKOJYO_TIME,
        ' txtH_OVE_TIME_S, txtJ_OVE_TIME_S, txtKOJYO_B_TIME, txtG_B_TIME and txtG_N_TIME. Every
        ' other box here becomes an empty string.
        txtGAI_KEKKA.Text = "0.0"
        txtNAI_YOTEI.Text = ""
        txtNAI_KEKKA.Text = ""
        txtKYU_YOTEI.Text = ""
		txtKYU_KEKKA.Text = ""
		txtABS_DAY.Text = ""
		txtABS_TIME.Text = ""
		txtLAT_CNT.Text = ""
		txtLAT_TIME.Text = ""
		txtK_OVE_CNT.Text = ""
		txtK_OVE_TIME.Text = ""
		txtABS_TIME_S.Text = ""
		txtWARI_DAY.Text = ""
		txtWARI_CNT.Text = ""
		txtH_OVE_TIME.Text = ""
        txtKOJYO_TIME.Text = "0.0"
        txtG1_CNT.Text = ""
		txtG2_CNT.Text = ""
		txtYUKYU_DAY.Text = ""
		txtTYUKYU_DAY.Text = ""
		txtSOUSAI_TIME.Text = ""
		txtH_OVE_TIME_S.Text = "0.0"
		txtJ_OVE_TIME_S.Text = "0.0"
		txtSEIKIN_CNT.Text = ""
        txtKOJYO_B_TIME.Text = "0.0"
        txtG_B_TIME.Text = "0.0"
        txtG_N_TIME.Text = "0.0"
        '履歴№61　@クリア処理漏れ @20040729 Start
		txtA20.Text = ""
		txtA30.Text = ""
		txtA40.Text = ""
		txtA50.Text = ""
		txtA60.Text = ""
		txtA70.Text = ""
		txtA80.Text = ""
		txtA90.Text = ""
		txtA100.Text = ""
		txtA110.Text = ""
		txtA120.Text = ""
		txtA130.Text = ""
		txtAT.Text = ""
        '履歴№61　@クリア処理漏れ @20040729 End
        Panel2.Visible = False
		
		'ファンクション設定
		CntFP.mcntFPintF_FUNC(eFncAccess.F01_終了) = True     'デフォルト値
		' After a reset, only F01, F13 and F17 of the listed keys stay on. cntsubFP_Disp is called
		' only after all the flags are set, so it sees the final combination.
		CntFP.mcntFPintF_FUNC(eFncAccess.F04_挿入) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F05_検索) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F07_更新) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F08_種別) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F09_キャンセル) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F10_訂正) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F11_協定) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F12_パターン) = False
		CntFP.mcntFPintF_FUNC(eFncAccess.F13_ブレーク) = True
		CntFP.mcntFPintF_FUNC(eFncAccess.F17_計算) = True
		CntFP.mcntFPintF_FUNC(eFncAccess.F6_印刷) = False
		CntFP.cntsubFP_Disp(eFncAccess.F01_終了)
		
        '月カーソル移動
        txtYYYYMM.Focus()
        txtYYYYMM.SelectAll()
		' The staff box goes through Val before CLng, so a blank or non-numeric entry reaches
		' subTantoUpDown as 0 instead of raising a conversion error.
		subTantoUpDown(CLng(Val(txt担当者.Text)))
		
		'データテーブルクリア
        gdtbSIFTTR.Clear()

        'ガイダンスキャンセル中
        gblnTanto_Cancel = False
	End Sub
#End Region
#Region "データテーブルからマルチロウへのデータ移送"

	''' <summary>
	''' The query range and staff code come from the globals set before this call. Rows are merged
	''' only when the fetch returns True; a failed fetch or merge is told to the operator.
	''' </summary>
	Private Sub subSIFT_TR_GET()
		' dtbWork starts empty and is filled only by the fetch call; it lives only for this call.
		Dim dtbWork As New DataTable
		
		'データ移送先のクリア
		dtbWork.Clear()
		
		' The Catch takes no exception variable, so the exception's detail is discarded. A thrown
		' error and a False return show the operator the identical message.
		Try
			
			'データ取得
			With gobjSIFTTR
				.mintKaisya = gintIni会社
				.intInS_Date_F = gintDateS
				.intInS_Date_T = gintDateE
				.lngInTanto_F = glngTanto
                ''履歴No.136 @データを取得しない @修正 @20040615 Start
                If .FncSQL_DataTable_Data_Get_H7651DK(dtbWork) Then
                    ' The merge runs only when the fetch returns True, so gdtbSIFTTR is left
                    ' untouched on a failed fetch.
                    subSIFTTR_To_gdtbSIFTTR(dtbWork)
                Else
                    MsgBox("勤怠データーを読み込めませんでした")
                End If

                ''履歴No.136 @データを取得しない @修正 @20040615 End
			End With
			
		Catch
			MsgBox("勤怠データーを読み込めませんでした")
		End Try
		
	End Sub
	
	''' <summary>
	''' Applies fetched rows to gdtbSIFTTR by date. Fetched rows with no match are skipped. Rows
	''' with DELDATE &gt; 0 only get TYPE set to eMerge.削除_除外. All others get their time and hours
	''' columns overwritten and TYPE set to eMerge.更新_修正.
	''' </summary>
	Private Sub subSIFTTR_To_gdtbSIFTTR(ByVal dtbWork As DataTable)
		Dim intIdxmf As Integer
		Dim drSwork As DataRow
		Dim drMwork As DataRow
		' Rows.Find takes the primary-key values as an object array; one element means
		' gdtbSIFTTR's key is the single integer S_DATE column.
		Dim keys(0) As Object
		
		'データのマージ
        For intIdxmf = 0 To dtbWork.Rows.Count - 1
            drSwork = dtbWork.Rows(intIdxmf)
            '履歴№57　@KEY変更 @20040723 Start
            keys(0) = CInt(drSwork.Item("S_DATE"))
            ' Nothing means no prepared row exists for that date. The fetched row is then dropped
            ' silently, so this merge never adds rows to gdtbSIFTTR.
            drMwork = gdtbSIFTTR.Rows.Find(keys)
            '履歴№57　@KEY変更 @20040723 End
            If drMwork Is Nothing Then
                '再処理の場合、存在しないレコードはありえない
            Else
                ' DELDATE goes through CInt, so a DBNull there raises an exception, which
                ' subSIFT_TR_GET's Catch reports as a read failure.
                If CInt(drSwork.Item("DELDATE")) > 0 Then   '履歴№82　@削除ロジック簡潔化 @20040805
                    drMwork.Item("TYPE") = eMerge.削除_除外
                Else
                    '履歴No.210 @勤怠中拡張据置期間の導入プログラムの変更（勤怠中データ全面取込み） @修正 @20040128 Start
                    drMwork.Item("SFLAG_J") = CInt(drSwork.Item("SFLAG_J"))
                    ' Each of the six time columns falls back to its _J counterpart when the
                    ' fetched value is zero. Example: SK_TIME 0 with SK_TIME_J 900 stores 900;
                    ' SK_TIME 830 stores 830 whatever SK_TIME_J holds.
                    If CInt(drSwork.Item("SK_TIME")) = 0 Then
                        drMwork.Item("SK_TIME") = CInt(drSwork.Item("SK_TIME_J"))
                    Else
                        drMwork.Item("SK_TIME") = CInt(drSwork.Item("SK_TIME"))
                    End If
                    If CInt(drSwork.Item("TK_TIME")) = 0 Then
                        drMwork.Item("TK_TIME") = CInt(drSwork.Item("TK_TIME_J"))
                    Else
                        drMwork.Item("TK_TIME") = CInt(drSwork.Item("TK_TIME"))
                    End If
                    If CInt(drSwork.Item("BK1_ST")) = 0 Then
                        drMwork.Item("BK1_ST") = CInt(drSwork.Item("BK1_ST_J"))
                    Else
                        drMwork.Item("BK1_ST") = CInt(drSwork.Item("BK1_ST"))
                    End If
                    If CInt(drSwork.Item("BK1_ED")) = 0 Then
                        drMwork.Item("BK1_ED") = CInt(drSwork.Item("BK1_ED_J"))
                    Else
                        drMwork.Item("BK1_ED") = CInt(drSwork.Item("BK1_ED"))
                    End If
                    If CInt(drSwork.Item("BK2_ST")) = 0 Then
                        drMwork.Item("BK2_ST") = CInt(drSwork.Item("BK2_ST_J"))
                    Else
                        drMwork.Item("BK2_ST") = CInt(drSwork.Item("BK2_ST"))
                    End If
                    If CInt(drSwork.Item("BK2_ED")) = 0 Then
                        drMwork.Item("BK2_ED") = CInt(drSwork.Item("BK2_ED_J"))
                    Else
                        drMwork.Item("BK2_ED") = CInt(drSwork.Item("BK2_ED"))
                    End If
                    ' The _J columns are copied as fetched, whether or not the fallback above used
                    ' them. A row can therefore end up with SK_TIME equal to SK_TIME_J.
                    drMwork.Item("SK_TIME_J") = CInt(drSwork.Item("SK_TIME_J"))
                    drMwork.Item("TK_TIME_J") = CInt(drSwork.Item("TK_TIME_J"))
                    drMwork.Item("BK1_ST_J") = CInt(drSwork.Item("BK1_ST_J"))
                    drMwork.Item("BK1_ED_J") = CInt(drSwork.Item("BK1_ED_J"))
                    drMwork.Item("BK2_ST_J") = CInt(drSwork.Item("BK2_ST_J"))
                    drMwork.Item("BK2_ED_J") = CInt(drSwork.Item("BK2_ED_J"))
                    drMwork.Item("JOB_HOURS") = CDec(drSwork.Item("JOB_HOURS"))
                    ' 労働計 is seeded from the same JOB_HOURS value, so both columns are equal right
                    ' after a merge.
                    drMwork.Item("労働計") = CDec(drSwork.Item("JOB_HOURS"))
                    drMwork.Item("OVE_HOURS") = CDec(drSwork.Item("OVE_HOURS"))
                    drMwork.Item("LAT_HOURS") = CInt(drSwork.Item("LAT_HOURS"))
                    drMwork.Item("EAR_HOURS") = CInt(drSwork.Item("EAR_HOURS"))
                    ' Trim strips surrounding spaces from the text codes before storing them. CStr
                    ' on a DBNull value raises an exception here.
                    drMwork.Item("CD_TEXT") = Trim(CStr(drSwork.Item("CD_TEXT")))
                    drMwork.Item("CD_TEXT_J") = Trim(CStr(drSwork.Item("CD_TEXT_J")))
                    drMwork.Item("OVE_HOURS_S") = CDec(drSwork.Item("OVE_HOURS_S"))
                    drMwork.Item("SOU_HOURS") = CDec(drSwork.Item("SOU_HOURS"))       '履歴№52　@相殺時間の削除
                    drMwork.Item("SOU_HOURS_S") = CDec(drSwork.Item("SOU_HOURS_S"))   '履歴№52　@相殺時間の削除
                    drMwork.Item("K_OVE_HOURS") = CInt(drSwork.Item("K_OVE_HOURS"))
                    ' Only rows that take this branch are marked as updated. Deleted rows keep
                    ' every column except TYPE as they were.
                    drMwork.Item("TYPE") = eMerge.更新_修正

                    '履歴No.210 @勤怠中拡張据置期間の導入プログラムの変更（勤怠中データ全面取込み） @修正 @20040128 End
                End If
            End If
        Next
    End Sub
#End Region
#Region "データテーブルからマルチロウへのデータ移送"

	''' <summary>
	''' Rebuilds MrsSIFT from gdtbSIFTTR. It unbinds and resizes the grid, fills and computes each
	''' row, then shows the grid with the add-row line removed and the cursor on the first row's
	''' CD_TEXT, and finally refreshes the totals.
	''' </summary>
	Private Sub subdtbSIFTTR_To_MrsSIFT()
		Dim intIdx As Integer
		Dim drTR As DataRow
		
		'マルチロウの初期化
		'UPGRADE_ISSUE: Control プロパティ mFrmH7651DKA.MrsSIFT.Visible はサポートされていない動作を返します。 状況については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="238"' をクリックしてください。
		MrsSIFT.Visible = False
		' While AllowUserToAddRows is True, RowCount includes the new-row line. Setting it to 1
		' first discards the old rows, and table count + 1 then leaves one grid row per table row.
		' Example: 31 table rows give RowCount 32, and 31 rows remain once AllowUserToAddRows is
		' turned off below.
		MrsSIFT.AllowUserToAddRows = True
		' With DataSource set to Nothing the grid is unbound, which lets RowCount be set directly
		' and cells be written one by one.
		MrsSIFT.DataSource = Nothing
		MrsSIFT.RowCount = 1
		MrsSIFT.RowCount = gdtbSIFTTR.Rows.Count + 1
		
		'マルチロウへのデータ移送
		gblnCompute_Disp = False '計算クラス禁止
		' Grid row i is always filled from gdtbSIFTTR.Rows(i), so the two stay aligned by index
		' for later lookups.
		For intIdx = 0 To gdtbSIFTTR.Rows.Count - 1
			'列の設定
			drTR = gdtbSIFTTR.Rows(intIdx)
			'行の設定
			SubMrsSIFT_Line_Set(intIdx, drTR)
			'行の計算
			SubMrsSIFT_Line_Compute(intIdx, drTR)
			
		Next 

		'マルチロウの編集操作
		'UPGRADE_ISSUE: Control プロパティ mFrmH7651DKA.MrsSIFT.Visible はサポートされていない動作を返します。 状況については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="238"' をクリックしてください。
		MrsSIFT.Visible = True
		MrsSIFT.AllowUserToAddRows = False
		'UPGRADE_ISSUE: Control メソッド mFrmH7651DKA.MrsSIFT.SetFocus はサポートされていません。 状況については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"' をクリックしてください。
		MrsSIFT.Focus()
		' The cursor starts on the CD_TEXT cell of grid row 0.
		MrsSIFT.CurrentCellPosition = New CellPosition(0, "CD_TEXT")
		' gblnCompute_Disp is set back only after every row is set and computed and the cursor is
		' placed. Any code that checks the flag sees False throughout the per-row calls.
		gblnCompute_Disp = True '計算クラス禁止解除
		'労働計表示
		Sub労働計_Disp()
		' Refresh repaints the form after Sub労働計_Disp has written its totals.
		Refresh()
	End Sub
	
	''' <summary>
	''' Writes one gdtbSIFTTR row into grid row intRow. It resets the cell colours, formats and
	''' writes the values, and maps SFLAG_J. It then calls Sub予定労働時間, Sub結果労働時間 and
	''' SubLine_Display_Main in that order.
	''' </summary>
	Private Sub SubMrsSIFT_Line_Set(ByVal intRow As Integer, ByVal RowTR As DataRow)
		
		'行の色を初期化
		MrsSIFT(intRow, "SK_TIME_J").Style.ForeColor = System.Drawing.Color.Black
		' Colours are reset to black first because this Sub only ever sets JOB_HOURS to red and
		' never clears it.
		MrsSIFT(intRow, "TK_TIME_J").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "BK1_ST_J").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "BK1_ED_J").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "BK2_ST_J").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "BK2_ED_J").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "K_OVE_HOURS").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "JOB_HOURS").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "OVE_HOURS").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "OVE_HOURS_S").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "SOU_HOURS").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "SOU_HOURS_S").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "LAT_HOURS").Style.ForeColor = System.Drawing.Color.Black
		MrsSIFT(intRow, "EAR_HOURS").Style.ForeColor = System.Drawing.Color.Black
		
		'UPGRADE_ISSUE: Control プロパティ mFrmH7651DKA.MrsSIFT.Text はサポートされていない動作を返します。 状況については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="238"' をクリックしてください。
		MrsSIFT(intRow, "CD_TEXT").Value = CStr(RowTR.Item("CD_TEXT"))
		MrsSIFT(intRow, "CD_TEXT_J").Value = CStr(RowTR.Item("CD_TEXT_J"))
		' DD is shown without padding: 5 becomes "5".
		MrsSIFT(intRow, "DD").Value = Format(CInt(RowTR.Item("DD")), "0")
		MrsSIFT(intRow, "YOUBI").Value = CStr(RowTR.Item("YOUBI"))
		
		'履歴№56　@画面からの手入力分を追加 @20040720 Start
		Select Case CInt(RowTR.Item("SFLAG_J"))
			' SFLAG_J values 1 through 9 are shifted down one for the grid cell (1 becomes 0, 9
			' becomes 8). Any other value, such as 0 or 10, maps to 9.
			Case 1, 2, 3, 4, 5, 6, 7, 8, 9
				MrsSIFT(intRow, "SFLAG_J").Value = CInt(RowTR.Item("SFLAG_J")) - 1
			Case Else
				MrsSIFT(intRow, "SFLAG_J").Value = 9
		End Select
		'履歴№56　@画面からの手入力分を追加 @20040720 End
		MrsSIFT(intRow, "SK_TIME_J").Value = Format(CInt(RowTR.Item("SK_TIME_J")), "00:00")
		' Times are stored as integers and shown with the "00:00" pattern: 930 becomes "09:30" and
		' 0 becomes "00:00".
		MrsSIFT(intRow, "TK_TIME_J").Value = Format(CInt(RowTR.Item("TK_TIME_J")), "00:00")
		MrsSIFT(intRow, "BK1_ST_J").Value = Format(CInt(RowTR.Item("BK1_ST_J")), "00:00")
		MrsSIFT(intRow, "BK1_ED_J").Value = Format(CInt(RowTR.Item("BK1_ED_J")), "00:00")
		MrsSIFT(intRow, "BK2_ST_J").Value = Format(CInt(RowTR.Item("BK2_ST_J")), "00:00")
		MrsSIFT(intRow, "BK2_ED_J").Value = Format(CInt(RowTR.Item("BK2_ED_J")), "00:00")
		' K_OVE_HOURS is shown as a whole number, while the hours columns below use one decimal: 8
		' becomes "8.0".
		MrsSIFT(intRow, "K_OVE_HOURS").Value = Format(CDec(RowTR.Item("K_OVE_HOURS")), "0")
		MrsSIFT(intRow, "JOB_HOURS").Value = Format(CDec(RowTR.Item("JOB_HOURS")), "0.0")
		MrsSIFT(intRow, "OVE_HOURS").Value = Format(CDec(RowTR.Item("OVE_HOURS")), "0.0")
		MrsSIFT(intRow, "OVE_HOURS_S").Value = Format(CDec(RowTR.Item("OVE_HOURS_S")), "0.0")
		MrsSIFT(intRow, "SOU_HOURS").Value = Format(CDec(RowTR.Item("SOU_HOURS")), "0.0")
		MrsSIFT(intRow, "SOU_HOURS_S").Value = Format(CDec(RowTR.Item("SOU_HOURS_S")), "0.0")
		MrsSIFT(intRow, "LAT_HOURS").Value = Format(CInt(RowTR.Item("LAT_HOURS")), "0")
		MrsSIFT(intRow, "EAR_HOURS").Value = Format(CInt(RowTR.Item("EAR_HOURS")), "0")
		
		'予定労働時間のセット
		Sub予定労働時間(intRow, RowTR)
		'予定労働時間が修正されている場合
		If CInt(RowTR.Item("予定労働時間")) > 0 Then
			' The comparison is done in hundredths. A JOB_HOURS cell of "8.0" becomes 800, so a
			' 予定労働時間 of 750 turns the cell red. A 予定労働時間 of 0 or less skips the check.
			If Convert.ToInt32(CDec(MrsSIFT(intRow, "JOB_HOURS").Value) * 100) <> CInt(RowTR.Item("予定労働時間")) Then
				'UPGRADE_WARNING: オブジェクト MrsSIFT().BackColor の既定プロパティを解決できませんでした。 詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6B35FFE2-09AA-40E1-B463-C54EC8686BFE"' をクリックしてください。
				MrsSIFT(intRow, "JOB_HOURS").Style.ForeColor = System.Drawing.Color.Red
			End If
		End If
		'結果労働時間のセット
		Sub結果労働時間(intRow, RowTR)
		
		'詳細行の表示
		SubLine_Display_Main(eSheet.WORK, intRow, RowTR)
		
	End Sub
	
	'再計算Mrow初期処理　@20040801
	Private Sub SubMrsSIFT_Line_Compute(ByVal intRow As Integer, ByVal RowTR As DataRow)
		
		' This runs for each row right after SubMrsSIFT_Line_Set, so the cells it reads are
		' already filled.
		Sub勤務分(intRow, RowTR)
		' The steps run in this fixed order for each row. Sub休憩分 is called a second time, after
		' Sub早出遅刻分 and Sub残業早退分 have run.
		Sub休憩分(intRow, RowTR)
		Sub休憩標準(intRow, RowTR)
		Sub休憩超(intRow, RowTR)
		Sub早出遅刻分(intRow, RowTR)
		Sub残業早退分(intRow, RowTR)
		Sub休憩分(intRow, RowTR)
		Sub区分(intRow, RowTR)
		Sub結果休(intRow, RowTR)
		Sub欠勤日数(intRow, RowTR)
		sub内勤時間(intRow, RowTR)
		Sub相殺(intRow, RowTR)
		Sub超過入力(intRow, RowTR)
		Sub相殺入力(intRow, RowTR)
		
	End Sub
#End Region
End Class
