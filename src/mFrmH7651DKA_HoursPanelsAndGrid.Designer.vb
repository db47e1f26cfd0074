Partial Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    '''<summary>個別に初期化の指定をした項目</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        '
        'txtG_B_TIME
        '
        Me.txtG_B_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtG_B_TIME.Location = New System.Drawing.Point(1154, 61)
        Me.txtG_B_TIME.MaxLength = 5
        Me.txtG_B_TIME.Name = "txtG_B_TIME"
        Me.txtG_B_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtG_B_TIME.NnsDecimal = 1
        Me.txtG_B_TIME.NnsDefault = "0"
        Me.txtG_B_TIME.NnsErrValue = False
        Me.txtG_B_TIME.NnsExitCheck = True
        Me.txtG_B_TIME.NnsFormat = "0.0"
        Me.txtG_B_TIME.NnsMaxByte = 3
        Me.txtG_B_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtG_B_TIME.NnsMinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtG_B_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtG_B_TIME.NnsMsg = "-99.9から99.9"
        Me.txtG_B_TIME.NnsNextFocus = True
        Me.txtG_B_TIME.NnsOnlyChar = ""
        Me.txtG_B_TIME.NnsSelAll = True
        Me.txtG_B_TIME.Nnsﾏｲﾅｽ = True
        Me.txtG_B_TIME.Size = New System.Drawing.Size(52, 26)
        Me.txtG_B_TIME.TabIndex = 10
        Me.txtG_B_TIME.Tag = "21"
        Me.txtG_B_TIME.Text = "123"
        Me.txtG_B_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(1205, 39)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 22)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "Ｈ"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(1019, 39)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(129, 22)
        Me.Label38.TabIndex = 71
        Me.Label38.Text = "☆控前残"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKOJYO_B_TIME
        '
        Me.txtKOJYO_B_TIME.BackColor = System.Drawing.Color.White
        Me.txtKOJYO_B_TIME.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOJYO_B_TIME.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKOJYO_B_TIME.Location = New System.Drawing.Point(1154, 35)
        Me.txtKOJYO_B_TIME.MaxLength = 5
        Me.txtKOJYO_B_TIME.Name = "txtKOJYO_B_TIME"
        Me.txtKOJYO_B_TIME.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtKOJYO_B_TIME.NnsDecimal = 1
        Me.txtKOJYO_B_TIME.NnsDefault = "0"
        Me.txtKOJYO_B_TIME.NnsErrValue = False
        Me.txtKOJYO_B_TIME.NnsExitCheck = True
        Me.txtKOJYO_B_TIME.NnsFormat = "0.0"
        Me.txtKOJYO_B_TIME.NnsMaxByte = 3
        Me.txtKOJYO_B_TIME.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.txtKOJYO_B_TIME.NnsMinValue = New Decimal(New Integer() {999, 0, 0, -2147418112})
        Me.txtKOJYO_B_TIME.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtKOJYO_B_TIME.NnsMsg = "-99.9から99.9"
        Me.txtKOJYO_B_TIME.NnsNextFocus = True
        Me.txtKOJYO_B_TIME.NnsOnlyChar = ""
        Me.txtKOJYO_B_TIME.NnsSelAll = True
        Me.txtKOJYO_B_TIME.Nnsﾏｲﾅｽ = True
        Me.txtKOJYO_B_TIME.Size = New System.Drawing.Size(52, 26)
        Me.txtKOJYO_B_TIME.TabIndex = 9
        Me.txtKOJYO_B_TIME.Tag = "21"
        Me.txtKOJYO_B_TIME.Text = "1.15"
        Me.txtKOJYO_B_TIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(1019, 117)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(129, 22)
        Me.Label40.TabIndex = 68
        Me.Label40.Text = "☆精勤"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSEIKIN_CNT
        '
        Me.txtSEIKIN_CNT.BackColor = System.Drawing.Color.White
        Me.txtSEIKIN_CNT.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSEIKIN_CNT.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSEIKIN_CNT.Location = New System.Drawing.Point(1154, 113)
        Me.txtSEIKIN_CNT.MaxLength = 2
        Me.txtSEIKIN_CNT.Name = "txtSEIKIN_CNT"
        Me.txtSEIKIN_CNT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtSEIKIN_CNT.NnsDecimal = 0
        Me.txtSEIKIN_CNT.NnsDefault = "0"
        Me.txtSEIKIN_CNT.NnsErrValue = False
        Me.txtSEIKIN_CNT.NnsExitCheck = True
        Me.txtSEIKIN_CNT.NnsFormat = "0"
        Me.txtSEIKIN_CNT.NnsMaxByte = 2
        Me.txtSEIKIN_CNT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSEIKIN_CNT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSEIKIN_CNT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtSEIKIN_CNT.NnsMsg = "入力は 0-99 です。"
        Me.txtSEIKIN_CNT.NnsNextFocus = True
        Me.txtSEIKIN_CNT.NnsOnlyChar = ""
        Me.txtSEIKIN_CNT.NnsSelAll = True
        Me.txtSEIKIN_CNT.Nnsﾏｲﾅｽ = False
        Me.txtSEIKIN_CNT.Size = New System.Drawing.Size(52, 26)
        Me.txtSEIKIN_CNT.TabIndex = 12
        Me.txtSEIKIN_CNT.Tag = "21"
        Me.txtSEIKIN_CNT.Text = "12"
        Me.txtSEIKIN_CNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.Location = New System.Drawing.Point(638, 65)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 22)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "m"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(634, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 22)
        Me.Label31.TabIndex = 64
        Me.Label31.Text = "Ｈm"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(634, 39)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 22)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "Ｈ"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(386, 91)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(111, 22)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "☆遅刻早退"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(533, 62)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(26, 22)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "回"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(404, 69)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(93, 22)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "休暇超過"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(533, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(26, 22)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "回"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(404, 39)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(93, 22)
        Me.Label25.TabIndex = 53
        Me.Label25.Text = "遅刻早退"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(533, 13)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(26, 22)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "日"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(404, 13)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(93, 22)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "欠勤日数"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(356, 84)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 29)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "日"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(175, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 22)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "結果休"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(359, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(26, 25)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "Ｈ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(175, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(116, 22)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "内結果労"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(358, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 22)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Ｈ"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(175, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(116, 22)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "内予定労"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(358, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 22)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "Ｈm"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNAI_HOURS_S
        '
        Me.txtNAI_HOURS_S.BackColor = System.Drawing.Color.White
        Me.txtNAI_HOURS_S.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNAI_HOURS_S.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNAI_HOURS_S.Location = New System.Drawing.Point(289, 9)
        Me.txtNAI_HOURS_S.MaxLength = 6
        Me.txtNAI_HOURS_S.Name = "txtNAI_HOURS_S"
        Me.txtNAI_HOURS_S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtNAI_HOURS_S.NnsDecimal = 2
        Me.txtNAI_HOURS_S.NnsDefault = "0"
        Me.txtNAI_HOURS_S.NnsErrValue = False
        Me.txtNAI_HOURS_S.NnsExitCheck = True
        Me.txtNAI_HOURS_S.NnsFormat = "0.00"
        Me.txtNAI_HOURS_S.NnsMaxByte = 6
        Me.txtNAI_HOURS_S.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 131072})
        Me.txtNAI_HOURS_S.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNAI_HOURS_S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtNAI_HOURS_S.NnsMsg = "入力は 0-999 です。"
        Me.txtNAI_HOURS_S.NnsNextFocus = True
        Me.txtNAI_HOURS_S.NnsOnlyChar = ""
        Me.txtNAI_HOURS_S.NnsSelAll = True
        Me.txtNAI_HOURS_S.Nnsﾏｲﾅｽ = False
        Me.txtNAI_HOURS_S.Size = New System.Drawing.Size(67, 26)
        Me.txtNAI_HOURS_S.TabIndex = 2
        Me.txtNAI_HOURS_S.Tag = "21"
        Me.txtNAI_HOURS_S.Text = "123.45"
        Me.txtNAI_HOURS_S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(226, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 22)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Ｈ"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(255, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 22)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "☆"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNAI_HOURS
        '
        Me.txtNAI_HOURS.BackColor = System.Drawing.Color.White
        Me.txtNAI_HOURS.Enabled = False
        Me.txtNAI_HOURS.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNAI_HOURS.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNAI_HOURS.Location = New System.Drawing.Point(170, 9)
        Me.txtNAI_HOURS.MaxLength = 5
        Me.txtNAI_HOURS.Name = "txtNAI_HOURS"
        Me.txtNAI_HOURS.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtNAI_HOURS.NnsDecimal = 0
        Me.txtNAI_HOURS.NnsDefault = ""
        Me.txtNAI_HOURS.NnsErrValue = False
        Me.txtNAI_HOURS.NnsExitCheck = True
        Me.txtNAI_HOURS.NnsFormat = "0"
        Me.txtNAI_HOURS.NnsMaxByte = 3
        Me.txtNAI_HOURS.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtNAI_HOURS.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNAI_HOURS.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtNAI_HOURS.NnsMsg = "入力は 0-999 です。"
        Me.txtNAI_HOURS.NnsNextFocus = True
        Me.txtNAI_HOURS.NnsOnlyChar = ""
        Me.txtNAI_HOURS.NnsSelAll = True
        Me.txtNAI_HOURS.Nnsﾏｲﾅｽ = False
        Me.txtNAI_HOURS.ReadOnly = True
        Me.txtNAI_HOURS.Size = New System.Drawing.Size(50, 26)
        Me.txtNAI_HOURS.TabIndex = 35
        Me.txtNAI_HOURS.TabStop = False
        Me.txtNAI_HOURS.Tag = "21"
        Me.txtNAI_HOURS.Text = "123.4"
        Me.txtNAI_HOURS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(142, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 22)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "日"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label12.Location = New System.Drawing.Point(10, 91)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 22)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "予定休"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKYU_YOTEI
        '
        Me.txtKYU_YOTEI.BackColor = System.Drawing.Color.White
        Me.txtKYU_YOTEI.Enabled = False
        Me.txtKYU_YOTEI.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKYU_YOTEI.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKYU_YOTEI.Location = New System.Drawing.Point(101, 87)
        Me.txtKYU_YOTEI.MaxLength = 2
        Me.txtKYU_YOTEI.Name = "txtKYU_YOTEI"
        Me.txtKYU_YOTEI.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtKYU_YOTEI.NnsDecimal = 0
        Me.txtKYU_YOTEI.NnsDefault = ""
        Me.txtKYU_YOTEI.NnsErrValue = False
        Me.txtKYU_YOTEI.NnsExitCheck = True
        Me.txtKYU_YOTEI.NnsFormat = "0"
        Me.txtKYU_YOTEI.NnsMaxByte = 2
        Me.txtKYU_YOTEI.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKYU_YOTEI.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKYU_YOTEI.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtKYU_YOTEI.NnsMsg = "入力は 0-99 です。"
        Me.txtKYU_YOTEI.NnsNextFocus = True
        Me.txtKYU_YOTEI.NnsOnlyChar = ""
        Me.txtKYU_YOTEI.NnsSelAll = True
        Me.txtKYU_YOTEI.Nnsﾏｲﾅｽ = False
        Me.txtKYU_YOTEI.ReadOnly = True
        Me.txtKYU_YOTEI.Size = New System.Drawing.Size(44, 26)
        Me.txtKYU_YOTEI.TabIndex = 32
        Me.txtKYU_YOTEI.TabStop = False
        Me.txtKYU_YOTEI.Tag = "21"
        Me.txtKYU_YOTEI.Text = "12"
        Me.txtKYU_YOTEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(142, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 22)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Ｈ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(-19, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 22)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "☆外結果労"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGAI_KEKKA
        '
        Me.txtGAI_KEKKA.BackColor = System.Drawing.Color.White
        Me.txtGAI_KEKKA.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGAI_KEKKA.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGAI_KEKKA.Location = New System.Drawing.Point(101, 61)
        Me.txtGAI_KEKKA.MaxLength = 5
        Me.txtGAI_KEKKA.Name = "txtGAI_KEKKA"
        Me.txtGAI_KEKKA.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtGAI_KEKKA.NnsDecimal = 1
        Me.txtGAI_KEKKA.NnsDefault = "0"
        Me.txtGAI_KEKKA.NnsErrValue = False
        Me.txtGAI_KEKKA.NnsExitCheck = True
        Me.txtGAI_KEKKA.NnsFormat = "0.0"
        Me.txtGAI_KEKKA.NnsMaxByte = 3
        Me.txtGAI_KEKKA.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtGAI_KEKKA.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGAI_KEKKA.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtGAI_KEKKA.NnsMsg = "入力は 0-999 です。"
        Me.txtGAI_KEKKA.NnsNextFocus = True
        Me.txtGAI_KEKKA.NnsOnlyChar = ""
        Me.txtGAI_KEKKA.NnsSelAll = True
        Me.txtGAI_KEKKA.Nnsﾏｲﾅｽ = False
        Me.txtGAI_KEKKA.Size = New System.Drawing.Size(44, 26)
        Me.txtGAI_KEKKA.TabIndex = 1
        Me.txtGAI_KEKKA.Tag = "21"
        Me.txtGAI_KEKKA.Text = "123"
        Me.txtGAI_KEKKA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(142, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 22)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Ｈ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(-5, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 22)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "☆外予定労"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGAY_YOTEI
        '
        Me.txtGAY_YOTEI.BackColor = System.Drawing.Color.White
        Me.txtGAY_YOTEI.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGAY_YOTEI.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGAY_YOTEI.Location = New System.Drawing.Point(101, 35)
        Me.txtGAY_YOTEI.MaxLength = 3
        Me.txtGAY_YOTEI.Name = "txtGAY_YOTEI"
        Me.txtGAY_YOTEI.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Standard
        Me.txtGAY_YOTEI.NnsDecimal = 0
        Me.txtGAY_YOTEI.NnsDefault = "0"
        Me.txtGAY_YOTEI.NnsErrValue = False
        Me.txtGAY_YOTEI.NnsExitCheck = True
        Me.txtGAY_YOTEI.NnsFormat = "0.0"
        Me.txtGAY_YOTEI.NnsMaxByte = 3
        Me.txtGAY_YOTEI.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtGAY_YOTEI.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGAY_YOTEI.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Standard
        Me.txtGAY_YOTEI.NnsMsg = "入力は 0-999 です。"
        Me.txtGAY_YOTEI.NnsNextFocus = True
        Me.txtGAY_YOTEI.NnsOnlyChar = ""
        Me.txtGAY_YOTEI.NnsSelAll = True
        Me.txtGAY_YOTEI.Nnsﾏｲﾅｽ = False
        Me.txtGAY_YOTEI.Size = New System.Drawing.Size(44, 26)
        Me.txtGAY_YOTEI.TabIndex = 0
        Me.txtGAY_YOTEI.Tag = "21"
        Me.txtGAY_YOTEI.Text = "123"
        Me.txtGAY_YOTEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(142, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 22)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "日"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 22)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "内勤日数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(691, 117)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(76, 22)
        Me.Label51.TabIndex = 107
        Me.Label51.Text = "出Ⅱ"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(675, 91)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(92, 22)
        Me.Label53.TabIndex = 104
        Me.Label53.Text = "出Ⅰ"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(648, 65)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(119, 22)
        Me.Label55.TabIndex = 101
        Me.Label55.Text = "☆控除勤務"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(675, 39)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(92, 22)
        Me.Label57.TabIndex = 98
        Me.Label57.Text = "早出超過"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(644, 13)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(123, 22)
        Me.Label59.TabIndex = 95
        Me.Label59.Text = "☆休業時間"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1234, 100)
        Me.CntHP.TabIndex = 25
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 841)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1234, 102)
        Me.CntFP.TabIndex = 26
        '
        'MrsSIFT
        '
        Me.MrsSIFT.AllowUserToAddRows = False
        Me.MrsSIFT.AllowUserToDeleteRows = False
        Me.MrsSIFT.AllowUserToResize = False
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MrsSIFT.AlternatingRowsDefaultHeaderCellStyle = CellStyle7
        CellStyle8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MrsSIFT.DefaultCellStyle = CellStyle8
        Me.MrsSIFT.Location = New System.Drawing.Point(0, 141)
        Me.MrsSIFT.MultiSelect = False
        Me.MrsSIFT.Name = "MrsSIFT"
        Me.MrsSIFT.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MrsSIFT.Size = New System.Drawing.Size(1235, 507)
        Me.MrsSIFT.SplitMode = GrapeCity.Win.MultiRow.SplitMode.None
        Me.MrsSIFT.TabIndex = 3
        Me.MrsSIFT.Template = Me.Template13
        Me.MrsSIFT.Text = " "
        '
        'mFrmH7651DKA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1234, 941)
        Me.ControlBox = False
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.MrsSIFT)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.KeyPreview = True
        Me.Name = "mFrmH7651DKA"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "MTメンテナンス"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.MrsSIFT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
