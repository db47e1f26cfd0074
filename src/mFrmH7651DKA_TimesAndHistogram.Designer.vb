Partial Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txtA90
        '
        Me.txtA90.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA90.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA90.Location = New System.Drawing.Point(674, 145)
        Me.txtA90.MaxLength = 2
        Me.txtA90.Name = "txtA90"
        Me.txtA90.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA90.NnsDecimal = 0
        Me.txtA90.NnsDefault = ""
        Me.txtA90.NnsErrValue = False
        Me.txtA90.NnsExitCheck = True
        Me.txtA90.NnsFormat = "0"
        Me.txtA90.NnsMaxByte = 2
        Me.txtA90.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA90.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA90.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA90.NnsMsg = "入力は 0-99 です。"
        Me.txtA90.NnsNextFocus = True
        Me.txtA90.NnsOnlyChar = ""
        Me.txtA90.NnsSelAll = True
        Me.txtA90.Nnsﾏｲﾅｽ = False
        Me.txtA90.ReadOnly = True
        Me.txtA90.Size = New System.Drawing.Size(48, 26)
        Me.txtA90.TabIndex = 119
        Me.txtA90.TabStop = False
        Me.txtA90.Tag = "21"
        Me.txtA90.Text = " "
        Me.txtA90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA80
        '
        Me.txtA80.BackColor = System.Drawing.Color.White
        Me.txtA80.Enabled = False
        Me.txtA80.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA80.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA80.Location = New System.Drawing.Point(578, 145)
        Me.txtA80.MaxLength = 2
        Me.txtA80.Name = "txtA80"
        Me.txtA80.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA80.NnsDecimal = 0
        Me.txtA80.NnsDefault = ""
        Me.txtA80.NnsErrValue = False
        Me.txtA80.NnsExitCheck = True
        Me.txtA80.NnsFormat = "0"
        Me.txtA80.NnsMaxByte = 2
        Me.txtA80.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA80.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA80.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA80.NnsMsg = "入力は 0-99 です。"
        Me.txtA80.NnsNextFocus = True
        Me.txtA80.NnsOnlyChar = ""
        Me.txtA80.NnsSelAll = True
        Me.txtA80.Nnsﾏｲﾅｽ = False
        Me.txtA80.ReadOnly = True
        Me.txtA80.Size = New System.Drawing.Size(48, 26)
        Me.txtA80.TabIndex = 118
        Me.txtA80.TabStop = False
        Me.txtA80.Tag = "21"
        Me.txtA80.Text = " "
        Me.txtA80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA70
        '
        Me.txtA70.BackColor = System.Drawing.Color.White
        Me.txtA70.Enabled = False
        Me.txtA70.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA70.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA70.Location = New System.Drawing.Point(482, 145)
        Me.txtA70.MaxLength = 2
        Me.txtA70.Name = "txtA70"
        Me.txtA70.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA70.NnsDecimal = 0
        Me.txtA70.NnsDefault = ""
        Me.txtA70.NnsErrValue = False
        Me.txtA70.NnsExitCheck = True
        Me.txtA70.NnsFormat = "0"
        Me.txtA70.NnsMaxByte = 2
        Me.txtA70.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA70.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA70.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA70.NnsMsg = "入力は 0-99 です。"
        Me.txtA70.NnsNextFocus = True
        Me.txtA70.NnsOnlyChar = ""
        Me.txtA70.NnsSelAll = True
        Me.txtA70.Nnsﾏｲﾅｽ = False
        Me.txtA70.ReadOnly = True
        Me.txtA70.Size = New System.Drawing.Size(48, 26)
        Me.txtA70.TabIndex = 117
        Me.txtA70.TabStop = False
        Me.txtA70.Tag = "21"
        Me.txtA70.Text = " "
        Me.txtA70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA60
        '
        Me.txtA60.BackColor = System.Drawing.Color.White
        Me.txtA60.Enabled = False
        Me.txtA60.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA60.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA60.Location = New System.Drawing.Point(386, 145)
        Me.txtA60.MaxLength = 2
        Me.txtA60.Name = "txtA60"
        Me.txtA60.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA60.NnsDecimal = 0
        Me.txtA60.NnsDefault = ""
        Me.txtA60.NnsErrValue = False
        Me.txtA60.NnsExitCheck = True
        Me.txtA60.NnsFormat = "0"
        Me.txtA60.NnsMaxByte = 2
        Me.txtA60.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA60.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA60.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA60.NnsMsg = "入力は 0-99 です。"
        Me.txtA60.NnsNextFocus = True
        Me.txtA60.NnsOnlyChar = ""
        Me.txtA60.NnsSelAll = True
        Me.txtA60.Nnsﾏｲﾅｽ = False
        Me.txtA60.ReadOnly = True
        Me.txtA60.Size = New System.Drawing.Size(48, 26)
        Me.txtA60.TabIndex = 116
        Me.txtA60.TabStop = False
        Me.txtA60.Tag = "21"
        Me.txtA60.Text = " "
        Me.txtA60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA50
        '
        Me.txtA50.BackColor = System.Drawing.Color.White
        Me.txtA50.Enabled = False
        Me.txtA50.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA50.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA50.Location = New System.Drawing.Point(290, 145)
        Me.txtA50.MaxLength = 2
        Me.txtA50.Name = "txtA50"
        Me.txtA50.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA50.NnsDecimal = 0
        Me.txtA50.NnsDefault = ""
        Me.txtA50.NnsErrValue = False
        Me.txtA50.NnsExitCheck = True
        Me.txtA50.NnsFormat = "0"
        Me.txtA50.NnsMaxByte = 2
        Me.txtA50.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA50.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA50.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA50.NnsMsg = "入力は 0-99 です。"
        Me.txtA50.NnsNextFocus = True
        Me.txtA50.NnsOnlyChar = ""
        Me.txtA50.NnsSelAll = True
        Me.txtA50.Nnsﾏｲﾅｽ = False
        Me.txtA50.ReadOnly = True
        Me.txtA50.Size = New System.Drawing.Size(48, 26)
        Me.txtA50.TabIndex = 115
        Me.txtA50.TabStop = False
        Me.txtA50.Tag = "21"
        Me.txtA50.Text = " "
        Me.txtA50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA40
        '
        Me.txtA40.BackColor = System.Drawing.Color.White
        Me.txtA40.Enabled = False
        Me.txtA40.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA40.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA40.Location = New System.Drawing.Point(194, 145)
        Me.txtA40.MaxLength = 2
        Me.txtA40.Name = "txtA40"
        Me.txtA40.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA40.NnsDecimal = 0
        Me.txtA40.NnsDefault = ""
        Me.txtA40.NnsErrValue = False
        Me.txtA40.NnsExitCheck = True
        Me.txtA40.NnsFormat = "0"
        Me.txtA40.NnsMaxByte = 2
        Me.txtA40.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA40.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA40.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA40.NnsMsg = "入力は 0-99 です。"
        Me.txtA40.NnsNextFocus = True
        Me.txtA40.NnsOnlyChar = ""
        Me.txtA40.NnsSelAll = True
        Me.txtA40.Nnsﾏｲﾅｽ = False
        Me.txtA40.ReadOnly = True
        Me.txtA40.Size = New System.Drawing.Size(48, 26)
        Me.txtA40.TabIndex = 114
        Me.txtA40.TabStop = False
        Me.txtA40.Tag = "21"
        Me.txtA40.Text = " "
        Me.txtA40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA30
        '
        Me.txtA30.BackColor = System.Drawing.Color.White
        Me.txtA30.Enabled = False
        Me.txtA30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA30.Location = New System.Drawing.Point(98, 145)
        Me.txtA30.MaxLength = 2
        Me.txtA30.Name = "txtA30"
        Me.txtA30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA30.NnsDecimal = 0
        Me.txtA30.NnsDefault = ""
        Me.txtA30.NnsErrValue = False
        Me.txtA30.NnsExitCheck = True
        Me.txtA30.NnsFormat = "0"
        Me.txtA30.NnsMaxByte = 2
        Me.txtA30.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA30.NnsMsg = "入力は 0-99 です。"
        Me.txtA30.NnsNextFocus = True
        Me.txtA30.NnsOnlyChar = ""
        Me.txtA30.NnsSelAll = True
        Me.txtA30.Nnsﾏｲﾅｽ = False
        Me.txtA30.ReadOnly = True
        Me.txtA30.Size = New System.Drawing.Size(48, 26)
        Me.txtA30.TabIndex = 113
        Me.txtA30.TabStop = False
        Me.txtA30.Tag = "21"
        Me.txtA30.Text = " "
        Me.txtA30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtA20
        '
        Me.txtA20.BackColor = System.Drawing.Color.White
        Me.txtA20.Enabled = False
        Me.txtA20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA20.Location = New System.Drawing.Point(2, 145)
        Me.txtA20.MaxLength = 2
        Me.txtA20.Name = "txtA20"
        Me.txtA20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA20.NnsDecimal = 0
        Me.txtA20.NnsDefault = ""
        Me.txtA20.NnsErrValue = False
        Me.txtA20.NnsExitCheck = True
        Me.txtA20.NnsFormat = "0"
        Me.txtA20.NnsMaxByte = 2
        Me.txtA20.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtA20.NnsMsg = "入力は 0-99 です。"
        Me.txtA20.NnsNextFocus = True
        Me.txtA20.NnsOnlyChar = ""
        Me.txtA20.NnsSelAll = True
        Me.txtA20.Nnsﾏｲﾅｽ = False
        Me.txtA20.ReadOnly = True
        Me.txtA20.Size = New System.Drawing.Size(48, 26)
        Me.txtA20.TabIndex = 112
        Me.txtA20.TabStop = False
        Me.txtA20.Tag = "21"
        Me.txtA20.Text = " "
        Me.txtA20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWARI_CNT
        '
        Me.txtWARI_CNT.BackColor = System.Drawing.Color.White
        Me.txtWARI_CNT.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWARI_CNT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWARI_CNT.Location = New System.Drawing.Point(844, 10)
        Me.txtWARI_CNT.MaxLength = 2
        Me.txtWARI_CNT.Name = "txtWARI_CNT"
        Me.txtWARI_CNT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtWARI_CNT.NnsDecimal = 0
        Me.txtWARI_CNT.NnsDefault = "0"
        Me.txtWARI_CNT.NnsErrValue = False
        Me.txtWARI_CNT.NnsExitCheck = True
        Me.txtWARI_CNT.NnsFormat = "0"
        Me.txtWARI_CNT.NnsMaxByte = 2
        Me.txtWARI_CNT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtWARI_CNT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtWARI_CNT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtWARI_CNT.NnsMsg = "入力は 0-99 です。"
        Me.txtWARI_CNT.NnsNextFocus = True
        Me.txtWARI_CNT.NnsOnlyChar = ""
        Me.txtWARI_CNT.NnsSelAll = True
        Me.txtWARI_CNT.Nnsﾏｲﾅｽ = False
        Me.txtWARI_CNT.Size = New System.Drawing.Size(36, 26)
        Me.txtWARI_CNT.TabIndex = 5
        Me.txtWARI_CNT.Tag = "21"
        Me.txtWARI_CNT.Text = "12"
        Me.txtWARI_CNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(883, 13)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(26, 22)
        Me.Label61.TabIndex = 111
        Me.Label61.Text = "回"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtABS_TIME_S
        '
        Me.txtABS_TIME_S.BackColor = System.Drawing.Color.White
        Me.txtABS_TIME_S.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtABS_TIME_S.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtABS_TIME_S.Location = New System.Drawing.Point(496, 87)
        Me.txtABS_TIME_S.MaxLength = 6
        Me.txtABS_TIME_S.Name = "txtABS_TIME_S"
        Me.txtABS_TIME_S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtABS_TIME_S.NnsDecimal = 2
        Me.txtABS_TIME_S.NnsDefault = "0"
        Me.txtABS_TIME_S.NnsErrValue = False
        Me.txtABS_TIME_S.NnsExitCheck = True
        Me.txtABS_TIME_S.NnsFormat = "0.00"
        Me.txtABS_TIME_S.NnsMaxByte = 6
        Me.txtABS_TIME_S.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtABS_TIME_S.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtABS_TIME_S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtABS_TIME_S.NnsMsg = "入力は 0-999.99 です。"
        Me.txtABS_TIME_S.NnsNextFocus = True
        Me.txtABS_TIME_S.NnsOnlyChar = ""
        Me.txtABS_TIME_S.NnsSelAll = True
        Me.txtABS_TIME_S.Nnsﾏｲﾅｽ = False
        Me.txtABS_TIME_S.Size = New System.Drawing.Size(67, 26)
        Me.txtABS_TIME_S.TabIndex = 3
        Me.txtABS_TIME_S.Tag = "21"
        Me.txtABS_TIME_S.Text = "123.45"
        Me.txtABS_TIME_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtK_OVE_TIME
        '
        Me.txtK_OVE_TIME.BackColor = System.Drawing.Color.White
        Me.txtK_OVE_TIME.Enabled = False
        Me.txtK_OVE_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtK_OVE_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtK_OVE_TIME.Location = New System.Drawing.Point(565, 59)
        Me.txtK_OVE_TIME.MaxLength = 3
        Me.txtK_OVE_TIME.Name = "txtK_OVE_TIME"
        Me.txtK_OVE_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtK_OVE_TIME.NnsDecimal = 0
        Me.txtK_OVE_TIME.NnsDefault = ""
        Me.txtK_OVE_TIME.NnsErrValue = False
        Me.txtK_OVE_TIME.NnsExitCheck = True
        Me.txtK_OVE_TIME.NnsFormat = "0"
        Me.txtK_OVE_TIME.NnsMaxByte = 3
        Me.txtK_OVE_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtK_OVE_TIME.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtK_OVE_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtK_OVE_TIME.NnsMsg = "入力は 0-999 です。"
        Me.txtK_OVE_TIME.NnsNextFocus = True
        Me.txtK_OVE_TIME.NnsOnlyChar = ""
        Me.txtK_OVE_TIME.NnsSelAll = True
        Me.txtK_OVE_TIME.Nnsﾏｲﾅｽ = False
        Me.txtK_OVE_TIME.ReadOnly = True
        Me.txtK_OVE_TIME.Size = New System.Drawing.Size(67, 26)
        Me.txtK_OVE_TIME.TabIndex = 65
        Me.txtK_OVE_TIME.TabStop = False
        Me.txtK_OVE_TIME.Tag = "21"
        Me.txtK_OVE_TIME.Text = "123"
        Me.txtK_OVE_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLAT_TIME
        '
        Me.txtLAT_TIME.BackColor = System.Drawing.Color.White
        Me.txtLAT_TIME.Enabled = False
        Me.txtLAT_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLAT_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLAT_TIME.Location = New System.Drawing.Point(565, 35)
        Me.txtLAT_TIME.MaxLength = 6
        Me.txtLAT_TIME.Name = "txtLAT_TIME"
        Me.txtLAT_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtLAT_TIME.NnsDecimal = 0
        Me.txtLAT_TIME.NnsDefault = ""
        Me.txtLAT_TIME.NnsErrValue = False
        Me.txtLAT_TIME.NnsExitCheck = True
        Me.txtLAT_TIME.NnsFormat = "0"
        Me.txtLAT_TIME.NnsMaxByte = 6
        Me.txtLAT_TIME.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtLAT_TIME.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLAT_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtLAT_TIME.NnsMsg = "入力は 0-999.99 です。"
        Me.txtLAT_TIME.NnsNextFocus = True
        Me.txtLAT_TIME.NnsOnlyChar = ""
        Me.txtLAT_TIME.NnsSelAll = True
        Me.txtLAT_TIME.Nnsﾏｲﾅｽ = False
        Me.txtLAT_TIME.ReadOnly = True
        Me.txtLAT_TIME.Size = New System.Drawing.Size(67, 26)
        Me.txtLAT_TIME.TabIndex = 63
        Me.txtLAT_TIME.TabStop = False
        Me.txtLAT_TIME.Tag = "21"
        Me.txtLAT_TIME.Text = "123.45"
        Me.txtLAT_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtABS_TIME
        '
        Me.txtABS_TIME.BackColor = System.Drawing.Color.White
        Me.txtABS_TIME.Enabled = False
        Me.txtABS_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtABS_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtABS_TIME.Location = New System.Drawing.Point(565, 9)
        Me.txtABS_TIME.MaxLength = 3
        Me.txtABS_TIME.Name = "txtABS_TIME"
        Me.txtABS_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtABS_TIME.NnsDecimal = 1
        Me.txtABS_TIME.NnsDefault = ""
        Me.txtABS_TIME.NnsErrValue = False
        Me.txtABS_TIME.NnsExitCheck = True
        Me.txtABS_TIME.NnsFormat = "0.0"
        Me.txtABS_TIME.NnsMaxByte = 3
        Me.txtABS_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtABS_TIME.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtABS_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtABS_TIME.NnsMsg = "入力は 0-999 です。"
        Me.txtABS_TIME.NnsNextFocus = True
        Me.txtABS_TIME.NnsOnlyChar = ""
        Me.txtABS_TIME.NnsSelAll = True
        Me.txtABS_TIME.Nnsﾏｲﾅｽ = False
        Me.txtABS_TIME.ReadOnly = True
        Me.txtABS_TIME.Size = New System.Drawing.Size(67, 26)
        Me.txtABS_TIME.TabIndex = 61
        Me.txtABS_TIME.TabStop = False
        Me.txtABS_TIME.Tag = "21"
        Me.txtABS_TIME.Text = "123"
        Me.txtABS_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(567, 91)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 22)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "Ｈm"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtG2_CNT
        '
        Me.txtG2_CNT.BackColor = System.Drawing.Color.White
        Me.txtG2_CNT.Enabled = False
        Me.txtG2_CNT.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtG2_CNT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtG2_CNT.Location = New System.Drawing.Point(770, 113)
        Me.txtG2_CNT.MaxLength = 2
        Me.txtG2_CNT.Name = "txtG2_CNT"
        Me.txtG2_CNT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtG2_CNT.NnsDecimal = 0
        Me.txtG2_CNT.NnsDefault = ""
        Me.txtG2_CNT.NnsErrValue = False
        Me.txtG2_CNT.NnsExitCheck = True
        Me.txtG2_CNT.NnsFormat = "0"
        Me.txtG2_CNT.NnsMaxByte = 2
        Me.txtG2_CNT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtG2_CNT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtG2_CNT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtG2_CNT.NnsMsg = "入力は 0-99 です。"
        Me.txtG2_CNT.NnsNextFocus = True
        Me.txtG2_CNT.NnsOnlyChar = ""
        Me.txtG2_CNT.NnsSelAll = True
        Me.txtG2_CNT.Nnsﾏｲﾅｽ = False
        Me.txtG2_CNT.ReadOnly = True
        Me.txtG2_CNT.Size = New System.Drawing.Size(49, 26)
        Me.txtG2_CNT.TabIndex = 106
        Me.txtG2_CNT.TabStop = False
        Me.txtG2_CNT.Tag = "21"
        Me.txtG2_CNT.Text = "12"
        Me.txtG2_CNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG1_CNT
        '
        Me.txtG1_CNT.BackColor = System.Drawing.Color.White
        Me.txtG1_CNT.Enabled = False
        Me.txtG1_CNT.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtG1_CNT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtG1_CNT.Location = New System.Drawing.Point(770, 87)
        Me.txtG1_CNT.MaxLength = 2
        Me.txtG1_CNT.Name = "txtG1_CNT"
        Me.txtG1_CNT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtG1_CNT.NnsDecimal = 0
        Me.txtG1_CNT.NnsDefault = ""
        Me.txtG1_CNT.NnsErrValue = False
        Me.txtG1_CNT.NnsExitCheck = True
        Me.txtG1_CNT.NnsFormat = "0"
        Me.txtG1_CNT.NnsMaxByte = 2
        Me.txtG1_CNT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtG1_CNT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtG1_CNT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtG1_CNT.NnsMsg = "入力は 0-99 です。"
        Me.txtG1_CNT.NnsNextFocus = True
        Me.txtG1_CNT.NnsOnlyChar = ""
        Me.txtG1_CNT.NnsSelAll = True
        Me.txtG1_CNT.Nnsﾏｲﾅｽ = False
        Me.txtG1_CNT.ReadOnly = True
        Me.txtG1_CNT.Size = New System.Drawing.Size(49, 26)
        Me.txtG1_CNT.TabIndex = 103
        Me.txtG1_CNT.TabStop = False
        Me.txtG1_CNT.Tag = "21"
        Me.txtG1_CNT.Text = "12"
        Me.txtG1_CNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKOJYO_TIME
        '
        Me.txtKOJYO_TIME.BackColor = System.Drawing.Color.White
        Me.txtKOJYO_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOJYO_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKOJYO_TIME.Location = New System.Drawing.Point(770, 61)
        Me.txtKOJYO_TIME.MaxLength = 5
        Me.txtKOJYO_TIME.Name = "txtKOJYO_TIME"
        Me.txtKOJYO_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtKOJYO_TIME.NnsDecimal = 1
        Me.txtKOJYO_TIME.NnsDefault = "0"
        Me.txtKOJYO_TIME.NnsErrValue = False
        Me.txtKOJYO_TIME.NnsExitCheck = True
        Me.txtKOJYO_TIME.NnsFormat = "0.0"
        Me.txtKOJYO_TIME.NnsMaxByte = 3
        Me.txtKOJYO_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtKOJYO_TIME.NnsMinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtKOJYO_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtKOJYO_TIME.NnsMsg = "-99.9から99.9"
        Me.txtKOJYO_TIME.NnsNextFocus = True
        Me.txtKOJYO_TIME.NnsOnlyChar = ""
        Me.txtKOJYO_TIME.NnsSelAll = True
        Me.txtKOJYO_TIME.Nnsﾏｲﾅｽ = True
        Me.txtKOJYO_TIME.Size = New System.Drawing.Size(49, 26)
        Me.txtKOJYO_TIME.TabIndex = 6
        Me.txtKOJYO_TIME.Tag = "21"
        Me.txtKOJYO_TIME.Text = "123"
        Me.txtKOJYO_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtH_OVE_TIME
        '
        Me.txtH_OVE_TIME.BackColor = System.Drawing.Color.White
        Me.txtH_OVE_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtH_OVE_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtH_OVE_TIME.Location = New System.Drawing.Point(770, 35)
        Me.txtH_OVE_TIME.MaxLength = 3
        Me.txtH_OVE_TIME.Name = "txtH_OVE_TIME"
        Me.txtH_OVE_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtH_OVE_TIME.NnsDecimal = 1
        Me.txtH_OVE_TIME.NnsDefault = ""
        Me.txtH_OVE_TIME.NnsErrValue = False
        Me.txtH_OVE_TIME.NnsExitCheck = True
        Me.txtH_OVE_TIME.NnsFormat = "0.0"
        Me.txtH_OVE_TIME.NnsMaxByte = 3
        Me.txtH_OVE_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtH_OVE_TIME.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtH_OVE_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtH_OVE_TIME.NnsMsg = "入力は 0-999 です。"
        Me.txtH_OVE_TIME.NnsNextFocus = True
        Me.txtH_OVE_TIME.NnsOnlyChar = ""
        Me.txtH_OVE_TIME.NnsSelAll = True
        Me.txtH_OVE_TIME.Nnsﾏｲﾅｽ = False
        Me.txtH_OVE_TIME.ReadOnly = True
        Me.txtH_OVE_TIME.Size = New System.Drawing.Size(49, 26)
        Me.txtH_OVE_TIME.TabIndex = 97
        Me.txtH_OVE_TIME.TabStop = False
        Me.txtH_OVE_TIME.Tag = "21"
        Me.txtH_OVE_TIME.Text = "123"
        Me.txtH_OVE_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWARI_DAY
        '
        Me.txtWARI_DAY.BackColor = System.Drawing.Color.White
        Me.txtWARI_DAY.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWARI_DAY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWARI_DAY.Location = New System.Drawing.Point(770, 9)
        Me.txtWARI_DAY.MaxLength = 3
        Me.txtWARI_DAY.Name = "txtWARI_DAY"
        Me.txtWARI_DAY.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtWARI_DAY.NnsDecimal = 0
        Me.txtWARI_DAY.NnsDefault = "0"
        Me.txtWARI_DAY.NnsErrValue = False
        Me.txtWARI_DAY.NnsExitCheck = True
        Me.txtWARI_DAY.NnsFormat = "0"
        Me.txtWARI_DAY.NnsMaxByte = 3
        Me.txtWARI_DAY.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtWARI_DAY.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtWARI_DAY.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtWARI_DAY.NnsMsg = "入力は 0-999 です。"
        Me.txtWARI_DAY.NnsNextFocus = True
        Me.txtWARI_DAY.NnsOnlyChar = ""
        Me.txtWARI_DAY.NnsSelAll = True
        Me.txtWARI_DAY.Nnsﾏｲﾅｽ = False
        Me.txtWARI_DAY.Size = New System.Drawing.Size(49, 26)
        Me.txtWARI_DAY.TabIndex = 4
        Me.txtWARI_DAY.Tag = "21"
        Me.txtWARI_DAY.Text = "12"
        Me.txtWARI_DAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(818, 117)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 22)
        Me.Label50.TabIndex = 108
        Me.Label50.Text = "回"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(818, 91)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(26, 22)
        Me.Label52.TabIndex = 105
        Me.Label52.Text = "回"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(818, 65)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(26, 22)
        Me.Label54.TabIndex = 102
        Me.Label54.Text = "Ｈ"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(818, 39)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(26, 22)
        Me.Label56.TabIndex = 99
        Me.Label56.Text = "Ｈ"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(818, 13)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(26, 22)
        Me.Label58.TabIndex = 96
        Me.Label58.Text = "時"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(1018, 117)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 22)
        Me.Label39.TabIndex = 93
        Me.Label39.Text = "Ｈ"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(830, 117)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(132, 22)
        Me.Label49.TabIndex = 92
        Me.Label49.Text = "☆時間超過"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.Location = New System.Drawing.Point(1018, 91)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(26, 22)
        Me.Label41.TabIndex = 90
        Me.Label41.Text = "Ｈ"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(886, 91)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(76, 22)
        Me.Label42.TabIndex = 89
        Me.Label42.Text = "☆         "
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.Location = New System.Drawing.Point(1018, 39)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(26, 22)
        Me.Label43.TabIndex = 87
        Me.Label43.Text = "Ｈ"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(886, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(76, 22)
        Me.Label44.TabIndex = 86
        Me.Label44.Text = "相殺"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Location = New System.Drawing.Point(1205, 11)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(26, 22)
        Me.Label45.TabIndex = 84
        Me.Label45.Text = "日"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(1073, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(76, 22)
        Me.Label46.TabIndex = 83
        Me.Label46.Text = "休業"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.Location = New System.Drawing.Point(1018, 13)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(26, 22)
        Me.Label47.TabIndex = 81
        Me.Label47.Text = "日"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(886, 13)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(76, 22)
        Me.Label48.TabIndex = 80
        Me.Label48.Text = "有休"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(1205, 91)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(26, 22)
        Me.Label33.TabIndex = 78
        Me.Label33.Text = "Ｈ"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(1025, 91)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(123, 22)
        Me.Label34.TabIndex = 77
        Me.Label34.Text = "☆外繰越"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtG_N_TIME
        '
        Me.txtG_N_TIME.BackColor = System.Drawing.Color.White
        Me.txtG_N_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtG_N_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtG_N_TIME.Location = New System.Drawing.Point(1154, 87)
        Me.txtG_N_TIME.MaxLength = 5
        Me.txtG_N_TIME.Name = "txtG_N_TIME"
        Me.txtG_N_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtG_N_TIME.NnsDecimal = 1
        Me.txtG_N_TIME.NnsDefault = "0"
        Me.txtG_N_TIME.NnsErrValue = False
        Me.txtG_N_TIME.NnsExitCheck = True
        Me.txtG_N_TIME.NnsFormat = "0.0"
        Me.txtG_N_TIME.NnsMaxByte = 3
        Me.txtG_N_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtG_N_TIME.NnsMinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtG_N_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtG_N_TIME.NnsMsg = "-99.9から99.9"
        Me.txtG_N_TIME.NnsNextFocus = True
        Me.txtG_N_TIME.NnsOnlyChar = ""
        Me.txtG_N_TIME.NnsSelAll = True
        Me.txtG_N_TIME.Nnsﾏｲﾅｽ = True
        Me.txtG_N_TIME.Size = New System.Drawing.Size(52, 26)
        Me.txtG_N_TIME.TabIndex = 11
        Me.txtG_N_TIME.Tag = "21"
        Me.txtG_N_TIME.Text = "123"
        Me.txtG_N_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(1205, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(26, 22)
        Me.Label35.TabIndex = 75
        Me.Label35.Text = "Ｈ"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(1019, 65)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(129, 22)
        Me.Label36.TabIndex = 74
        Me.Label36.Text = "☆外前残"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtG_B_TIME
        '
        Me.txtG_B_TIME.BackColor = System.Drawing.Color.White
        Me.txtG_B_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
