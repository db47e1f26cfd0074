' Stand-in for GrapeCity MultiRow (GrapeCity.Win.MultiRow), the commercial grid no registry
' serves: the template side. Written from what src/Template1.Designer.vb and the form's designer
' set: plain classes holding what is set; GcMultiRow turns the template into grid columns.

Namespace GrapeCity.Win.MultiRow

    '/* 罫線の種類 */
    Public Enum LineStyle
        None
        [Double]
    End Enum

    '/* セル内の配置 (the names match DataGridViewContentAlignment) */
    Public Enum MultiRowContentAlignment
        NotSet
        TopRight
        MiddleCenter
        MiddleRight
    End Enum

    Public Enum MultiRowTriState
        NotSet
        [True]
    End Enum

    Public Enum MultiRowTextImageRelation
        NotSet
        Overlay
    End Enum

    Public Enum MultiRowSelectionMode
        NotSet
        CellSelect
    End Enum

    Public Enum TextEffect
        Flat
        Shadow
    End Enum

    Public Enum HoverDirection
        NotSet
        None
    End Enum

    Public Enum ImeSentenceMode
        NotSet
        NoConversion
    End Enum

    Public Enum CellButtonVisibility
        NotSet
        NotShown
    End Enum

    Public Enum SplitMode
        None
    End Enum

    '/* 罫線 */
    Public Class Line
        Public Sub New(ByVal style As LineStyle, ByVal color As Color)
            Me.Style = style
            Me.Color = color
        End Sub

        Public Property Style As LineStyle
        Public Property Color As Color
    End Class

    Public Class Border
        Public Property Left As Line
        Public Property Right As Line
        Public Property Top As Line
        Public Property Bottom As Line
        Public Property Outline As Line
    End Class

    '/* セルのスタイル */
    ' A style from the designer only holds what is set. A style handed out by a grid cell
    ' (Cell.Style, Cell.InheritedStyle) reads and writes BackColor, ForeColor and Font of that
    ' DataGridView cell style.
    Public Class CellStyle
        Private ReadOnly mGridStyle As DataGridViewCellStyle
        Private mBackColor As Color
        Private mForeColor As Color
        Private mFont As Font

        Public Sub New()
        End Sub

        Friend Sub New(ByVal gridStyle As DataGridViewCellStyle)
            mGridStyle = gridStyle
        End Sub

        Public Property BackColor As Color
            Get
                If mGridStyle IsNot Nothing Then Return mGridStyle.BackColor
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                If mGridStyle IsNot Nothing Then mGridStyle.BackColor = value Else mBackColor = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                If mGridStyle IsNot Nothing Then Return mGridStyle.ForeColor
                Return mForeColor
            End Get
            Set(ByVal value As Color)
                If mGridStyle IsNot Nothing Then mGridStyle.ForeColor = value Else mForeColor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                If mGridStyle IsNot Nothing Then Return mGridStyle.Font
                Return mFont
            End Get
            Set(ByVal value As Font)
                If mGridStyle IsNot Nothing Then mGridStyle.Font = value Else mFont = value
            End Set
        End Property

        ''' <summary>
        ''' Of this and the properties below, GcMultiRow's ApplyStyle uses only TextAlign and
        ''' DisabledBackColor; Border, Format, DisabledForeColor, SelectionForeColor and the rest
        ''' are held but never drawn, and on a style wrapping a grid cell they are not passed
        ''' through to it, unlike MultiRow.
        ''' </summary>
        Public Property Border As Border
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property SelectionForeColor As Color
        Public Property Format As String
        Public Property TextAlign As MultiRowContentAlignment
        Public Property ImageAlign As MultiRowContentAlignment
        Public Property TextAngle As Single
        Public Property TextEffect As TextEffect
        Public Property TextImageRelation As MultiRowTextImageRelation
        Public Property TextIndent As Integer
        Public Property WordWrap As MultiRowTriState
        Public Property Multiline As MultiRowTriState
        Public Property ImeMode As ImeMode
        Public Property ImeSentenceMode As ImeSentenceMode
    End Class

    '/* テンプレート */
    Public Class Template
        Inherits System.ComponentModel.Component

        Public ReadOnly Property Row As New Row()
        Public ReadOnly Property ColumnHeaders As New List(Of ColumnHeaderSection)
        ''' <summary>
        ''' Height, Width, RowsDefaultCellStyle and RowsDefaultHeaderCellStyle are not read when
        ''' GcMultiRow turns the template into columns, so in this stub they change nothing on
        ''' screen, unlike MultiRow.
        ''' </summary>
        Public Property Height As Integer
        Public Property Width As Integer
        Public Property RowsDefaultCellStyle As CellStyle
        Public Property RowsDefaultHeaderCellStyle As CellStyle
    End Class

    Public Class Row
        Public ReadOnly Property Cells As New List(Of Cell)
        Public Property Border As Border
        Public Property Height As Integer
        Public Property Width As Integer
    End Class

    Public Class ColumnHeaderSection
        Public ReadOnly Property Cells As New List(Of Cell)
        Public Property Name As String
        Public Property Height As Integer
        Public Property Width As Integer
    End Class

    '/* 見出しセル (Value is the header text) */
    Public Class ColumnHeaderCell
        Inherits Cell

        Public Property FlatStyle As FlatStyle
        Public Property HoverDirection As HoverDirection
        Public Property SelectionMode As MultiRowSelectionMode
    End Class

    Public Class TextBoxCell
        Inherits Cell

        Public Property MaxLength As Integer
    End Class

    Public Class NumericUpDownCell
        Inherits Cell

        Public Property DecimalPlaces As Integer
        Public Property Increment As Decimal
        Public Property Minimum As Decimal
        Public Property Maximum As Decimal
        Public Property InterceptArrowKeys As Boolean
        Public Property ShowSpinButton As CellButtonVisibility
        Public Property ShowSpinButtonInEditState As Boolean
    End Class

    '/* コンボセル (ValueAsIndex: the value is the item's index) */
    Public Class ComboBoxCell
        Inherits Cell

        Public ReadOnly Property Items As New List(Of Object)
        Public Property MaxDropDownItems As Integer
        Public Property ValueAsIndex As Boolean
    End Class

End Namespace
