Partial Class mFrmH7651DKA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtKubnCD = New NnsTextBox.NnsTextBox()
        Me.lblTenpoCD = New System.Windows.Forms.Label()
        Me.lblKubnNM = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTantoNm = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt担当者 = New NnsTextBox.NnsTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtYYYYMM = New NnsTextBox.NnsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNAI_DAY = New NnsTextBox.NnsTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txtA135 = New NnsTextBox.NnsTextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtA125 = New NnsTextBox.NnsTextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtA115 = New NnsTextBox.NnsTextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtA105 = New NnsTextBox.NnsTextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txtA95 = New NnsTextBox.NnsTextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtA85 = New NnsTextBox.NnsTextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtA75 = New NnsTextBox.NnsTextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtA65 = New NnsTextBox.NnsTextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtA55 = New NnsTextBox.NnsTextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtA45 = New NnsTextBox.NnsTextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtA35 = New NnsTextBox.NnsTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtA25 = New NnsTextBox.NnsTextBox()
        Me.txtKYU_KEKKA = New NnsTextBox.NnsTextBox()
        Me.txtNAI_KEKKA = New NnsTextBox.NnsTextBox()
        Me.txtNAI_YOTEI = New NnsTextBox.NnsTextBox()
        Me.txtK_OVE_CNT = New NnsTextBox.NnsTextBox()
        Me.txtLAT_CNT = New NnsTextBox.NnsTextBox()
        Me.txtABS_DAY = New NnsTextBox.NnsTextBox()
        Me.txtJ_OVE_TIME_S = New NnsTextBox.NnsTextBox()
        Me.txtH_OVE_TIME_S = New NnsTextBox.NnsTextBox()
        Me.txtSOUSAI_TIME = New NnsTextBox.NnsTextBox()
        Me.txtTYUKYU_DAY = New NnsTextBox.NnsTextBox()
        Me.txtYUKYU_DAY = New NnsTextBox.NnsTextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtAT = New NnsTextBox.NnsTextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtA130 = New NnsTextBox.NnsTextBox()
        Me.txtA120 = New NnsTextBox.NnsTextBox()
        Me.txtA110 = New NnsTextBox.NnsTextBox()
        Me.txtA100 = New NnsTextBox.NnsTextBox()
        Me.txtA90 = New NnsTextBox.NnsTextBox()
        Me.txtA80 = New NnsTextBox.NnsTextBox()
        Me.txtA70 = New NnsTextBox.NnsTextBox()
        Me.txtA60 = New NnsTextBox.NnsTextBox()
        Me.txtA50 = New NnsTextBox.NnsTextBox()
        Me.txtA40 = New NnsTextBox.NnsTextBox()
        Me.txtA30 = New NnsTextBox.NnsTextBox()
        Me.txtA20 = New NnsTextBox.NnsTextBox()
        Me.txtWARI_CNT = New NnsTextBox.NnsTextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtABS_TIME_S = New NnsTextBox.NnsTextBox()
        Me.txtK_OVE_TIME = New NnsTextBox.NnsTextBox()
        Me.txtLAT_TIME = New NnsTextBox.NnsTextBox()
        Me.txtABS_TIME = New NnsTextBox.NnsTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtG2_CNT = New NnsTextBox.NnsTextBox()
        Me.txtG1_CNT = New NnsTextBox.NnsTextBox()
        Me.txtKOJYO_TIME = New NnsTextBox.NnsTextBox()
        Me.txtH_OVE_TIME = New NnsTextBox.NnsTextBox()
        Me.txtWARI_DAY = New NnsTextBox.NnsTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtG_N_TIME = New NnsTextBox.NnsTextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtG_B_TIME = New NnsTextBox.NnsTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtKOJYO_B_TIME = New NnsTextBox.NnsTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtSEIKIN_CNT = New NnsTextBox.NnsTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtNAI_HOURS_S = New NnsTextBox.NnsTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNAI_HOURS = New NnsTextBox.NnsTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtKYU_YOTEI = New NnsTextBox.NnsTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtGAI_KEKKA = New NnsTextBox.NnsTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtGAY_YOTEI = New NnsTextBox.NnsTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel1250.cntHeadPanel1250()
        Me.CntFP = New cntFkeyPanel1250.cntFkeyPanel1250()
        Me.MrsSIFT = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template13 = New H7651DKA.Template1()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.MrsSIFT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.txtKubnCD)
        Me.Panel1.Controls.Add(Me.lblTenpoCD)
        Me.Panel1.Controls.Add(Me.lblKubnNM)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblTantoNm)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txt担当者)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtYYYYMM)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1235, 48)
        Me.Panel1.TabIndex = 4
        '
        'txtKubnCD
        '
        Me.txtKubnCD.BackColor = System.Drawing.Color.White
        Me.txtKubnCD.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKubnCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKubnCD.Location = New System.Drawing.Point(845, 11)
        Me.txtKubnCD.MaxLength = 1
        Me.txtKubnCD.Name = "txtKubnCD"
        Me.txtKubnCD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtKubnCD.NnsDecimal = 0
        Me.txtKubnCD.NnsDefault = " "
        Me.txtKubnCD.NnsErrValue = False
        Me.txtKubnCD.NnsExitCheck = True
        Me.txtKubnCD.NnsFormat = "0"
        Me.txtKubnCD.NnsMaxByte = 1
        Me.txtKubnCD.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtKubnCD.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKubnCD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtKubnCD.NnsMsg = "入力は 0-9 です。"
        Me.txtKubnCD.NnsNextFocus = True
        Me.txtKubnCD.NnsOnlyChar = ""
        Me.txtKubnCD.NnsSelAll = True
        Me.txtKubnCD.Nnsﾏｲﾅｽ = False
        Me.txtKubnCD.Size = New System.Drawing.Size(37, 26)
        Me.txtKubnCD.TabIndex = 30
        Me.txtKubnCD.Tag = "21"
        Me.txtKubnCD.Text = " "
        Me.txtKubnCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTenpoCD
        '
        Me.lblTenpoCD.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTenpoCD.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoCD.Location = New System.Drawing.Point(702, 11)
        Me.lblTenpoCD.Name = "lblTenpoCD"
        Me.lblTenpoCD.Size = New System.Drawing.Size(71, 26)
        Me.lblTenpoCD.TabIndex = 29
        Me.lblTenpoCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKubnNM
        '
        Me.lblKubnNM.BackColor = System.Drawing.Color.Gainsboro
        Me.lblKubnNM.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubnNM.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblKubnNM.Location = New System.Drawing.Point(894, 11)
        Me.lblKubnNM.Name = "lblKubnNM"
        Me.lblKubnNM.Size = New System.Drawing.Size(95, 26)
        Me.lblKubnNM.TabIndex = 28
        Me.lblKubnNM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(779, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 21)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "区分 :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTantoNm
        '
        Me.lblTantoNm.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTantoNm.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTantoNm.ForeColor = System.Drawing.Color.Blue
        Me.lblTantoNm.Location = New System.Drawing.Point(365, 11)
        Me.lblTantoNm.Name = "lblTantoNm"
        Me.lblTantoNm.Size = New System.Drawing.Size(241, 28)
        Me.lblTantoNm.TabIndex = 24
        Me.lblTantoNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(641, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 21)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "店舗 :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt担当者
        '
        Me.txt担当者.BackColor = System.Drawing.Color.White
        Me.txt担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt担当者.Location = New System.Drawing.Point(262, 5)
        Me.txt担当者.MaxLength = 5
        Me.txt担当者.Name = "txt担当者"
        Me.txt担当者.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txt担当者.NnsDecimal = 0
        Me.txt担当者.NnsDefault = ""
        Me.txt担当者.NnsErrValue = False
        Me.txt担当者.NnsExitCheck = True
        Me.txt担当者.NnsFormat = "0"
        Me.txt担当者.NnsMaxByte = 5
        Me.txt担当者.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当者.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txt担当者.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当者.NnsNextFocus = True
        Me.txt担当者.NnsOnlyChar = ""
        Me.txt担当者.NnsSelAll = True
        Me.txt担当者.Nnsﾏｲﾅｽ = False
        Me.txt担当者.Size = New System.Drawing.Size(97, 34)
        Me.txt担当者.TabIndex = 22
        Me.txt担当者.Tag = "21"
        Me.txt担当者.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(176, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 28)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "担当者 :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtYYYYMM
        '
        Me.txtYYYYMM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtYYYYMM.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYYYYMM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYYYYMM.Location = New System.Drawing.Point(60, 5)
        Me.txtYYYYMM.MaxLength = 7
        Me.txtYYYYMM.Name = "txtYYYYMM"
        Me.txtYYYYMM.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtYYYYMM.NnsDecimal = 0
        Me.txtYYYYMM.NnsDefault = ""
        Me.txtYYYYMM.NnsErrValue = False
        Me.txtYYYYMM.NnsExitCheck = True
        Me.txtYYYYMM.NnsFormat = "0000/00"
        Me.txtYYYYMM.NnsMaxByte = 8
        Me.txtYYYYMM.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtYYYYMM.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtYYYYMM.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Ym
        Me.txtYYYYMM.NnsMsg = "入力は 年月 です。"
        Me.txtYYYYMM.NnsNextFocus = True
        Me.txtYYYYMM.NnsOnlyChar = ""
        Me.txtYYYYMM.NnsSelAll = True
        Me.txtYYYYMM.Nnsﾏｲﾅｽ = False
        Me.txtYYYYMM.Size = New System.Drawing.Size(110, 34)
        Me.txtYYYYMM.TabIndex = 4
        Me.txtYYYYMM.Tag = "3"
        Me.txtYYYYMM.Text = "1234/56"
        Me.txtYYYYMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "年月 :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNAI_DAY
        '
        Me.txtNAI_DAY.BackColor = System.Drawing.Color.White
        Me.txtNAI_DAY.Enabled = False
        Me.txtNAI_DAY.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNAI_DAY.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNAI_DAY.Location = New System.Drawing.Point(101, 9)
        Me.txtNAI_DAY.MaxLength = 2
        Me.txtNAI_DAY.Name = "txtNAI_DAY"
        Me.txtNAI_DAY.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtNAI_DAY.NnsDecimal = 0
        Me.txtNAI_DAY.NnsDefault = ""
        Me.txtNAI_DAY.NnsErrValue = False
        Me.txtNAI_DAY.NnsExitCheck = True
        Me.txtNAI_DAY.NnsFormat = "0"
        Me.txtNAI_DAY.NnsMaxByte = 2
        Me.txtNAI_DAY.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNAI_DAY.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNAI_DAY.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtNAI_DAY.NnsMsg = "入力は 0-99 です。"
        Me.txtNAI_DAY.NnsNextFocus = True
        Me.txtNAI_DAY.NnsOnlyChar = ""
        Me.txtNAI_DAY.NnsSelAll = True
        Me.txtNAI_DAY.Nnsﾏｲﾅｽ = False
        Me.txtNAI_DAY.ReadOnly = True
        Me.txtNAI_DAY.Size = New System.Drawing.Size(44, 26)
        Me.txtNAI_DAY.TabIndex = 23
        Me.txtNAI_DAY.TabStop = False
        Me.txtNAI_DAY.Tag = "21"
        Me.txtNAI_DAY.Text = "12"
        Me.txtNAI_DAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label85)
        Me.Panel2.Controls.Add(Me.txtA135)
        Me.Panel2.Controls.Add(Me.Label84)
        Me.Panel2.Controls.Add(Me.txtA125)
        Me.Panel2.Controls.Add(Me.Label83)
        Me.Panel2.Controls.Add(Me.txtA115)
        Me.Panel2.Controls.Add(Me.Label82)
        Me.Panel2.Controls.Add(Me.txtA105)
        Me.Panel2.Controls.Add(Me.Label81)
        Me.Panel2.Controls.Add(Me.txtA95)
        Me.Panel2.Controls.Add(Me.Label80)
        Me.Panel2.Controls.Add(Me.txtA85)
        Me.Panel2.Controls.Add(Me.Label79)
        Me.Panel2.Controls.Add(Me.txtA75)
        Me.Panel2.Controls.Add(Me.Label78)
        Me.Panel2.Controls.Add(Me.txtA65)
        Me.Panel2.Controls.Add(Me.Label77)
        Me.Panel2.Controls.Add(Me.txtA55)
        Me.Panel2.Controls.Add(Me.Label76)
        Me.Panel2.Controls.Add(Me.txtA45)
        Me.Panel2.Controls.Add(Me.Label75)
        Me.Panel2.Controls.Add(Me.txtA35)
        Me.Panel2.Controls.Add(Me.Label71)
        Me.Panel2.Controls.Add(Me.txtA25)
        Me.Panel2.Controls.Add(Me.txtKYU_KEKKA)
        Me.Panel2.Controls.Add(Me.txtNAI_KEKKA)
        Me.Panel2.Controls.Add(Me.txtNAI_YOTEI)
        Me.Panel2.Controls.Add(Me.txtK_OVE_CNT)
        Me.Panel2.Controls.Add(Me.txtLAT_CNT)
        Me.Panel2.Controls.Add(Me.txtABS_DAY)
        Me.Panel2.Controls.Add(Me.txtJ_OVE_TIME_S)
        Me.Panel2.Controls.Add(Me.txtH_OVE_TIME_S)
        Me.Panel2.Controls.Add(Me.txtSOUSAI_TIME)
        Me.Panel2.Controls.Add(Me.txtTYUKYU_DAY)
        Me.Panel2.Controls.Add(Me.txtYUKYU_DAY)
        Me.Panel2.Controls.Add(Me.Label74)
        Me.Panel2.Controls.Add(Me.txtAT)
        Me.Panel2.Controls.Add(Me.Label72)
        Me.Panel2.Controls.Add(Me.Label73)
        Me.Panel2.Controls.Add(Me.Label69)
        Me.Panel2.Controls.Add(Me.Label70)
        Me.Panel2.Controls.Add(Me.Label67)
        Me.Panel2.Controls.Add(Me.Label68)
        Me.Panel2.Controls.Add(Me.Label65)
        Me.Panel2.Controls.Add(Me.Label66)
        Me.Panel2.Controls.Add(Me.Label63)
        Me.Panel2.Controls.Add(Me.Label64)
        Me.Panel2.Controls.Add(Me.Label62)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.txtA130)
        Me.Panel2.Controls.Add(Me.txtA120)
        Me.Panel2.Controls.Add(Me.txtA110)
        Me.Panel2.Controls.Add(Me.txtA100)
        Me.Panel2.Controls.Add(Me.txtA90)
        Me.Panel2.Controls.Add(Me.txtA80)
        Me.Panel2.Controls.Add(Me.txtA70)
        Me.Panel2.Controls.Add(Me.txtA60)
        Me.Panel2.Controls.Add(Me.txtA50)
        Me.Panel2.Controls.Add(Me.txtA40)
        Me.Panel2.Controls.Add(Me.txtA30)
        Me.Panel2.Controls.Add(Me.txtA20)
        Me.Panel2.Controls.Add(Me.txtWARI_CNT)
        Me.Panel2.Controls.Add(Me.Label61)
        Me.Panel2.Controls.Add(Me.txtABS_TIME_S)
        Me.Panel2.Controls.Add(Me.txtK_OVE_TIME)
        Me.Panel2.Controls.Add(Me.txtLAT_TIME)
        Me.Panel2.Controls.Add(Me.txtABS_TIME)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.txtG2_CNT)
        Me.Panel2.Controls.Add(Me.txtG1_CNT)
        Me.Panel2.Controls.Add(Me.txtKOJYO_TIME)
        Me.Panel2.Controls.Add(Me.txtH_OVE_TIME)
        Me.Panel2.Controls.Add(Me.txtWARI_DAY)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.txtG_N_TIME)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.txtG_B_TIME)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.txtKOJYO_B_TIME)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.txtSEIKIN_CNT)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.txtNAI_HOURS_S)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.txtNAI_HOURS)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.txtKYU_YOTEI)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtGAI_KEKKA)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtGAY_YOTEI)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtNAI_DAY)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(1, 643)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1233, 201)
        Me.Panel2.TabIndex = 24
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(1115, 171)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(39, 22)
        Me.Label85.TabIndex = 163
        Me.Label85.Text = "13.5"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA135
        '
        Me.txtA135.BackColor = System.Drawing.Color.White
        Me.txtA135.Enabled = False
        Me.txtA135.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA135.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA135.Location = New System.Drawing.Point(1106, 145)
        Me.txtA135.MaxLength = 2
        Me.txtA135.Name = "txtA135"
        Me.txtA135.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA135.NnsDecimal = 0
        Me.txtA135.NnsDefault = ""
        Me.txtA135.NnsErrValue = False
        Me.txtA135.NnsExitCheck = True
        Me.txtA135.NnsFormat = "0"
        Me.txtA135.NnsMaxByte = 2
        Me.txtA135.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA135.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA135.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA135.NnsMsg = "入力は 0-99 です。"
        Me.txtA135.NnsNextFocus = True
        Me.txtA135.NnsOnlyChar = ""
        Me.txtA135.NnsSelAll = True
        Me.txtA135.Nnsﾏｲﾅｽ = False
        Me.txtA135.ReadOnly = True
        Me.txtA135.Size = New System.Drawing.Size(48, 26)
        Me.txtA135.TabIndex = 162
        Me.txtA135.TabStop = False
        Me.txtA135.Tag = "21"
        Me.txtA135.Text = " "
        Me.txtA135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(1019, 171)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(39, 22)
        Me.Label84.TabIndex = 161
        Me.Label84.Text = "12.5"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA125
        '
        Me.txtA125.BackColor = System.Drawing.Color.White
        Me.txtA125.Enabled = False
        Me.txtA125.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA125.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA125.Location = New System.Drawing.Point(1010, 145)
        Me.txtA125.MaxLength = 2
        Me.txtA125.Name = "txtA125"
        Me.txtA125.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA125.NnsDecimal = 0
        Me.txtA125.NnsDefault = ""
        Me.txtA125.NnsErrValue = False
        Me.txtA125.NnsExitCheck = True
        Me.txtA125.NnsFormat = "0"
        Me.txtA125.NnsMaxByte = 2
        Me.txtA125.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA125.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA125.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA125.NnsMsg = "入力は 0-99 です。"
        Me.txtA125.NnsNextFocus = True
        Me.txtA125.NnsOnlyChar = ""
        Me.txtA125.NnsSelAll = True
        Me.txtA125.Nnsﾏｲﾅｽ = False
        Me.txtA125.ReadOnly = True
        Me.txtA125.Size = New System.Drawing.Size(48, 26)
        Me.txtA125.TabIndex = 160
        Me.txtA125.TabStop = False
        Me.txtA125.Tag = "21"
        Me.txtA125.Text = " "
        Me.txtA125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(923, 171)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(39, 22)
        Me.Label83.TabIndex = 159
        Me.Label83.Text = "11.5"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA115
        '
        Me.txtA115.BackColor = System.Drawing.Color.White
        Me.txtA115.Enabled = False
        Me.txtA115.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA115.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA115.Location = New System.Drawing.Point(914, 145)
        Me.txtA115.MaxLength = 2
        Me.txtA115.Name = "txtA115"
        Me.txtA115.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA115.NnsDecimal = 0
        Me.txtA115.NnsDefault = ""
        Me.txtA115.NnsErrValue = False
        Me.txtA115.NnsExitCheck = True
        Me.txtA115.NnsFormat = "0"
        Me.txtA115.NnsMaxByte = 2
        Me.txtA115.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA115.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA115.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA115.NnsMsg = "入力は 0-99 です。"
        Me.txtA115.NnsNextFocus = True
        Me.txtA115.NnsOnlyChar = ""
        Me.txtA115.NnsSelAll = True
        Me.txtA115.Nnsﾏｲﾅｽ = False
        Me.txtA115.ReadOnly = True
        Me.txtA115.Size = New System.Drawing.Size(48, 26)
        Me.txtA115.TabIndex = 158
        Me.txtA115.TabStop = False
        Me.txtA115.Tag = "21"
        Me.txtA115.Text = " "
        Me.txtA115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(827, 171)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(39, 22)
        Me.Label82.TabIndex = 157
        Me.Label82.Text = "10.5"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA105
        '
        Me.txtA105.BackColor = System.Drawing.Color.White
        Me.txtA105.Enabled = False
        Me.txtA105.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA105.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA105.Location = New System.Drawing.Point(818, 145)
        Me.txtA105.MaxLength = 2
        Me.txtA105.Name = "txtA105"
        Me.txtA105.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA105.NnsDecimal = 0
        Me.txtA105.NnsDefault = ""
        Me.txtA105.NnsErrValue = False
        Me.txtA105.NnsExitCheck = True
        Me.txtA105.NnsFormat = "0"
        Me.txtA105.NnsMaxByte = 2
        Me.txtA105.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA105.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA105.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA105.NnsMsg = "入力は 0-99 です。"
        Me.txtA105.NnsNextFocus = True
        Me.txtA105.NnsOnlyChar = ""
        Me.txtA105.NnsSelAll = True
        Me.txtA105.Nnsﾏｲﾅｽ = False
        Me.txtA105.ReadOnly = True
        Me.txtA105.Size = New System.Drawing.Size(48, 26)
        Me.txtA105.TabIndex = 156
        Me.txtA105.TabStop = False
        Me.txtA105.Tag = "21"
        Me.txtA105.Text = " "
        Me.txtA105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(731, 171)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(39, 22)
        Me.Label81.TabIndex = 155
        Me.Label81.Text = "9.5"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA95
        '
        Me.txtA95.BackColor = System.Drawing.Color.White
        Me.txtA95.Enabled = False
        Me.txtA95.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA95.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA95.Location = New System.Drawing.Point(722, 145)
        Me.txtA95.MaxLength = 2
        Me.txtA95.Name = "txtA95"
        Me.txtA95.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA95.NnsDecimal = 0
        Me.txtA95.NnsDefault = ""
        Me.txtA95.NnsErrValue = False
        Me.txtA95.NnsExitCheck = True
        Me.txtA95.NnsFormat = "0"
        Me.txtA95.NnsMaxByte = 2
        Me.txtA95.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA95.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA95.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA95.NnsMsg = "入力は 0-99 です。"
        Me.txtA95.NnsNextFocus = True
        Me.txtA95.NnsOnlyChar = ""
        Me.txtA95.NnsSelAll = True
        Me.txtA95.Nnsﾏｲﾅｽ = False
        Me.txtA95.ReadOnly = True
        Me.txtA95.Size = New System.Drawing.Size(48, 26)
        Me.txtA95.TabIndex = 154
        Me.txtA95.TabStop = False
        Me.txtA95.Tag = "21"
        Me.txtA95.Text = " "
        Me.txtA95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(635, 171)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(39, 22)
        Me.Label80.TabIndex = 153
        Me.Label80.Text = "8.5"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA85
        '
        Me.txtA85.BackColor = System.Drawing.Color.White
        Me.txtA85.Enabled = False
        Me.txtA85.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA85.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA85.Location = New System.Drawing.Point(626, 145)
        Me.txtA85.MaxLength = 2
        Me.txtA85.Name = "txtA85"
        Me.txtA85.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA85.NnsDecimal = 0
        Me.txtA85.NnsDefault = ""
        Me.txtA85.NnsErrValue = False
        Me.txtA85.NnsExitCheck = True
        Me.txtA85.NnsFormat = "0"
        Me.txtA85.NnsMaxByte = 2
        Me.txtA85.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA85.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA85.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA85.NnsMsg = "入力は 0-99 です。"
        Me.txtA85.NnsNextFocus = True
        Me.txtA85.NnsOnlyChar = ""
        Me.txtA85.NnsSelAll = True
        Me.txtA85.Nnsﾏｲﾅｽ = False
        Me.txtA85.ReadOnly = True
        Me.txtA85.Size = New System.Drawing.Size(48, 26)
        Me.txtA85.TabIndex = 152
        Me.txtA85.TabStop = False
        Me.txtA85.Tag = "21"
        Me.txtA85.Text = " "
        Me.txtA85.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(540, 171)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(39, 22)
        Me.Label79.TabIndex = 151
        Me.Label79.Text = "7.5"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA75
        '
        Me.txtA75.BackColor = System.Drawing.Color.White
        Me.txtA75.Enabled = False
        Me.txtA75.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA75.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA75.Location = New System.Drawing.Point(530, 145)
        Me.txtA75.MaxLength = 2
        Me.txtA75.Name = "txtA75"
        Me.txtA75.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA75.NnsDecimal = 0
        Me.txtA75.NnsDefault = ""
        Me.txtA75.NnsErrValue = False
        Me.txtA75.NnsExitCheck = True
        Me.txtA75.NnsFormat = "0"
        Me.txtA75.NnsMaxByte = 2
        Me.txtA75.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA75.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA75.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA75.NnsMsg = "入力は 0-99 です。"
        Me.txtA75.NnsNextFocus = True
        Me.txtA75.NnsOnlyChar = ""
        Me.txtA75.NnsSelAll = True
        Me.txtA75.Nnsﾏｲﾅｽ = False
        Me.txtA75.ReadOnly = True
        Me.txtA75.Size = New System.Drawing.Size(48, 26)
        Me.txtA75.TabIndex = 150
        Me.txtA75.TabStop = False
        Me.txtA75.Tag = "21"
        Me.txtA75.Text = " "
        Me.txtA75.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(443, 171)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(39, 22)
        Me.Label78.TabIndex = 149
        Me.Label78.Text = "6.5"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA65
        '
        Me.txtA65.BackColor = System.Drawing.Color.White
        Me.txtA65.Enabled = False
        Me.txtA65.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtA65.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtA65.Location = New System.Drawing.Point(434, 145)
        Me.txtA65.MaxLength = 2
        Me.txtA65.Name = "txtA65"
        Me.txtA65.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Num
        Me.txtA65.NnsDecimal = 0
        Me.txtA65.NnsDefault = ""
        Me.txtA65.NnsErrValue = False
        Me.txtA65.NnsExitCheck = True
        Me.txtA65.NnsFormat = "0"
        Me.txtA65.NnsMaxByte = 2
        Me.txtA65.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtA65.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtA65.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtA65.NnsMsg = "入力は 0-99 です。"
        Me.txtA65.NnsNextFocus = True
        Me.txtA65.NnsOnlyChar = ""
        Me.txtA65.NnsSelAll = True
        Me.txtA65.Nnsﾏｲﾅｽ = False
        Me.txtA65.ReadOnly = True
        Me.txtA65.Size = New System.Drawing.Size(48, 26)
        Me.txtA65.TabIndex = 148
        Me.txtA65.TabStop = False
        Me.txtA65.Tag = "21"
        Me.txtA65.Text = " "
        Me.txtA65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(347, 171)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(39, 22)
        Me.Label77.TabIndex = 147
        Me.Label77.Text = "5.5"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA55
        '
        Me.txtA55.BackColor = System.Drawing.Color.White
        Me.txtA55.Enabled = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub


End Class
