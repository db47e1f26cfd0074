Partial Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtA55
        '
        Me.txtA55.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA55.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA55.Location = New System.Drawing.Point(338, 145)
        Me.txtA55.MaxLength = 2
        Me.txtA55.Name = "txtA55"
        Me.txtA55.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA55.NnsDecimal = 0
        Me.txtA55.NnsDefault = ""
        Me.txtA55.NnsErrValue = False
        Me.txtA55.NnsExitCheck = True
        Me.txtA55.NnsFormat = "0"
        Me.txtA55.NnsMaxByte = 2
        Me.txtA55.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA55.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA55.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA55.NnsMsg = "入力は 0-99 です。"
        Me.txtA55.NnsNextFocus = True
        Me.txtA55.NnsOnlyChar = ""
        Me.txtA55.NnsSelAll = True
        Me.txtA55.Nnsﾏｲﾅｽ = False
        Me.txtA55.ReadOnly = True
        Me.txtA55.Size = New System.Drawing.Size(48, 26)
        Me.txtA55.TabIndex = 146
        Me.txtA55.TabStop = False
        Me.txtA55.Tag = "21"
        Me.txtA55.Text = " "
        Me.txtA55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(251, 171)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(39, 22)
        Me.Label76.TabIndex = 145
        Me.Label76.Text = "4.5"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA45
        '
        Me.txtA45.BackColor = System.Drawing.Color.White
        Me.txtA45.Enabled = False
        Me.txtA45.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA45.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA45.Location = New System.Drawing.Point(242, 145)
        Me.txtA45.MaxLength = 2
        Me.txtA45.Name = "txtA45"
        Me.txtA45.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA45.NnsDecimal = 0
        Me.txtA45.NnsDefault = ""
        Me.txtA45.NnsErrValue = False
        Me.txtA45.NnsExitCheck = True
        Me.txtA45.NnsFormat = "0"
        Me.txtA45.NnsMaxByte = 2
        Me.txtA45.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA45.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA45.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA45.NnsMsg = "入力は 0-99 です。"
        Me.txtA45.NnsNextFocus = True
        Me.txtA45.NnsOnlyChar = ""
        Me.txtA45.NnsSelAll = True
        Me.txtA45.Nnsﾏｲﾅｽ = False
        Me.txtA45.ReadOnly = True
        Me.txtA45.Size = New System.Drawing.Size(48, 26)
        Me.txtA45.TabIndex = 144
        Me.txtA45.TabStop = False
        Me.txtA45.Tag = "21"
        Me.txtA45.Text = " "
        Me.txtA45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(155, 171)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(39, 22)
        Me.Label75.TabIndex = 143
        Me.Label75.Text = "3.5"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA35
        '
        Me.txtA35.BackColor = System.Drawing.Color.White
        Me.txtA35.Enabled = False
        Me.txtA35.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA35.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA35.Location = New System.Drawing.Point(146, 145)
        Me.txtA35.MaxLength = 2
        Me.txtA35.Name = "txtA35"
        Me.txtA35.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA35.NnsDecimal = 0
        Me.txtA35.NnsDefault = ""
        Me.txtA35.NnsErrValue = False
        Me.txtA35.NnsExitCheck = True
        Me.txtA35.NnsFormat = "0"
        Me.txtA35.NnsMaxByte = 2
        Me.txtA35.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA35.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA35.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA35.NnsMsg = "入力は 0-99 です。"
        Me.txtA35.NnsNextFocus = True
        Me.txtA35.NnsOnlyChar = ""
        Me.txtA35.NnsSelAll = True
        Me.txtA35.Nnsﾏｲﾅｽ = False
        Me.txtA35.ReadOnly = True
        Me.txtA35.Size = New System.Drawing.Size(48, 26)
        Me.txtA35.TabIndex = 142
        Me.txtA35.TabStop = False
        Me.txtA35.Tag = "21"
        Me.txtA35.Text = " "
        Me.txtA35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(59, 171)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(39, 22)
        Me.Label71.TabIndex = 141
        Me.Label71.Text = "2.5"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA25
        '
        Me.txtA25.BackColor = System.Drawing.Color.White
        Me.txtA25.Enabled = False
        Me.txtA25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA25.Location = New System.Drawing.Point(50, 145)
        Me.txtA25.MaxLength = 2
        Me.txtA25.Name = "txtA25"
        Me.txtA25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA25.NnsDecimal = 0
        Me.txtA25.NnsDefault = ""
        Me.txtA25.NnsErrValue = False
        Me.txtA25.NnsExitCheck = True
        Me.txtA25.NnsFormat = "0"
        Me.txtA25.NnsMaxByte = 2
        Me.txtA25.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA25.NnsMsg = "入力は 0-99 です。"
        Me.txtA25.NnsNextFocus = True
        Me.txtA25.NnsOnlyChar = ""
        Me.txtA25.NnsSelAll = True
        Me.txtA25.Nnsﾏｲﾅｽ = False
        Me.txtA25.ReadOnly = True
        Me.txtA25.Size = New System.Drawing.Size(48, 26)
        Me.txtA25.TabIndex = 140
        Me.txtA25.TabStop = False
        Me.txtA25.Tag = "21"
        Me.txtA25.Text = " "
        Me.txtA25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKYU_KEKKA
        '
        Me.txtKYU_KEKKA.BackColor = System.Drawing.Color.White
        Me.txtKYU_KEKKA.Enabled = False
        Me.txtKYU_KEKKA.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKYU_KEKKA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKYU_KEKKA.Location = New System.Drawing.Point(289, 87)
        Me.txtKYU_KEKKA.MaxLength = 2
        Me.txtKYU_KEKKA.Name = "txtKYU_KEKKA"
        Me.txtKYU_KEKKA.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtKYU_KEKKA.NnsDecimal = 0
        Me.txtKYU_KEKKA.NnsDefault = ""
        Me.txtKYU_KEKKA.NnsErrValue = False
        Me.txtKYU_KEKKA.NnsExitCheck = True
        Me.txtKYU_KEKKA.NnsFormat = "0"
        Me.txtKYU_KEKKA.NnsMaxByte = 2
        Me.txtKYU_KEKKA.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKYU_KEKKA.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKYU_KEKKA.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtKYU_KEKKA.NnsMsg = "入力は 0-99 です。"
        Me.txtKYU_KEKKA.NnsNextFocus = True
        Me.txtKYU_KEKKA.NnsOnlyChar = ""
        Me.txtKYU_KEKKA.NnsSelAll = True
        Me.txtKYU_KEKKA.Nnsﾏｲﾅｽ = False
        Me.txtKYU_KEKKA.ReadOnly = True
        Me.txtKYU_KEKKA.Size = New System.Drawing.Size(67, 26)
        Me.txtKYU_KEKKA.TabIndex = 46
        Me.txtKYU_KEKKA.TabStop = False
        Me.txtKYU_KEKKA.Tag = "21"
        Me.txtKYU_KEKKA.Text = "12"
        Me.txtKYU_KEKKA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNAI_KEKKA
        '
        Me.txtNAI_KEKKA.BackColor = System.Drawing.Color.White
        Me.txtNAI_KEKKA.Enabled = False
        Me.txtNAI_KEKKA.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNAI_KEKKA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNAI_KEKKA.Location = New System.Drawing.Point(289, 61)
        Me.txtNAI_KEKKA.MaxLength = 3
        Me.txtNAI_KEKKA.Name = "txtNAI_KEKKA"
        Me.txtNAI_KEKKA.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtNAI_KEKKA.NnsDecimal = 0
        Me.txtNAI_KEKKA.NnsDefault = ""
        Me.txtNAI_KEKKA.NnsErrValue = False
        Me.txtNAI_KEKKA.NnsExitCheck = True
        Me.txtNAI_KEKKA.NnsFormat = "0"
        Me.txtNAI_KEKKA.NnsMaxByte = 3
        Me.txtNAI_KEKKA.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtNAI_KEKKA.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNAI_KEKKA.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtNAI_KEKKA.NnsMsg = "入力は 0-999 です。"
        Me.txtNAI_KEKKA.NnsNextFocus = True
        Me.txtNAI_KEKKA.NnsOnlyChar = ""
        Me.txtNAI_KEKKA.NnsSelAll = True
        Me.txtNAI_KEKKA.Nnsﾏｲﾅｽ = False
        Me.txtNAI_KEKKA.ReadOnly = True
        Me.txtNAI_KEKKA.Size = New System.Drawing.Size(67, 26)
        Me.txtNAI_KEKKA.TabIndex = 43
        Me.txtNAI_KEKKA.TabStop = False
        Me.txtNAI_KEKKA.Tag = "21"
        Me.txtNAI_KEKKA.Text = "123"
        Me.txtNAI_KEKKA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNAI_YOTEI
        '
        Me.txtNAI_YOTEI.BackColor = System.Drawing.Color.White
        Me.txtNAI_YOTEI.Enabled = False
        Me.txtNAI_YOTEI.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNAI_YOTEI.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNAI_YOTEI.Location = New System.Drawing.Point(289, 35)
        Me.txtNAI_YOTEI.MaxLength = 3
        Me.txtNAI_YOTEI.Name = "txtNAI_YOTEI"
        Me.txtNAI_YOTEI.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtNAI_YOTEI.NnsDecimal = 0
        Me.txtNAI_YOTEI.NnsDefault = ""
        Me.txtNAI_YOTEI.NnsErrValue = False
        Me.txtNAI_YOTEI.NnsExitCheck = True
        Me.txtNAI_YOTEI.NnsFormat = "0"
        Me.txtNAI_YOTEI.NnsMaxByte = 3
        Me.txtNAI_YOTEI.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtNAI_YOTEI.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNAI_YOTEI.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtNAI_YOTEI.NnsMsg = "入力は 0-999 です。"
        Me.txtNAI_YOTEI.NnsNextFocus = True
        Me.txtNAI_YOTEI.NnsOnlyChar = ""
        Me.txtNAI_YOTEI.NnsSelAll = True
        Me.txtNAI_YOTEI.Nnsﾏｲﾅｽ = False
        Me.txtNAI_YOTEI.ReadOnly = True
        Me.txtNAI_YOTEI.Size = New System.Drawing.Size(67, 26)
        Me.txtNAI_YOTEI.TabIndex = 40
        Me.txtNAI_YOTEI.TabStop = False
        Me.txtNAI_YOTEI.Tag = "21"
        Me.txtNAI_YOTEI.Text = "123"
        Me.txtNAI_YOTEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtK_OVE_CNT
        '
        Me.txtK_OVE_CNT.BackColor = System.Drawing.Color.White
        Me.txtK_OVE_CNT.Enabled = False
        Me.txtK_OVE_CNT.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtK_OVE_CNT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtK_OVE_CNT.Location = New System.Drawing.Point(496, 61)
        Me.txtK_OVE_CNT.MaxLength = 2
        Me.txtK_OVE_CNT.Name = "txtK_OVE_CNT"
        Me.txtK_OVE_CNT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtK_OVE_CNT.NnsDecimal = 0
        Me.txtK_OVE_CNT.NnsDefault = ""
        Me.txtK_OVE_CNT.NnsErrValue = False
        Me.txtK_OVE_CNT.NnsExitCheck = True
        Me.txtK_OVE_CNT.NnsFormat = "0"
        Me.txtK_OVE_CNT.NnsMaxByte = 2
        Me.txtK_OVE_CNT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtK_OVE_CNT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtK_OVE_CNT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtK_OVE_CNT.NnsMsg = "入力は 0-99 です。"
        Me.txtK_OVE_CNT.NnsNextFocus = True
        Me.txtK_OVE_CNT.NnsOnlyChar = ""
        Me.txtK_OVE_CNT.NnsSelAll = True
        Me.txtK_OVE_CNT.Nnsﾏｲﾅｽ = False
        Me.txtK_OVE_CNT.ReadOnly = True
        Me.txtK_OVE_CNT.Size = New System.Drawing.Size(38, 26)
        Me.txtK_OVE_CNT.TabIndex = 55
        Me.txtK_OVE_CNT.TabStop = False
        Me.txtK_OVE_CNT.Tag = "21"
        Me.txtK_OVE_CNT.Text = "12"
        Me.txtK_OVE_CNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLAT_CNT
        '
        Me.txtLAT_CNT.BackColor = System.Drawing.Color.White
        Me.txtLAT_CNT.Enabled = False
        Me.txtLAT_CNT.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLAT_CNT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLAT_CNT.Location = New System.Drawing.Point(496, 35)
        Me.txtLAT_CNT.MaxLength = 2
        Me.txtLAT_CNT.Name = "txtLAT_CNT"
        Me.txtLAT_CNT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtLAT_CNT.NnsDecimal = 0
        Me.txtLAT_CNT.NnsDefault = ""
        Me.txtLAT_CNT.NnsErrValue = False
        Me.txtLAT_CNT.NnsExitCheck = True
        Me.txtLAT_CNT.NnsFormat = "0"
        Me.txtLAT_CNT.NnsMaxByte = 2
        Me.txtLAT_CNT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtLAT_CNT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLAT_CNT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtLAT_CNT.NnsMsg = "入力は 0-99 です。"
        Me.txtLAT_CNT.NnsNextFocus = True
        Me.txtLAT_CNT.NnsOnlyChar = ""
        Me.txtLAT_CNT.NnsSelAll = True
        Me.txtLAT_CNT.Nnsﾏｲﾅｽ = False
        Me.txtLAT_CNT.ReadOnly = True
        Me.txtLAT_CNT.Size = New System.Drawing.Size(38, 26)
        Me.txtLAT_CNT.TabIndex = 52
        Me.txtLAT_CNT.TabStop = False
        Me.txtLAT_CNT.Tag = "21"
        Me.txtLAT_CNT.Text = "12"
        Me.txtLAT_CNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtABS_DAY
        '
        Me.txtABS_DAY.BackColor = System.Drawing.Color.White
        Me.txtABS_DAY.Enabled = False
        Me.txtABS_DAY.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtABS_DAY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtABS_DAY.Location = New System.Drawing.Point(496, 9)
        Me.txtABS_DAY.MaxLength = 2
        Me.txtABS_DAY.Name = "txtABS_DAY"
        Me.txtABS_DAY.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtABS_DAY.NnsDecimal = 0
        Me.txtABS_DAY.NnsDefault = ""
        Me.txtABS_DAY.NnsErrValue = False
        Me.txtABS_DAY.NnsExitCheck = True
        Me.txtABS_DAY.NnsFormat = "0"
        Me.txtABS_DAY.NnsMaxByte = 2
        Me.txtABS_DAY.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtABS_DAY.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtABS_DAY.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtABS_DAY.NnsMsg = "入力は 0-99 です。"
        Me.txtABS_DAY.NnsNextFocus = True
        Me.txtABS_DAY.NnsOnlyChar = ""
        Me.txtABS_DAY.NnsSelAll = True
        Me.txtABS_DAY.Nnsﾏｲﾅｽ = False
        Me.txtABS_DAY.ReadOnly = True
        Me.txtABS_DAY.Size = New System.Drawing.Size(38, 26)
        Me.txtABS_DAY.TabIndex = 49
        Me.txtABS_DAY.TabStop = False
        Me.txtABS_DAY.Tag = "21"
        Me.txtABS_DAY.Text = "12"
        Me.txtABS_DAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJ_OVE_TIME_S
        '
        Me.txtJ_OVE_TIME_S.BackColor = System.Drawing.Color.White
        Me.txtJ_OVE_TIME_S.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJ_OVE_TIME_S.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJ_OVE_TIME_S.Location = New System.Drawing.Point(959, 113)
        Me.txtJ_OVE_TIME_S.MaxLength = 5
        Me.txtJ_OVE_TIME_S.Name = "txtJ_OVE_TIME_S"
        Me.txtJ_OVE_TIME_S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtJ_OVE_TIME_S.NnsDecimal = 1
        Me.txtJ_OVE_TIME_S.NnsDefault = "0"
        Me.txtJ_OVE_TIME_S.NnsErrValue = False
        Me.txtJ_OVE_TIME_S.NnsExitCheck = True
        Me.txtJ_OVE_TIME_S.NnsFormat = "0.0"
        Me.txtJ_OVE_TIME_S.NnsMaxByte = 5
        Me.txtJ_OVE_TIME_S.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtJ_OVE_TIME_S.NnsMinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtJ_OVE_TIME_S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtJ_OVE_TIME_S.NnsMsg = "入力は -999.9~999.9 です。"
        Me.txtJ_OVE_TIME_S.NnsNextFocus = True
        Me.txtJ_OVE_TIME_S.NnsOnlyChar = ""
        Me.txtJ_OVE_TIME_S.NnsSelAll = True
        Me.txtJ_OVE_TIME_S.Nnsﾏｲﾅｽ = True
        Me.txtJ_OVE_TIME_S.Size = New System.Drawing.Size(60, 26)
        Me.txtJ_OVE_TIME_S.TabIndex = 8
        Me.txtJ_OVE_TIME_S.Tag = "21"
        Me.txtJ_OVE_TIME_S.Text = "123"
        Me.txtJ_OVE_TIME_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtH_OVE_TIME_S
        '
        Me.txtH_OVE_TIME_S.BackColor = System.Drawing.Color.White
        Me.txtH_OVE_TIME_S.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtH_OVE_TIME_S.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtH_OVE_TIME_S.Location = New System.Drawing.Point(959, 87)
        Me.txtH_OVE_TIME_S.MaxLength = 5
        Me.txtH_OVE_TIME_S.Name = "txtH_OVE_TIME_S"
        Me.txtH_OVE_TIME_S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtH_OVE_TIME_S.NnsDecimal = 1
        Me.txtH_OVE_TIME_S.NnsDefault = "0"
        Me.txtH_OVE_TIME_S.NnsErrValue = False
        Me.txtH_OVE_TIME_S.NnsExitCheck = True
        Me.txtH_OVE_TIME_S.NnsFormat = "0.0"
        Me.txtH_OVE_TIME_S.NnsMaxByte = 5
        Me.txtH_OVE_TIME_S.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtH_OVE_TIME_S.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtH_OVE_TIME_S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtH_OVE_TIME_S.NnsMsg = "入力は 0-999.9 です。"
        Me.txtH_OVE_TIME_S.NnsNextFocus = True
        Me.txtH_OVE_TIME_S.NnsOnlyChar = ""
        Me.txtH_OVE_TIME_S.NnsSelAll = True
        Me.txtH_OVE_TIME_S.Nnsﾏｲﾅｽ = False
        Me.txtH_OVE_TIME_S.Size = New System.Drawing.Size(60, 26)
        Me.txtH_OVE_TIME_S.TabIndex = 7
        Me.txtH_OVE_TIME_S.Tag = "21"
        Me.txtH_OVE_TIME_S.Text = "123.4"
        Me.txtH_OVE_TIME_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSOUSAI_TIME
        '
        Me.txtSOUSAI_TIME.BackColor = System.Drawing.Color.White
        Me.txtSOUSAI_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSOUSAI_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSOUSAI_TIME.Location = New System.Drawing.Point(959, 35)
        Me.txtSOUSAI_TIME.MaxLength = 3
        Me.txtSOUSAI_TIME.Name = "txtSOUSAI_TIME"
        Me.txtSOUSAI_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtSOUSAI_TIME.NnsDecimal = 0
        Me.txtSOUSAI_TIME.NnsDefault = ""
        Me.txtSOUSAI_TIME.NnsErrValue = False
        Me.txtSOUSAI_TIME.NnsExitCheck = True
        Me.txtSOUSAI_TIME.NnsFormat = "0.0"
        Me.txtSOUSAI_TIME.NnsMaxByte = 3
        Me.txtSOUSAI_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtSOUSAI_TIME.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSOUSAI_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSOUSAI_TIME.NnsMsg = "入力は 0-999 です。"
        Me.txtSOUSAI_TIME.NnsNextFocus = True
        Me.txtSOUSAI_TIME.NnsOnlyChar = ""
        Me.txtSOUSAI_TIME.NnsSelAll = True
        Me.txtSOUSAI_TIME.Nnsﾏｲﾅｽ = False
        Me.txtSOUSAI_TIME.ReadOnly = True
        Me.txtSOUSAI_TIME.Size = New System.Drawing.Size(60, 26)
        Me.txtSOUSAI_TIME.TabIndex = 85
        Me.txtSOUSAI_TIME.TabStop = False
        Me.txtSOUSAI_TIME.Tag = "21"
        Me.txtSOUSAI_TIME.Text = "123.4"
        Me.txtSOUSAI_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTYUKYU_DAY
        '
        Me.txtTYUKYU_DAY.BackColor = System.Drawing.Color.White
        Me.txtTYUKYU_DAY.Enabled = False
        Me.txtTYUKYU_DAY.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTYUKYU_DAY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTYUKYU_DAY.Location = New System.Drawing.Point(1154, 9)
        Me.txtTYUKYU_DAY.MaxLength = 2
        Me.txtTYUKYU_DAY.Name = "txtTYUKYU_DAY"
        Me.txtTYUKYU_DAY.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtTYUKYU_DAY.NnsDecimal = 0
        Me.txtTYUKYU_DAY.NnsDefault = ""
        Me.txtTYUKYU_DAY.NnsErrValue = False
        Me.txtTYUKYU_DAY.NnsExitCheck = True
        Me.txtTYUKYU_DAY.NnsFormat = "0"
        Me.txtTYUKYU_DAY.NnsMaxByte = 2
        Me.txtTYUKYU_DAY.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTYUKYU_DAY.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTYUKYU_DAY.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtTYUKYU_DAY.NnsMsg = "入力は 0-99 です。"
        Me.txtTYUKYU_DAY.NnsNextFocus = True
        Me.txtTYUKYU_DAY.NnsOnlyChar = ""
        Me.txtTYUKYU_DAY.NnsSelAll = True
        Me.txtTYUKYU_DAY.Nnsﾏｲﾅｽ = False
        Me.txtTYUKYU_DAY.ReadOnly = True
        Me.txtTYUKYU_DAY.Size = New System.Drawing.Size(52, 26)
        Me.txtTYUKYU_DAY.TabIndex = 82
        Me.txtTYUKYU_DAY.TabStop = False
        Me.txtTYUKYU_DAY.Tag = "21"
        Me.txtTYUKYU_DAY.Text = "12"
        Me.txtTYUKYU_DAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtYUKYU_DAY
        '
        Me.txtYUKYU_DAY.BackColor = System.Drawing.Color.White
        Me.txtYUKYU_DAY.Enabled = False
        Me.txtYUKYU_DAY.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYUKYU_DAY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYUKYU_DAY.Location = New System.Drawing.Point(959, 9)
        Me.txtYUKYU_DAY.MaxLength = 2
        Me.txtYUKYU_DAY.Name = "txtYUKYU_DAY"
        Me.txtYUKYU_DAY.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtYUKYU_DAY.NnsDecimal = 0
        Me.txtYUKYU_DAY.NnsDefault = ""
        Me.txtYUKYU_DAY.NnsErrValue = False
        Me.txtYUKYU_DAY.NnsExitCheck = True
        Me.txtYUKYU_DAY.NnsFormat = "0"
        Me.txtYUKYU_DAY.NnsMaxByte = 2
        Me.txtYUKYU_DAY.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtYUKYU_DAY.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYUKYU_DAY.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtYUKYU_DAY.NnsMsg = "入力は 0-99 です。"
        Me.txtYUKYU_DAY.NnsNextFocus = True
        Me.txtYUKYU_DAY.NnsOnlyChar = ""
        Me.txtYUKYU_DAY.NnsSelAll = True
        Me.txtYUKYU_DAY.Nnsﾏｲﾅｽ = False
        Me.txtYUKYU_DAY.ReadOnly = True
        Me.txtYUKYU_DAY.Size = New System.Drawing.Size(60, 26)
        Me.txtYUKYU_DAY.TabIndex = 79
        Me.txtYUKYU_DAY.TabStop = False
        Me.txtYUKYU_DAY.Tag = "21"
        Me.txtYUKYU_DAY.Text = "12"
        Me.txtYUKYU_DAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(1180, 171)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(39, 22)
        Me.Label74.TabIndex = 139
        Me.Label74.Text = "合計"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAT
        '
        Me.txtAT.BackColor = System.Drawing.Color.White
        Me.txtAT.Enabled = False
        Me.txtAT.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAT.Location = New System.Drawing.Point(1154, 145)
        Me.txtAT.MaxLength = 3
        Me.txtAT.Name = "txtAT"
        Me.txtAT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtAT.NnsDecimal = 0
        Me.txtAT.NnsDefault = ""
        Me.txtAT.NnsErrValue = False
        Me.txtAT.NnsExitCheck = True
        Me.txtAT.NnsFormat = "0"
        Me.txtAT.NnsMaxByte = 3
        Me.txtAT.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtAT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtAT.NnsMsg = "入力は 0-999 です。"
        Me.txtAT.NnsNextFocus = True
        Me.txtAT.NnsOnlyChar = ""
        Me.txtAT.NnsSelAll = True
        Me.txtAT.Nnsﾏｲﾅｽ = False
        Me.txtAT.ReadOnly = True
        Me.txtAT.Size = New System.Drawing.Size(65, 26)
        Me.txtAT.TabIndex = 138
        Me.txtAT.TabStop = False
        Me.txtAT.Tag = "21"
        Me.txtAT.Text = " "
        Me.txtAT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(1067, 171)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(39, 22)
        Me.Label72.TabIndex = 136
        Me.Label72.Text = "13"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(970, 171)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(39, 22)
        Me.Label73.TabIndex = 135
        Me.Label73.Text = "12"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(875, 171)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(39, 22)
        Me.Label69.TabIndex = 134
        Me.Label69.Text = "11"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(779, 171)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(39, 22)
        Me.Label70.TabIndex = 133
        Me.Label70.Text = "10"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(683, 171)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(39, 22)
        Me.Label67.TabIndex = 132
        Me.Label67.Text = "9"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(587, 171)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(39, 22)
        Me.Label68.TabIndex = 131
        Me.Label68.Text = "8"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(491, 171)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(39, 22)
        Me.Label65.TabIndex = 130
        Me.Label65.Text = "7"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(395, 171)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(39, 22)
        Me.Label66.TabIndex = 129
        Me.Label66.Text = "6"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(299, 171)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(39, 22)
        Me.Label63.TabIndex = 128
        Me.Label63.Text = "5"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(202, 171)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(39, 22)
        Me.Label64.TabIndex = 127
        Me.Label64.Text = "4"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(107, 171)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(39, 22)
        Me.Label62.TabIndex = 126
        Me.Label62.Text = "3"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(11, 171)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(39, 22)
        Me.Label60.TabIndex = 125
        Me.Label60.Text = "2"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA130
        '
        Me.txtA130.BackColor = System.Drawing.Color.White
        Me.txtA130.Enabled = False
        Me.txtA130.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA130.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA130.Location = New System.Drawing.Point(1058, 145)
        Me.txtA130.MaxLength = 2
        Me.txtA130.Name = "txtA130"
        Me.txtA130.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA130.NnsDecimal = 0
        Me.txtA130.NnsDefault = ""
        Me.txtA130.NnsErrValue = False
        Me.txtA130.NnsExitCheck = True
        Me.txtA130.NnsFormat = "0"
        Me.txtA130.NnsMaxByte = 2
        Me.txtA130.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA130.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA130.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA130.NnsMsg = "入力は 0-99 です。"
        Me.txtA130.NnsNextFocus = True
        Me.txtA130.NnsOnlyChar = ""
        Me.txtA130.NnsSelAll = True
        Me.txtA130.Nnsﾏｲﾅｽ = False
        Me.txtA130.ReadOnly = True
        Me.txtA130.Size = New System.Drawing.Size(48, 26)
        Me.txtA130.TabIndex = 123
        Me.txtA130.TabStop = False
        Me.txtA130.Tag = "21"
        Me.txtA130.Text = " "
        Me.txtA130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA120
        '
        Me.txtA120.BackColor = System.Drawing.Color.White
        Me.txtA120.Enabled = False
        Me.txtA120.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA120.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA120.Location = New System.Drawing.Point(962, 145)
        Me.txtA120.MaxLength = 2
        Me.txtA120.Name = "txtA120"
        Me.txtA120.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA120.NnsDecimal = 0
        Me.txtA120.NnsDefault = ""
        Me.txtA120.NnsErrValue = False
        Me.txtA120.NnsExitCheck = True
        Me.txtA120.NnsFormat = "0"
        Me.txtA120.NnsMaxByte = 2
        Me.txtA120.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA120.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA120.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA120.NnsMsg = "入力は 0-99 です。"
        Me.txtA120.NnsNextFocus = True
        Me.txtA120.NnsOnlyChar = ""
        Me.txtA120.NnsSelAll = True
        Me.txtA120.Nnsﾏｲﾅｽ = False
        Me.txtA120.ReadOnly = True
        Me.txtA120.Size = New System.Drawing.Size(48, 26)
        Me.txtA120.TabIndex = 122
        Me.txtA120.TabStop = False
        Me.txtA120.Tag = "21"
        Me.txtA120.Text = " "
        Me.txtA120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA110
        '
        Me.txtA110.BackColor = System.Drawing.Color.White
        Me.txtA110.Enabled = False
        Me.txtA110.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA110.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA110.Location = New System.Drawing.Point(866, 145)
        Me.txtA110.MaxLength = 2
        Me.txtA110.Name = "txtA110"
        Me.txtA110.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA110.NnsDecimal = 0
        Me.txtA110.NnsDefault = ""
        Me.txtA110.NnsErrValue = False
        Me.txtA110.NnsExitCheck = True
        Me.txtA110.NnsFormat = "0"
        Me.txtA110.NnsMaxByte = 2
        Me.txtA110.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA110.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA110.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA110.NnsMsg = "入力は 0-99 です。"
        Me.txtA110.NnsNextFocus = True
        Me.txtA110.NnsOnlyChar = ""
        Me.txtA110.NnsSelAll = True
        Me.txtA110.Nnsﾏｲﾅｽ = False
        Me.txtA110.ReadOnly = True
        Me.txtA110.Size = New System.Drawing.Size(48, 26)
        Me.txtA110.TabIndex = 121
        Me.txtA110.TabStop = False
        Me.txtA110.Tag = "21"
        Me.txtA110.Text = " "
        Me.txtA110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA100
        '
        Me.txtA100.BackColor = System.Drawing.Color.White
        Me.txtA100.Enabled = False
        Me.txtA100.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA100.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA100.Location = New System.Drawing.Point(770, 145)
        Me.txtA100.MaxLength = 2
        Me.txtA100.Name = "txtA100"
        Me.txtA100.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HANKAKU
        Me.txtA100.NnsDecimal = 0
        Me.txtA100.NnsDefault = ""
        Me.txtA100.NnsErrValue = False
        Me.txtA100.NnsExitCheck = True
        Me.txtA100.NnsFormat = "0"
        Me.txtA100.NnsMaxByte = 2
        Me.txtA100.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA100.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA100.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtA100.NnsMsg = "入力は 0-99 です。"
        Me.txtA100.NnsNextFocus = True
        Me.txtA100.NnsOnlyChar = ""
        Me.txtA100.NnsSelAll = True
        Me.txtA100.Nnsﾏｲﾅｽ = False
        Me.txtA100.ReadOnly = True
        Me.txtA100.Size = New System.Drawing.Size(48, 26)
        Me.txtA100.TabIndex = 120
        Me.txtA100.TabStop = False
        Me.txtA100.Tag = "21"
        Me.txtA100.Text = " "
        Me.txtA100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA90
        '
        Me.txtA90.BackColor = System.Drawing.Color.White
        Me.txtA90.Enabled = False
    End Sub
End Class
