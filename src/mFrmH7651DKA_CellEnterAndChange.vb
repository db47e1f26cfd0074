' Two event handlers for the MrsSIFT grid control how focus moves and how each cell's text is
' coloured. The grid's CellEnter handler reads the flag gblnCellErr together with the target
' stored in gintNextRow and gstrNextCell. When the flag is set, it forces focus onto that target
' instead of the cell being entered. Otherwise it resets some cells to black text.
' CellValueChanged recolours the changed cell from its new value, using the row in gdtbSIFTTR with
' the same index as the grid row. These handlers only read the three globals, so those must
' already hold the intended row and cell name before the flag is raised.
Option Explicit On

Imports GrapeCity.Win.MultiRow

Partial Public Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

#Region "イベント処理"

    ''' <summary>
    '''  Cell遷移時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub MrsSIFT_CellEnter(sender As Object, e As CellEventArgs) Handles MrsSIFT.CellEnter

        ' The row index is used both to address the grid cell and, in CellValueChanged, to look up
        ' the matching gdtbSIFTTR row, so grid rows and table rows are assumed to line up one to
        ' one.
        Dim sender_RowIndex As Integer = e.RowIndex
        Dim sender_CellName As String = e.CellName

        '//次Cell遷移設定
        Select Case sender_CellName
            ' For the code and flag cells, entering only triggers the redirect when an error is
            ' pending; their colour is left unchanged.
            Case "CD_TEXT"
                If gblnCellErr Then Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
            Case "CD_TEXT_J"
                If gblnCellErr Then Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
            Case "SFLAG_J"
                If gblnCellErr Then Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)

            ' When no error is pending, entering a time cell forces its text to black, whatever
            ' CellValueChanged set before (white for zero, red for a change). This keeps the value
            ' readable while it is being edited.
            Case "SK_TIME_J"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "BK1_ST_J"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "BK1_ED_J"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "BK2_ST_J"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "BK2_ED_J"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "TK_TIME_J"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If

            Case "K_OVE_HOURS"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            ' These hour cells never redirect, even when gblnCellErr is set. Entering them only
            ' turns their text black.
            Case "JOB_HOURS"
                Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
            Case "OVE_HOURS"
                Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
            Case "OVE_HOURS_S"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "SOU_HOURS"
                Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
            Case "SOU_HOURS_S"
                If gblnCellErr Then
                    Me.MrsSIFT.CurrentCellPosition = New CellPosition(gintNextRow, gstrNextCell)
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "LAT_HOURS"
                Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
            Case "EAR_HOURS"
                Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
        End Select

    End Sub

    ''' <summary>
    '''  Cell値変更後処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub MrsSIFT_CellValueChanged(sender As Object, e As GrapeCity.Win.MultiRow.CellEventArgs) Handles MrsSIFT.CellValueChanged

        Dim sender_RowIndex As Integer = e.RowIndex
        Dim drwSIFTTR As DataRow
        Dim sender_CellName As String = e.CellName

        ' The table row is fetched before the Select, so this runs for every changed cell,
        ' including cases with empty bodies. A grid row index past the table's row count throws
        ' here.
        drwSIFTTR = gdtbSIFTTR.Rows(sender_RowIndex)

        '//Cell表示項目設定
        Select Case sender_CellName
            ' Changes to the code and flag cells fall into empty cases and cause no colour or
            ' value change.
            Case "CD_TEXT"
            Case "CD_TEXT_J"
            Case "SFLAG_J"
            ' Time text is reduced to a whole number by removing the colon. For example, "08:30"
            ' becomes "0830", then Val gives 830. A value of "00:00" or empty text gives 0 and
            ' shows white; any other value shows black. The red test runs second, so red overrides
            ' both colours. If the stored SK_TIME is 800 and the cell reads 830, the cell turns
            ' red. A zero that differs from the stored value also shows red instead of white. The
            ' stored column must hold a number for CInt to succeed.
            Case "SK_TIME_J"
                If CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
                If CInt(drwSIFTTR("SK_TIME")) <> CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Red
                End If
            ' The same zero-white, nonzero-black, changed-red rule applies here. The cell is
            ' compared against the table column whose name drops the trailing "_J" (BK1_ST for
            ' BK1_ST_J).
            Case "BK1_ST_J"
                If CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
                If CInt(drwSIFTTR("BK1_ST")) <> CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Red
                End If
            ' The break end time is compared against column BK1_ED in the same way.
            Case "BK1_ED_J"
                If CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
                If CInt(drwSIFTTR("BK1_ED")) <> CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Red
                End If
            ' The second break start time is compared against column BK2_ST.
            Case "BK2_ST_J"
                If CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
                If CInt(drwSIFTTR("BK2_ST")) <> CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Red
                End If
            ' The second break end time is compared against column BK2_ED.
            Case "BK2_ED_J"
                If CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
                If CInt(drwSIFTTR("BK2_ED")) <> CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Red
                End If
            ' The end time is compared against column TK_TIME. As with the other time cells, an
            ' unchanged nonzero value stays black.
            Case "TK_TIME_J"
                If CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
                If CInt(drwSIFTTR("TK_TIME")) <> CInt(Val(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", ""))) Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Red
                End If
            ' Hour cells use CDec directly instead of Val, so the text, after removing any colon,
            ' must parse as a number; empty text is not read as zero. There is no comparison with
            ' the stored row, so these cells never turn red here.
            Case "K_OVE_HOURS"
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            ' Zero working hours show in silver rather than white, unlike the other hour cells, so
            ' a zero here stays faintly visible.
            Case "JOB_HOURS"
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Silver
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            ' Zero overtime hours are shown in white and nonzero in black, with no comparison to
            ' stored data.
            Case "OVE_HOURS"
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "OVE_HOURS_S"
                ' The entered value is first passed through FncHours_30_Get and written back. The
                ' colour is then decided from the replaced value, not the typed one, so the zero
                ' test reflects what the cell finally holds.
                Me.MrsSIFT(sender_RowIndex, sender_CellName).Value = FncHours_30_Get(CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")))
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            ' Zero values show in white and nonzero values in black; the value itself is not
            ' rewritten here, unlike the cell below.
            Case "SOU_HOURS"
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            Case "SOU_HOURS_S"
                ' As with OVE_HOURS_S, the value is rewritten through FncHours_30_Get before the
                ' zero test, so the colour follows the converted value.
                Me.MrsSIFT(sender_RowIndex, sender_CellName).Value = FncHours_30_Get(CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")))
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            ' Zero shows white and nonzero black, the same rule as the other plain hour cells.
            Case "LAT_HOURS"
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
            ' This is the last case. Cell names not listed in the Select leave both the value and
            ' the colour untouched.
            Case "EAR_HOURS"
                If CDec(Replace(MrsSIFT(sender_RowIndex, sender_CellName).Value, ":", "")) = 0 Then
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.White
                Else
                    Me.MrsSIFT(sender_RowIndex, sender_CellName).Style.ForeColor = Color.Black
                End If
        End Select

    End Sub

#End Region

End Class
