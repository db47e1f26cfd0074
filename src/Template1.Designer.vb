<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.ComponentModel.ToolboxItem(True)> _
Public Class Template1
    Inherits GrapeCity.Win.MultiRow.Template

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle52 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle53 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle54 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle55 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle56 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle57 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle58 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle59 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle60 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle61 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle62 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle63 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle64 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle65 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle66 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle67 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle68 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle69 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle70 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border36 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle71 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border37 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle72 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle73 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border39 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle75 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle74 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell15 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell16 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell21 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell22 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell23 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell24 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell25 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell26 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell32 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell35 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell36 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell37 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell38 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell39 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell40 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell42 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell43 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.SK_TIME_J = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.CD_TEXT = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.CD_TEXT_J = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.YOUBI = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.DD = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.BK1_ST_J = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.BK1_ED_J = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.BK2_ST_J = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.BK2_ED_J = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TK_TIME_J = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.JOB_HOURS = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.LAT_HOURS = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.EAR_HOURS = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.SOU_HOURS_S = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.SOU_HOURS = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.OVE_HOURS_S = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.OVE_HOURS = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.K_OVE_HOURS = New GrapeCity.Win.MultiRow.NumericUpDownCell()
        Me.SFLAG_J = New GrapeCity.Win.MultiRow.ComboBoxCell()
        '
        'Border8
        '
        Border8.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        '
        'Row
        '
        Me.Row.Border = Border8
        Me.Row.Cells.Add(Me.K_OVE_HOURS)
        Me.Row.Cells.Add(Me.SK_TIME_J)
        Me.Row.Cells.Add(Me.CD_TEXT)
        Me.Row.Cells.Add(Me.CD_TEXT_J)
        Me.Row.Cells.Add(Me.YOUBI)
        Me.Row.Cells.Add(Me.DD)
        Me.Row.Cells.Add(Me.LAT_HOURS)
        Me.Row.Cells.Add(Me.BK1_ST_J)
        Me.Row.Cells.Add(Me.BK1_ED_J)
        Me.Row.Cells.Add(Me.BK2_ST_J)
        Me.Row.Cells.Add(Me.BK2_ED_J)
        Me.Row.Cells.Add(Me.TK_TIME_J)
        Me.Row.Cells.Add(Me.OVE_HOURS)
        Me.Row.Cells.Add(Me.OVE_HOURS_S)
        Me.Row.Cells.Add(Me.SOU_HOURS_S)
        Me.Row.Cells.Add(Me.EAR_HOURS)
        Me.Row.Cells.Add(Me.SFLAG_J)
        Me.Row.Cells.Add(Me.JOB_HOURS)
        Me.Row.Cells.Add(Me.SOU_HOURS)
        Me.Row.Height = 32
        Me.Row.Width = 1213
        '
        'ColumnHeaderSection1
        '
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell4)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell9)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell15)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell16)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell21)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell22)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell23)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell24)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell25)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell26)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell32)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell35)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell36)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell37)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell38)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell39)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell40)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell42)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell43)
        Me.ColumnHeaderSection1.Height = 30
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.ColumnHeaderSection1.Width = 1213
        '
        'ColumnHeaderCell4
        '
        Me.ColumnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(1144, 0)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell4.Size = New System.Drawing.Size(68, 30)
        CellStyle37.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle37.Border = Border7
        CellStyle37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle37.ForeColor = System.Drawing.SystemColors.Info
        CellStyle37.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle37.TextAngle = 0.0!
        CellStyle37.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle37.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle37.TextIndent = 0
        CellStyle37.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell4.Style = CellStyle37
        Me.ColumnHeaderCell4.TabIndex = 5
        Me.ColumnHeaderCell4.Value = "早退"
        '
        'ColumnHeaderCell9
        '
        Me.ColumnHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell9.Location = New System.Drawing.Point(0, 0)
        Me.ColumnHeaderCell9.Name = "ColumnHeaderCell9"
        Me.ColumnHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell9.Size = New System.Drawing.Size(49, 30)
        CellStyle38.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle38.Border = Border9
        CellStyle38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle38.ForeColor = System.Drawing.SystemColors.Info
        CellStyle38.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle38.TextAngle = 0.0!
        CellStyle38.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle38.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle38.TextIndent = 0
        CellStyle38.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell9.Style = CellStyle38
        Me.ColumnHeaderCell9.TabIndex = 22
        Me.ColumnHeaderCell9.Value = "予定"
        '
        'ColumnHeaderCell15
        '
        Me.ColumnHeaderCell15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell15.Location = New System.Drawing.Point(49, 0)
        Me.ColumnHeaderCell15.Name = "ColumnHeaderCell15"
        Me.ColumnHeaderCell15.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell15.Size = New System.Drawing.Size(49, 30)
        CellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle39.Border = Border10
        CellStyle39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle39.ForeColor = System.Drawing.SystemColors.Info
        CellStyle39.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle39.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle39.TextAngle = 0.0!
        CellStyle39.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle39.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle39.TextIndent = 0
        CellStyle39.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell15.Style = CellStyle39
        Me.ColumnHeaderCell15.TabIndex = 23
        Me.ColumnHeaderCell15.Value = "結果"
        '
        'ColumnHeaderCell16
        '
        Me.ColumnHeaderCell16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell16.Location = New System.Drawing.Point(98, 0)
        Me.ColumnHeaderCell16.Name = "ColumnHeaderCell16"
        Me.ColumnHeaderCell16.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell16.Size = New System.Drawing.Size(46, 30)
        CellStyle40.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle40.Border = Border11
        CellStyle40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle40.ForeColor = System.Drawing.SystemColors.Info
        CellStyle40.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle40.TextAngle = 0.0!
        CellStyle40.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle40.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle40.TextIndent = 0
        CellStyle40.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell16.Style = CellStyle40
        Me.ColumnHeaderCell16.TabIndex = 24
        Me.ColumnHeaderCell16.Value = "日"
        '
        'ColumnHeaderCell21
        '
        Me.ColumnHeaderCell21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell21.Location = New System.Drawing.Point(144, 0)
        Me.ColumnHeaderCell21.Name = "ColumnHeaderCell21"
        Me.ColumnHeaderCell21.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell21.Size = New System.Drawing.Size(40, 30)
        CellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle41.Border = Border12
        CellStyle41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle41.ForeColor = System.Drawing.SystemColors.Info
        CellStyle41.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle41.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle41.TextAngle = 0.0!
        CellStyle41.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle41.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle41.TextIndent = 0
        CellStyle41.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell21.Style = CellStyle41
        Me.ColumnHeaderCell21.TabIndex = 25
        Me.ColumnHeaderCell21.Value = "曜"
        '
        'ColumnHeaderCell22
        '
        Me.ColumnHeaderCell22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell22.Location = New System.Drawing.Point(1076, 0)
        Me.ColumnHeaderCell22.Name = "ColumnHeaderCell22"
        Me.ColumnHeaderCell22.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell22.Size = New System.Drawing.Size(68, 30)
        CellStyle42.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle42.Border = Border13
        CellStyle42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle42.ForeColor = System.Drawing.SystemColors.Info
        CellStyle42.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle42.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle42.TextAngle = 0.0!
        CellStyle42.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle42.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle42.TextIndent = 0
        CellStyle42.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell22.Style = CellStyle42
        Me.ColumnHeaderCell22.TabIndex = 26
        Me.ColumnHeaderCell22.Value = "遅刻"
        '
        'ColumnHeaderCell23
        '
        Me.ColumnHeaderCell23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell23.Location = New System.Drawing.Point(1008, 0)
        Me.ColumnHeaderCell23.Name = "ColumnHeaderCell23"
        Me.ColumnHeaderCell23.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell23.Size = New System.Drawing.Size(68, 30)
        CellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle43.Border = Border14
        CellStyle43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle43.ForeColor = System.Drawing.SystemColors.Info
        CellStyle43.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle43.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle43.TextAngle = 0.0!
        CellStyle43.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle43.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle43.TextIndent = 0
        CellStyle43.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell23.Style = CellStyle43
        Me.ColumnHeaderCell23.TabIndex = 27
        Me.ColumnHeaderCell23.Value = "☆相殺"
        '
        'ColumnHeaderCell24
        '
        Me.ColumnHeaderCell24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell24.Location = New System.Drawing.Point(940, 0)
        Me.ColumnHeaderCell24.Name = "ColumnHeaderCell24"
        Me.ColumnHeaderCell24.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell24.Size = New System.Drawing.Size(68, 30)
        CellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle44.Border = Border15
        CellStyle44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle44.ForeColor = System.Drawing.SystemColors.Info
        CellStyle44.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle44.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle44.TextAngle = 0.0!
        CellStyle44.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle44.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle44.TextIndent = 0
        CellStyle44.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell24.Style = CellStyle44
        Me.ColumnHeaderCell24.TabIndex = 28
        Me.ColumnHeaderCell24.Value = "相殺"
        '
        'ColumnHeaderCell25
        '
        Me.ColumnHeaderCell25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell25.Location = New System.Drawing.Point(872, 0)
        Me.ColumnHeaderCell25.Name = "ColumnHeaderCell25"
        Me.ColumnHeaderCell25.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell25.Size = New System.Drawing.Size(68, 30)
        CellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle45.Border = Border16
        CellStyle45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle45.ForeColor = System.Drawing.SystemColors.Info
        CellStyle45.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle45.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle45.TextAngle = 0.0!
        CellStyle45.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle45.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle45.TextIndent = 0
        CellStyle45.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell25.Style = CellStyle45
        Me.ColumnHeaderCell25.TabIndex = 29
        Me.ColumnHeaderCell25.Value = "☆超過"
        '
        'ColumnHeaderCell26
        '
        Me.ColumnHeaderCell26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell26.Location = New System.Drawing.Point(804, 0)
        Me.ColumnHeaderCell26.Name = "ColumnHeaderCell26"
        Me.ColumnHeaderCell26.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell26.Size = New System.Drawing.Size(68, 30)
        CellStyle46.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle46.Border = Border17
        CellStyle46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle46.ForeColor = System.Drawing.SystemColors.Info
        CellStyle46.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle46.TextAngle = 0.0!
        CellStyle46.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle46.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle46.TextIndent = 0
        CellStyle46.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell26.Style = CellStyle46
        Me.ColumnHeaderCell26.TabIndex = 30
        Me.ColumnHeaderCell26.Value = "超過"
        '
        'ColumnHeaderCell32
        '
        Me.ColumnHeaderCell32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell32.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell32.Location = New System.Drawing.Point(260, 0)
        Me.ColumnHeaderCell32.Name = "ColumnHeaderCell32"
        Me.ColumnHeaderCell32.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell32.Size = New System.Drawing.Size(68, 30)
        CellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle47.Border = Border18
        CellStyle47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle47.ForeColor = System.Drawing.SystemColors.Info
        CellStyle47.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle47.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle47.TextAngle = 0.0!
        CellStyle47.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle47.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle47.TextIndent = 0
        CellStyle47.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell32.Style = CellStyle47
        Me.ColumnHeaderCell32.TabIndex = 36
        Me.ColumnHeaderCell32.Value = "出勤"
        '
        'ColumnHeaderCell35
        '
        Me.ColumnHeaderCell35.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell35.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell35.Location = New System.Drawing.Point(184, 0)
        Me.ColumnHeaderCell35.Name = "ColumnHeaderCell35"
        Me.ColumnHeaderCell35.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell35.Size = New System.Drawing.Size(76, 30)
        CellStyle48.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle48.Border = Border19
        CellStyle48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle48.ForeColor = System.Drawing.SystemColors.Info
        CellStyle48.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle48.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle48.TextAngle = 0.0!
        CellStyle48.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle48.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle48.TextIndent = 0
        CellStyle48.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell35.Style = CellStyle48
        Me.ColumnHeaderCell35.TabIndex = 39
        Me.ColumnHeaderCell35.Value = "区分"
        '
        'ColumnHeaderCell36
        '
        Me.ColumnHeaderCell36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell36.Location = New System.Drawing.Point(736, 0)
        Me.ColumnHeaderCell36.Name = "ColumnHeaderCell36"
        Me.ColumnHeaderCell36.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell36.Size = New System.Drawing.Size(68, 30)
        CellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle49.Border = Border20
        CellStyle49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle49.ForeColor = System.Drawing.SystemColors.Info
        CellStyle49.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle49.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle49.TextAngle = 0.0!
        CellStyle49.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle49.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle49.TextIndent = 0
        CellStyle49.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell36.Style = CellStyle49
        Me.ColumnHeaderCell36.TabIndex = 40
        Me.ColumnHeaderCell36.Value = "労働計"
        '
        'ColumnHeaderCell37
        '
        Me.ColumnHeaderCell37.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell37.Location = New System.Drawing.Point(668, 0)
        Me.ColumnHeaderCell37.Name = "ColumnHeaderCell37"
        Me.ColumnHeaderCell37.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell37.Size = New System.Drawing.Size(68, 30)
        CellStyle50.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle50.Border = Border21
        CellStyle50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle50.ForeColor = System.Drawing.SystemColors.Info
        CellStyle50.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle50.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle50.TextAngle = 0.0!
        CellStyle50.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle50.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle50.TextIndent = 0
        CellStyle50.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell37.Style = CellStyle50
        Me.ColumnHeaderCell37.TabIndex = 41
        Me.ColumnHeaderCell37.Value = "休憩超"
        '
        'ColumnHeaderCell38
        '
        Me.ColumnHeaderCell38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell38.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell38.Location = New System.Drawing.Point(600, 0)
        Me.ColumnHeaderCell38.Name = "ColumnHeaderCell38"
        Me.ColumnHeaderCell38.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell38.Size = New System.Drawing.Size(68, 30)
        CellStyle51.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle51.Border = Border22
        CellStyle51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle51.ForeColor = System.Drawing.SystemColors.Info
        CellStyle51.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle51.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle51.TextAngle = 0.0!
        CellStyle51.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle51.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle51.TextIndent = 0
        CellStyle51.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell38.Style = CellStyle51
        Me.ColumnHeaderCell38.TabIndex = 42
        Me.ColumnHeaderCell38.Value = "退出"
        '
        'ColumnHeaderCell39
        '
        Me.ColumnHeaderCell39.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell39.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell39.Location = New System.Drawing.Point(532, 0)
        Me.ColumnHeaderCell39.Name = "ColumnHeaderCell39"
        Me.ColumnHeaderCell39.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell39.Size = New System.Drawing.Size(68, 30)
        CellStyle52.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle52.Border = Border23
        CellStyle52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle52.ForeColor = System.Drawing.SystemColors.Info
        CellStyle52.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle52.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle52.TextAngle = 0.0!
        CellStyle52.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle52.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle52.TextIndent = 0
        CellStyle52.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell39.Style = CellStyle52
        Me.ColumnHeaderCell39.TabIndex = 43
        Me.ColumnHeaderCell39.Value = "休入"
        '
        'ColumnHeaderCell40
        '
        Me.ColumnHeaderCell40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell40.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell40.Location = New System.Drawing.Point(328, 0)
        Me.ColumnHeaderCell40.Name = "ColumnHeaderCell40"
        Me.ColumnHeaderCell40.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell40.Size = New System.Drawing.Size(68, 30)
        CellStyle53.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle53.Border = Border24
        CellStyle53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle53.ForeColor = System.Drawing.SystemColors.Info
        CellStyle53.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle53.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle53.TextAngle = 0.0!
        CellStyle53.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle53.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle53.TextIndent = 0
        CellStyle53.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell40.Style = CellStyle53
        Me.ColumnHeaderCell40.TabIndex = 44
        Me.ColumnHeaderCell40.Value = "昼出"
        '
        'ColumnHeaderCell42
        '
        Me.ColumnHeaderCell42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell42.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell42.Location = New System.Drawing.Point(464, 0)
        Me.ColumnHeaderCell42.Name = "ColumnHeaderCell42"
        Me.ColumnHeaderCell42.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell42.Size = New System.Drawing.Size(68, 30)
        CellStyle54.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle54.Border = Border25
        CellStyle54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle54.ForeColor = System.Drawing.SystemColors.Info
        CellStyle54.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle54.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle54.TextAngle = 0.0!
        CellStyle54.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle54.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle54.TextIndent = 0
        CellStyle54.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell42.Style = CellStyle54
        Me.ColumnHeaderCell42.TabIndex = 46
        Me.ColumnHeaderCell42.Value = "休出"
        '
        'ColumnHeaderCell43
        '
        Me.ColumnHeaderCell43.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell43.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell43.Location = New System.Drawing.Point(396, 0)
        Me.ColumnHeaderCell43.Name = "ColumnHeaderCell43"
        Me.ColumnHeaderCell43.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellSelect
        Me.ColumnHeaderCell43.Size = New System.Drawing.Size(68, 30)
        CellStyle55.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle55.Border = Border26
        CellStyle55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle55.ForeColor = System.Drawing.SystemColors.Info
        CellStyle55.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle55.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle55.TextAngle = 0.0!
        CellStyle55.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        CellStyle55.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.Overlay
        CellStyle55.TextIndent = 0
        CellStyle55.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.ColumnHeaderCell43.Style = CellStyle55
        Me.ColumnHeaderCell43.TabIndex = 47
        Me.ColumnHeaderCell43.Value = "昼入"
        '
        'SK_TIME_J
        '
        Me.SK_TIME_J.DataField = "SK_TIME_J"
        Me.SK_TIME_J.Location = New System.Drawing.Point(260, 0)
        Me.SK_TIME_J.MaxLength = 5
        Me.SK_TIME_J.Name = "SK_TIME_J"
        Me.SK_TIME_J.Size = New System.Drawing.Size(68, 32)
        Border27.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border27.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border27.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border27.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        CellStyle56.Border = Border27
        CellStyle56.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle56.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle56.Format = "#"
        CellStyle56.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle56.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        CellStyle56.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle56.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        Me.SK_TIME_J.Style = CellStyle56
        Me.SK_TIME_J.TabIndex = 5
        '
        'CD_TEXT
        '
        Me.CD_TEXT.DataField = "CD_TEXT"
        Me.CD_TEXT.HighlightText = True
        Me.CD_TEXT.Location = New System.Drawing.Point(0, 0)
        Me.CD_TEXT.MaxLength = 4
        Me.CD_TEXT.Name = "CD_TEXT"
        Me.CD_TEXT.Size = New System.Drawing.Size(49, 32)
        CellStyle57.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle57.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle57.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        Me.CD_TEXT.Style = CellStyle57
        Me.CD_TEXT.TabIndex = 1
        '
        'CD_TEXT_J
        '
        Me.CD_TEXT_J.DataField = "CD_TEXT_J"
        Me.CD_TEXT_J.HighlightText = True
        Me.CD_TEXT_J.Location = New System.Drawing.Point(49, 0)
        Me.CD_TEXT_J.MaxLength = 4
        Me.CD_TEXT_J.Name = "CD_TEXT_J"
        Me.CD_TEXT_J.Size = New System.Drawing.Size(49, 32)
        CellStyle58.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle58.ImeMode = System.Windows.Forms.ImeMode.Off
        CellStyle58.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        Me.CD_TEXT_J.Style = CellStyle58
        Me.CD_TEXT_J.TabIndex = 2
        '
        'YOUBI
        '
        Me.YOUBI.DataField = "YOUBI"
        Me.YOUBI.Enabled = False
        Me.YOUBI.HighlightText = True
        Me.YOUBI.Location = New System.Drawing.Point(144, 0)
        Me.YOUBI.MaxLength = 4
        Me.YOUBI.Name = "YOUBI"
        Me.YOUBI.ReadOnly = True
        Me.YOUBI.Size = New System.Drawing.Size(40, 32)
        CellStyle59.BackColor = System.Drawing.Color.White
        CellStyle59.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle59.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle59.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle59.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        CellStyle59.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        Me.YOUBI.Style = CellStyle59
        Me.YOUBI.TabIndex = 4
        Me.YOUBI.TabStop = False
        '
        'DD
        '
        Me.DD.DataField = "DD"
        Me.DD.Enabled = False
        Me.DD.HighlightText = True
        Me.DD.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DD.InterceptArrowKeys = False
        Me.DD.Location = New System.Drawing.Point(98, 0)
        Me.DD.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.DD.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DD.Name = "DD"
        Me.DD.ReadOnly = True
        Me.DD.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.DD.ShowSpinButtonInEditState = False
        Me.DD.Size = New System.Drawing.Size(46, 32)
        CellStyle60.BackColor = System.Drawing.Color.White
        CellStyle60.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle60.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle60.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle60.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.DD.Style = CellStyle60
        Me.DD.TabIndex = 3
        Me.DD.TabStop = False
        '
        'BK1_ST_J
        '
        Me.BK1_ST_J.DataField = "BK1_ST_J"
        Me.BK1_ST_J.Location = New System.Drawing.Point(328, 0)
        Me.BK1_ST_J.MaxLength = 5
        Me.BK1_ST_J.Name = "BK1_ST_J"
        Me.BK1_ST_J.Size = New System.Drawing.Size(68, 32)
        Border28.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border28.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border28.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border28.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        CellStyle61.Border = Border28
        CellStyle61.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle61.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle61.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle61.Format = "#"
        CellStyle61.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle61.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        CellStyle61.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle61.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        Me.BK1_ST_J.Style = CellStyle61
        Me.BK1_ST_J.TabIndex = 6
        '
        'BK1_ED_J
        '
        Me.BK1_ED_J.DataField = "BK1_ED_J"
        Me.BK1_ED_J.Location = New System.Drawing.Point(396, 0)
        Me.BK1_ED_J.MaxLength = 5
        Me.BK1_ED_J.Name = "BK1_ED_J"
        Me.BK1_ED_J.Size = New System.Drawing.Size(68, 32)
        Border29.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border29.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border29.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border29.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        CellStyle62.Border = Border29
        CellStyle62.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle62.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle62.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle62.Format = "#"
        CellStyle62.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle62.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        CellStyle62.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle62.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        Me.BK1_ED_J.Style = CellStyle62
        Me.BK1_ED_J.TabIndex = 7
        '
        'BK2_ST_J
        '
        Me.BK2_ST_J.DataField = "BK2_ST_J"
        Me.BK2_ST_J.Location = New System.Drawing.Point(464, 0)
        Me.BK2_ST_J.MaxLength = 5
        Me.BK2_ST_J.Name = "BK2_ST_J"
        Me.BK2_ST_J.Size = New System.Drawing.Size(68, 32)
        Border30.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border30.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border30.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border30.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        CellStyle63.Border = Border30
        CellStyle63.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle63.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle63.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle63.Format = "#"
        CellStyle63.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle63.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        CellStyle63.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle63.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        Me.BK2_ST_J.Style = CellStyle63
        Me.BK2_ST_J.TabIndex = 8
        '
        'BK2_ED_J
        '
        Me.BK2_ED_J.DataField = "BK2_ED_J"
        Me.BK2_ED_J.Location = New System.Drawing.Point(532, 0)
        Me.BK2_ED_J.MaxLength = 5
        Me.BK2_ED_J.Name = "BK2_ED_J"
        Me.BK2_ED_J.Size = New System.Drawing.Size(68, 32)
        Border31.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border31.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border31.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border31.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        CellStyle64.Border = Border31
        CellStyle64.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle64.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle64.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle64.Format = "#"
        CellStyle64.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle64.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        CellStyle64.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle64.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        Me.BK2_ED_J.Style = CellStyle64
        Me.BK2_ED_J.TabIndex = 9
        '
        'TK_TIME_J
        '
        Me.TK_TIME_J.DataField = "TK_TIME_J"
        Me.TK_TIME_J.Location = New System.Drawing.Point(600, 0)
        Me.TK_TIME_J.MaxLength = 5
        Me.TK_TIME_J.Name = "TK_TIME_J"
        Me.TK_TIME_J.Size = New System.Drawing.Size(68, 32)
        Border32.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        Border32.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border32.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border32.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.LightGray)
        CellStyle65.Border = Border32
        CellStyle65.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle65.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle65.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle65.Format = "#"
        CellStyle65.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle65.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoConversion
        CellStyle65.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle65.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Shadow
        Me.TK_TIME_J.Style = CellStyle65
        Me.TK_TIME_J.TabIndex = 10
        '
        'JOB_HOURS
        '
        Me.JOB_HOURS.DataField = "JOB_HOURS"
        Me.JOB_HOURS.DecimalPlaces = 1
        Me.JOB_HOURS.HighlightText = True
        Me.JOB_HOURS.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JOB_HOURS.InterceptArrowKeys = False
        Me.JOB_HOURS.Location = New System.Drawing.Point(736, 0)
        Me.JOB_HOURS.Maximum = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.JOB_HOURS.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147352576})
        Me.JOB_HOURS.Name = "JOB_HOURS"
        Me.JOB_HOURS.ReadOnly = True
        Me.JOB_HOURS.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.JOB_HOURS.ShowSpinButtonInEditState = False
        Me.JOB_HOURS.Size = New System.Drawing.Size(68, 32)
        Border33.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border33.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle66.Border = Border33
        CellStyle66.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle66.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle66.ForeColor = System.Drawing.Color.Black
        CellStyle66.Format = "00"
        CellStyle66.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle66.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.JOB_HOURS.Style = CellStyle66
        Me.JOB_HOURS.TabIndex = 12
        Me.JOB_HOURS.TabStop = False
        '
        'LAT_HOURS
        '
        Me.LAT_HOURS.DataField = "LAT_HOURS"
        Me.LAT_HOURS.Enabled = False
        Me.LAT_HOURS.HighlightText = True
        Me.LAT_HOURS.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LAT_HOURS.InterceptArrowKeys = False
        Me.LAT_HOURS.Location = New System.Drawing.Point(1076, 0)
        Me.LAT_HOURS.Maximum = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.LAT_HOURS.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147352576})
        Me.LAT_HOURS.Name = "LAT_HOURS"
        Me.LAT_HOURS.ReadOnly = True
        Me.LAT_HOURS.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.LAT_HOURS.ShowSpinButtonInEditState = False
        Me.LAT_HOURS.Size = New System.Drawing.Size(68, 32)
        CellStyle67.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle67.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle67.Format = "#"
        CellStyle67.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle67.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.LAT_HOURS.Style = CellStyle67
        Me.LAT_HOURS.TabIndex = 18
        Me.LAT_HOURS.TabStop = False
        '
        'EAR_HOURS
        '
        Me.EAR_HOURS.DataField = "EAR_HOURS"
        Me.EAR_HOURS.Enabled = False
        Me.EAR_HOURS.HighlightText = True
        Me.EAR_HOURS.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EAR_HOURS.InterceptArrowKeys = False
        Me.EAR_HOURS.Location = New System.Drawing.Point(1144, 0)
        Me.EAR_HOURS.Maximum = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.EAR_HOURS.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147352576})
        Me.EAR_HOURS.Name = "EAR_HOURS"
        Me.EAR_HOURS.ReadOnly = True
        Me.EAR_HOURS.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.EAR_HOURS.ShowSpinButtonInEditState = False
        Me.EAR_HOURS.Size = New System.Drawing.Size(68, 32)
        Border34.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle68.Border = Border34
        CellStyle68.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle68.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle68.Format = "00"
        CellStyle68.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle68.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.EAR_HOURS.Style = CellStyle68
        Me.EAR_HOURS.TabIndex = 17
        Me.EAR_HOURS.TabStop = False
        '
        'SOU_HOURS_S
        '
        Me.SOU_HOURS_S.DataField = "SOU_HOURS_S"
        Me.SOU_HOURS_S.DecimalPlaces = 1
        Me.SOU_HOURS_S.HighlightText = True
        Me.SOU_HOURS_S.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SOU_HOURS_S.InterceptArrowKeys = False
        Me.SOU_HOURS_S.Location = New System.Drawing.Point(1008, 0)
        Me.SOU_HOURS_S.Maximum = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.SOU_HOURS_S.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147352576})
        Me.SOU_HOURS_S.Name = "SOU_HOURS_S"
        Me.SOU_HOURS_S.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.SOU_HOURS_S.ShowSpinButtonInEditState = False
        Me.SOU_HOURS_S.Size = New System.Drawing.Size(68, 32)
        Border35.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle69.Border = Border35
        CellStyle69.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle69.Format = "00"
        CellStyle69.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle69.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.SOU_HOURS_S.Style = CellStyle69
        Me.SOU_HOURS_S.TabIndex = 16
        '
        'SOU_HOURS
        '
        Me.SOU_HOURS.DataField = "SOU_HOURS"
        Me.SOU_HOURS.DecimalPlaces = 1
        Me.SOU_HOURS.Enabled = False
        Me.SOU_HOURS.HighlightText = True
        Me.SOU_HOURS.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SOU_HOURS.InterceptArrowKeys = False
        Me.SOU_HOURS.Location = New System.Drawing.Point(940, 0)
        Me.SOU_HOURS.Maximum = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.SOU_HOURS.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147352576})
        Me.SOU_HOURS.Name = "SOU_HOURS"
        Me.SOU_HOURS.ReadOnly = True
        Me.SOU_HOURS.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.SOU_HOURS.ShowSpinButtonInEditState = False
        Me.SOU_HOURS.Size = New System.Drawing.Size(68, 32)
        Border36.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border36.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle70.Border = Border36
        CellStyle70.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle70.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle70.Format = "00"
        CellStyle70.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle70.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.SOU_HOURS.Style = CellStyle70
        Me.SOU_HOURS.TabIndex = 15
        Me.SOU_HOURS.TabStop = False
        '
        'OVE_HOURS_S
        '
        Me.OVE_HOURS_S.DataField = "OVE_HOURS_S"
        Me.OVE_HOURS_S.DecimalPlaces = 1
        Me.OVE_HOURS_S.HighlightText = True
        Me.OVE_HOURS_S.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OVE_HOURS_S.InterceptArrowKeys = False
        Me.OVE_HOURS_S.Location = New System.Drawing.Point(872, 0)
        Me.OVE_HOURS_S.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.OVE_HOURS_S.Minimum = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.OVE_HOURS_S.Name = "OVE_HOURS_S"
        Me.OVE_HOURS_S.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.OVE_HOURS_S.ShowSpinButtonInEditState = False
        Me.OVE_HOURS_S.Size = New System.Drawing.Size(68, 32)
        Border37.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        Border37.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle71.Border = Border37
        CellStyle71.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle71.Format = "N1"
        CellStyle71.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle71.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.OVE_HOURS_S.Style = CellStyle71
        Me.OVE_HOURS_S.TabIndex = 14
        '
        'OVE_HOURS
        '
        Me.OVE_HOURS.DataField = "OVE_HOURS"
        Me.OVE_HOURS.DecimalPlaces = 1
        Me.OVE_HOURS.Enabled = False
        Me.OVE_HOURS.HighlightText = True
        Me.OVE_HOURS.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OVE_HOURS.InterceptArrowKeys = False
        Me.OVE_HOURS.Location = New System.Drawing.Point(804, 0)
        Me.OVE_HOURS.Maximum = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.OVE_HOURS.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147352576})
        Me.OVE_HOURS.Name = "OVE_HOURS"
        Me.OVE_HOURS.ReadOnly = True
        Me.OVE_HOURS.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.OVE_HOURS.ShowSpinButtonInEditState = False
        Me.OVE_HOURS.Size = New System.Drawing.Size(68, 32)
        CellStyle72.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle72.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle72.Format = "N1"
        CellStyle72.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.TopRight
        CellStyle72.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle72.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.OVE_HOURS.Style = CellStyle72
        Me.OVE_HOURS.TabIndex = 13
        Me.OVE_HOURS.TabStop = False
        '
        'K_OVE_HOURS
        '
        Me.K_OVE_HOURS.DataField = "K_OVE_HOURS"
        Me.K_OVE_HOURS.Enabled = False
        Me.K_OVE_HOURS.HighlightText = True
        Me.K_OVE_HOURS.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.K_OVE_HOURS.InterceptArrowKeys = False
        Me.K_OVE_HOURS.Location = New System.Drawing.Point(668, 0)
        Me.K_OVE_HOURS.Maximum = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.K_OVE_HOURS.Minimum = New Decimal(New Integer() {999999, 0, 0, -2147352576})
        Me.K_OVE_HOURS.Name = "K_OVE_HOURS"
        Me.K_OVE_HOURS.ReadOnly = True
        Me.K_OVE_HOURS.ShowSpinButton = GrapeCity.Win.MultiRow.CellButtonVisibility.NotShown
        Me.K_OVE_HOURS.ShowSpinButtonInEditState = False
        Me.K_OVE_HOURS.Size = New System.Drawing.Size(68, 32)
        Border39.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Double, System.Drawing.Color.Black)
        CellStyle73.Border = Border39
        CellStyle73.DisabledBackColor = System.Drawing.Color.WhiteSmoke
        CellStyle73.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle73.Format = "00"
        CellStyle73.ImeMode = System.Windows.Forms.ImeMode.Disable
        CellStyle73.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.K_OVE_HOURS.Style = CellStyle73
        Me.K_OVE_HOURS.TabIndex = 11
        Me.K_OVE_HOURS.TabStop = False
        '
        'SFLAG_J
        '
        Me.SFLAG_J.DataField = "SFLAG_J"
        Me.SFLAG_J.Items.AddRange(New Object() {"1:時間", "2:休日", "3:外勤", "4:欠勤", "5:出Ⅰ", "6:出Ⅱ", "7:有休", "8:休業", "88:他", "9: "})
        Me.SFLAG_J.Location = New System.Drawing.Point(184, 0)
        Me.SFLAG_J.MaxDropDownItems = 10
        Me.SFLAG_J.Name = "SFLAG_J"
        Me.SFLAG_J.Size = New System.Drawing.Size(76, 32)
        CellStyle75.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle75.SelectionForeColor = System.Drawing.Color.Black
        Me.SFLAG_J.Style = CellStyle75
        Me.SFLAG_J.TabIndex = 3
        Me.SFLAG_J.ValueAsIndex = True
        '
        'Template1
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Height = 62
        CellStyle74.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.True
        Me.RowsDefaultCellStyle = CellStyle74
        CellStyle30.BackColor = System.Drawing.Color.Transparent
        CellStyle30.ForeColor = System.Drawing.Color.Red
        Me.RowsDefaultHeaderCellStyle = CellStyle30
        Me.Width = 1213

    End Sub

    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Private WithEvents SK_TIME_J As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents CD_TEXT As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents CD_TEXT_J As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents YOUBI As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents DD As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Private WithEvents BK1_ST_J As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents BK1_ED_J As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents BK2_ST_J As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents BK2_ED_J As GrapeCity.Win.MultiRow.TextBoxCell
    Private WithEvents TK_TIME_J As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents JOB_HOURS As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents LAT_HOURS As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents OVE_HOURS As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents OVE_HOURS_S As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents SOU_HOURS As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents SOU_HOURS_S As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents EAR_HOURS As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents K_OVE_HOURS As GrapeCity.Win.MultiRow.NumericUpDownCell
    Friend WithEvents SFLAG_J As GrapeCity.Win.MultiRow.ComboBoxCell
    Friend WithEvents ColumnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell15 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell16 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell21 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell22 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell23 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell24 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell25 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell26 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell32 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell35 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell36 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell37 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell38 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell39 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell40 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell42 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell43 As GrapeCity.Win.MultiRow.ColumnHeaderCell

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

    End Sub

End Class
