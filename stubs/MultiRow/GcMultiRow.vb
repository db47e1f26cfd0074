' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow), the commercial grid no registry
' serves: the grid. Written from how the form uses MrsSIFT; built on Windows Forms' own
' DataGridView, one column per cell of Template.Row, so that the grid really shows and edits.

Namespace GrapeCity.Win.MultiRow

    '/* セル位置 */
    Public Structure CellPosition
        Public Sub New(ByVal rowIndex As Integer, ByVal cellName As String)
            Me.RowIndex = rowIndex
            Me.CellName = cellName
        End Sub

        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property CellName As String
    End Structure

    Public Class CellEventArgs
        Inherits EventArgs

        Public Sub New(ByVal rowIndex As Integer, ByVal cellName As String)
            Me.RowIndex = rowIndex
            Me.CellName = cellName
        End Sub

        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property CellName As String
    End Class

    Public Enum SelectionActions
        MoveToNextCell
    End Enum

    '/* キー割り当て */
    Public Class ShortcutKeyManager
        Friend ReadOnly Actions As New Dictionary(Of Keys, SelectionActions)

        Public Sub Register(ByVal action As SelectionActions, ByVal key As Keys)
            Actions(key) = action
        End Sub
    End Class

    '/* セル */
    ' A template cell holds what the designer sets. A cell handed out by GcMultiRow.Item reads
    ' and writes that DataGridView cell.
    Public Class Cell
        Private ReadOnly mGridCell As DataGridViewCell
        Private mValue As Object

        Public Sub New()
        End Sub

        Friend Sub New(ByVal gridCell As DataGridViewCell)
            mGridCell = gridCell
        End Sub

        Public Property Name As String
        Public Property DataField As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property TabIndex As Integer
        Public Property TabStop As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property HighlightText As Boolean

        Private mStyle As CellStyle
        Public Property Style As CellStyle
            Get
                If mGridCell IsNot Nothing Then Return New CellStyle(mGridCell.Style)
                Return mStyle
            End Get
            Set(ByVal value As CellStyle)
                ' On a cell from GcMultiRow.Item the value set is only kept in mStyle, and the
                ' getter still returns the grid cell's own style, so assigning a new style changes
                ' nothing on screen, unlike MultiRow; change BackColor, ForeColor or Font on the
                ' style that is read instead.
                mStyle = value
            End Set
        End Property

        Public Property Value As Object
            Get
                If mGridCell IsNot Nothing Then Return mGridCell.Value
                Return mValue
            End Get
            Set(ByVal value As Object)
                If mGridCell Is Nothing Then
                    mValue = value
                ElseIf Not Object.Equals(mGridCell.Value, value) Then
                    ' Only a real change is written, so CellValueChanged is raised only then.
                    mGridCell.Value = value
                End If
            End Set
        End Property

        ''' <summary>The style in effect for the cell (grid, column and cell styles together).</summary>
        Public ReadOnly Property InheritedStyle As CellStyle
            Get
                If mGridCell IsNot Nothing Then Return New CellStyle(mGridCell.InheritedStyle)
                Return Style
            End Get
        End Property
    End Class

    '/* ValueAsIndex のコンボ: the value is the item's index; the item's text is shown and chosen */
    Friend Class IndexComboBoxCell
        Inherits DataGridViewComboBoxCell

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As System.ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            If TypeOf value Is Integer AndAlso CInt(value) >= 0 AndAlso CInt(value) < Items.Count Then Return CStr(Items(CInt(value)))
            Return ""
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Return Items.IndexOf(formattedValue)
        End Function
    End Class

    '/* マルチロウ */
    Public Class GcMultiRow
        Inherits DataGridView

        Private mTemplate As Template
        Private mDefaultCellStyle As CellStyle
        Private ReadOnly mShortcutKeyManager As New ShortcutKeyManager()
        ' Above 0 while one of the grid's events is being handled.
        Private mEventDepth As Integer
        Private mReshaping As Boolean

        Public Shadows Event CellEnter As EventHandler(Of CellEventArgs)
        Public Shadows Event CellValueChanged As EventHandler(Of CellEventArgs)
        Public Shadows Event CellValidated As EventHandler(Of CellEventArgs)
        Public Shadows Event CellContentClick As EventHandler(Of CellEventArgs)

        Public Sub New()
            RowHeadersVisible = False
            AllowUserToResizeRows = False
            EnableHeadersVisualStyles = False
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            SelectionMode = DataGridViewSelectionMode.CellSelect
        End Sub

        ''' <summary>
        ''' AllowUserToResize, SplitMode and AlternatingRowsDefaultHeaderCellStyle are only stored
        ''' here and nothing reads them, so in this stub setting them changes nothing on screen,
        ''' unlike MultiRow.
        ''' </summary>
        Public Property AllowUserToResize As Boolean
        Public Property SplitMode As SplitMode
        Public Property AlternatingRowsDefaultHeaderCellStyle As CellStyle

        Public Shadows Property DefaultCellStyle As CellStyle
            Get
                Return mDefaultCellStyle
            End Get
            Set(ByVal value As CellStyle)
                mDefaultCellStyle = value
                If value IsNot Nothing Then ApplyStyle(value, MyBase.DefaultCellStyle, True)
            End Set
        End Property

        Public ReadOnly Property ShortcutKeyManager As ShortcutKeyManager
            Get
                Return mShortcutKeyManager
            End Get
        End Property

        '/* テンプレート: one column per cell of Template.Row, left to right */
        Public Property Template As Template
            Get
                Return mTemplate
            End Get
            Set(ByVal value As Template)
                mTemplate = value
                Columns.Clear()
                If value Is Nothing Then Exit Property

                Dim headerHeight As Integer = 0
                For Each section As ColumnHeaderSection In value.ColumnHeaders
                    headerHeight = Math.Max(headerHeight, section.Height)
                Next
                If headerHeight > 0 Then ColumnHeadersHeight = headerHeight
                If value.Row.Height > 0 Then RowTemplate.Height = value.Row.Height

                ' Cells are ordered by Location.X alone and Location.Y is never read, so cells
                ' that MultiRow would draw on several lines of one record land side by side as
                ' columns of a single line.
                For Each templateCell As Cell In value.Row.Cells.OrderBy(Function(c) c.Location.X)
                    Columns.Add(NewColumn(templateCell, value))
                Next
            End Set
        End Property

        Private Function NewColumn(ByVal templateCell As Cell, ByVal owner As Template) As DataGridViewColumn
            Dim column As DataGridViewColumn
            Dim combo As ComboBoxCell = TryCast(templateCell, ComboBoxCell)

            If combo IsNot Nothing Then
                Dim comboColumn As New DataGridViewComboBoxColumn()
                If combo.ValueAsIndex Then comboColumn.CellTemplate = New IndexComboBoxCell()
                comboColumn.Items.AddRange(combo.Items.ToArray())
                If combo.MaxDropDownItems > 0 Then comboColumn.MaxDropDownItems = combo.MaxDropDownItems
                column = comboColumn
            Else
                Dim textColumn As New DataGridViewTextBoxColumn()
                Dim textCell As TextBoxCell = TryCast(templateCell, TextBoxCell)
                If textCell IsNot Nothing AndAlso textCell.MaxLength > 0 Then textColumn.MaxInputLength = textCell.MaxLength
                Dim numericCell As NumericUpDownCell = TryCast(templateCell, NumericUpDownCell)
                ' The numeric cell becomes a plain text column: only DecimalPlaces is carried
                ' over, as an "F" display format, so no spin button appears and Minimum, Maximum
                ' and Increment from the template do not bound what is typed, unlike MultiRow's
                ' NumericUpDownCell.
                If numericCell IsNot Nothing AndAlso numericCell.DecimalPlaces > 0 Then
                    textColumn.DefaultCellStyle.Format = "F" & numericCell.DecimalPlaces
                End If
                column = textColumn
            End If

            column.Name = templateCell.Name
            column.Tag = templateCell
            column.Width = templateCell.Size.Width
            column.ReadOnly = templateCell.ReadOnly OrElse Not templateCell.Enabled
            column.SortMode = DataGridViewColumnSortMode.NotSortable
            If templateCell.Style IsNot Nothing Then ApplyStyle(templateCell.Style, column.DefaultCellStyle, templateCell.Enabled)

            ' The header text is the column header cell standing at the same X.
            For Each section As ColumnHeaderSection In owner.ColumnHeaders
                For Each header As Cell In section.Cells
                    If header.Location.X = templateCell.Location.X Then
                        column.HeaderText = CStr(header.Value)
                        If header.Style IsNot Nothing Then ApplyStyle(header.Style, column.HeaderCell.Style, True)
                    End If
                Next
            Next
            Return column
        End Function

        Private Shared Sub ApplyStyle(ByVal style As CellStyle, ByVal target As DataGridViewCellStyle, ByVal enabled As Boolean)
            If style.Font IsNot Nothing Then target.Font = style.Font
            If Not style.ForeColor.IsEmpty Then target.ForeColor = style.ForeColor
            If Not style.BackColor.IsEmpty Then target.BackColor = style.BackColor
            If Not enabled AndAlso Not style.DisabledBackColor.IsEmpty Then target.BackColor = style.DisabledBackColor
            If style.TextAlign <> MultiRowContentAlignment.NotSet Then
                target.Alignment = CType([Enum].Parse(GetType(DataGridViewContentAlignment), style.TextAlign.ToString()), DataGridViewContentAlignment)
            End If
        End Sub

        '/* 行数 */
        ' Rows dropped or added by code move the current cell, but no user leaves or enters a cell:
        ' the grid's events are not raised meanwhile, and no cell is left current.
        Public Shadows Property RowCount As Integer
            Get
                Return MyBase.RowCount
            End Get
            Set(ByVal value As Integer)
                Reshape(Sub() MyBase.RowCount = value)
            End Set
        End Property

        Public Shadows Property AllowUserToAddRows As Boolean
            Get
                Return MyBase.AllowUserToAddRows
            End Get
            Set(ByVal value As Boolean)
                Reshape(Sub() MyBase.AllowUserToAddRows = value)
            End Set
        End Property

        Private Sub Reshape(ByVal change As Action)
            mReshaping = True
            Try
                change()
                CurrentCell = Nothing
            Finally
                mReshaping = False
            End Try
        End Sub

        '/* セル */
        Default Public Shadows ReadOnly Property Item(ByVal rowIndex As Integer, ByVal cellName As String) As Cell
            Get
                ' Each call wraps the DataGridView cell in a new Cell, so Name, ReadOnly, Enabled,
                ' TabStop and the other plain properties read as a new Cell's defaults (Nothing,
                ' False, True, True) and setting them changes nothing on the grid; MultiRow's
                ' indexer instead gives the row's cell with its own settings. Only Value, Style
                ' and InheritedStyle reach the grid here.
                Return New Cell(Rows(rowIndex).Cells(cellName))
            End Get
        End Property

        '/* カレントセル */
        ' Inside one of the grid's events DataGridView cannot change its current cell, so the move
        ' is made once the event is over.
        Public Property CurrentCellPosition As CellPosition
            Get
                If CurrentCell Is Nothing Then Return New CellPosition(-1, Nothing)
                Return New CellPosition(CurrentCell.RowIndex, Columns(CurrentCell.ColumnIndex).Name)
            End Get
            Set(ByVal value As CellPosition)
                If mEventDepth > 0 AndAlso IsHandleCreated Then
                    BeginInvoke(New Action(Sub() CurrentCell = Rows(value.RowIndex).Cells(value.CellName)))
                Else
                    CurrentCell = Rows(value.RowIndex).Cells(value.CellName)
                End If
            End Set
        End Property

        '/* イベント */
        Private Function Args(ByVal e As DataGridViewCellEventArgs) As CellEventArgs
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return Nothing
            Return New CellEventArgs(e.RowIndex, Columns(e.ColumnIndex).Name)
        End Function

        Private Sub Raise(ByVal e As CellEventArgs, ByVal handler As Action(Of CellEventArgs))
            If e Is Nothing OrElse mReshaping Then Exit Sub
            mEventDepth += 1
            Try
                handler(e)
            Finally
                mEventDepth -= 1
            End Try
        End Sub

        Protected Overrides Sub OnCellEnter(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellEnter(e)
            Raise(Args(e), Sub(a) RaiseEvent CellEnter(Me, a))
        End Sub

        Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            Raise(Args(e), Sub(a) RaiseEvent CellValueChanged(Me, a))
        End Sub

        ' CellValidated follows every leaving of a cell, edited or not, once the typed value is in
        ' the cell. Mono's DataGridView raises its own CellValidated only for an edited cell and
        ' before the value is stored, but CellLeave after it.
        Protected Overrides Sub OnCellLeave(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellLeave(e)
            Raise(Args(e), Sub(a) RaiseEvent CellValidated(Me, a))
        End Sub

        ' Focus leaving the grid leaves its current cell too.
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e)
            If IsCurrentCellInEditMode Then EndEdit()
            If CurrentCell IsNot Nothing Then Raise(Args(New DataGridViewCellEventArgs(CurrentCell.ColumnIndex, CurrentCell.RowIndex)), Sub(a) RaiseEvent CellValidated(Me, a))
        End Sub

        Protected Overrides Sub OnCellContentClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            Raise(Args(e), Sub(a) RaiseEvent CellContentClick(Me, a))
        End Sub

        '/* 登録キー (ShortcutKeyManager): also while a cell is being edited */
        Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
            If DoShortcut(keyData) Then Return True
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            If DoShortcut(e.KeyData) Then Return True
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        Private Function DoShortcut(ByVal keyData As Keys) As Boolean
            Dim action As SelectionActions
            If Not mShortcutKeyManager.Actions.TryGetValue(keyData, action) Then Return False
            If CurrentCell Is Nothing Then Return False

            Select Case action
                Case SelectionActions.MoveToNextCell
                    ' The next cell to the right that is a tab stop, then the next row's first.
                    Dim rowIndex As Integer = CurrentCell.RowIndex
                    Dim columnIndex As Integer = CurrentCell.ColumnIndex
                    Do
                        columnIndex += 1
                        If columnIndex >= ColumnCount Then
                            rowIndex += 1
                            If rowIndex >= RowCount Then Return True
                            columnIndex = 0
                        End If
                        Dim templateCell As Cell = TryCast(Columns(columnIndex).Tag, Cell)
                        If Columns(columnIndex).Visible AndAlso (templateCell Is Nothing OrElse templateCell.TabStop) Then Exit Do
                    Loop
                    CurrentCell = Rows(rowIndex).Cells(columnIndex)
            End Select
            Return True
        End Function

    End Class

End Namespace
