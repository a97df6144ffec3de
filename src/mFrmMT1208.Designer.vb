Partial Class mFrmMT1208
    Inherits System.Windows.Forms.Form

    '重要: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCD = New System.Windows.Forms.Label
        Me.lblNM = New System.Windows.Forms.Label
        Me.lblSI5 = New System.Windows.Forms.Label
        Me.lblSI6 = New System.Windows.Forms.Label
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel
        Me.lblMemo1 = New System.Windows.Forms.Label
        Me.CntHP = New cntHaedPanel.cntHeadPanel
        Me.lbl処理区分 = New System.Windows.Forms.Label
        Me.txtSI6 = New NnsTextBox.NnsTextBox
        Me.txtNM = New NnsTextBox.NnsTextBox
        Me.txtCD = New NnsTextBox.NnsTextBox
        Me.lbl2CD = New System.Windows.Forms.Label
        Me.lblKANA = New System.Windows.Forms.Label
        Me.txtSI5 = New NnsTextBox.NnsTextBox
        Me.lbl2LEVELNO = New System.Windows.Forms.Label
        Me.txtSI7 = New NnsTextBox.NnsTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblSI7 = New System.Windows.Forms.Label
        Me.txtSI8 = New NnsTextBox.NnsTextBox
        Me.lblSI8 = New System.Windows.Forms.Label
        Me.txtSI9 = New NnsTextBox.NnsTextBox
        Me.lblSI9 = New System.Windows.Forms.Label
        Me.txtSI10 = New NnsTextBox.NnsTextBox
        Me.lblSI10 = New System.Windows.Forms.Label
        Me.txtSI11 = New NnsTextBox.NnsTextBox
        Me.lblSI11 = New System.Windows.Forms.Label
        Me.txtSI12 = New NnsTextBox.NnsTextBox
        Me.lblSI33 = New System.Windows.Forms.Label
        Me.lblPRMFLG = New System.Windows.Forms.Label
        Me.lblSI32 = New System.Windows.Forms.Label
        Me.lbl2SI15 = New System.Windows.Forms.Label
        Me.lblSI31 = New System.Windows.Forms.Label
        Me.lblSI30 = New System.Windows.Forms.Label
        Me.txtSI15 = New NnsTextBox.NnsTextBox
        Me.lblSI29 = New System.Windows.Forms.Label
        Me.txtSI14 = New NnsTextBox.NnsTextBox
        Me.lblSI26 = New System.Windows.Forms.Label
        Me.txtSI13 = New NnsTextBox.NnsTextBox
        Me.lblSI34 = New System.Windows.Forms.Label
        Me.lblSI14 = New System.Windows.Forms.Label
        Me.txtSI21 = New NnsTextBox.NnsTextBox
        Me.txtSI22 = New NnsTextBox.NnsTextBox
        Me.txtSI23 = New NnsTextBox.NnsTextBox
        Me.txtSI24 = New NnsTextBox.NnsTextBox
        Me.txtSI25 = New NnsTextBox.NnsTextBox
        Me.txtSI26 = New NnsTextBox.NnsTextBox
        Me.txtSI27 = New NnsTextBox.NnsTextBox
        Me.txtSI28 = New NnsTextBox.NnsTextBox
        Me.txtSI29 = New NnsTextBox.NnsTextBox
        Me.txtSI30_11 = New NnsTextBox.NnsTextBox
        Me.txtSI31 = New NnsTextBox.NnsTextBox
        Me.txtSI32 = New NnsTextBox.NnsTextBox
        Me.txtSI33 = New NnsTextBox.NnsTextBox
        Me.txtSI34 = New NnsTextBox.NnsTextBox
        Me.txtSI35 = New NnsTextBox.NnsTextBox
        Me.txtSI36 = New NnsTextBox.NnsTextBox
        Me.txtSI41 = New NnsTextBox.NnsTextBox
        Me.txtSI37 = New NnsTextBox.NnsTextBox
        Me.txtSI42 = New NnsTextBox.NnsTextBox
        Me.txtSI38 = New NnsTextBox.NnsTextBox
        Me.txtSI43 = New NnsTextBox.NnsTextBox
        Me.txtSI39 = New NnsTextBox.NnsTextBox
        Me.txtSI40 = New NnsTextBox.NnsTextBox
        Me.txtSI44 = New NnsTextBox.NnsTextBox
        Me.txtSI45 = New NnsTextBox.NnsTextBox
        Me.txtSI46 = New NnsTextBox.NnsTextBox
        Me.txtSI51 = New NnsTextBox.NnsTextBox
        Me.txtSI47 = New NnsTextBox.NnsTextBox
        Me.txtSI52 = New NnsTextBox.NnsTextBox
        Me.txtSI48 = New NnsTextBox.NnsTextBox
        Me.txtSI53 = New NnsTextBox.NnsTextBox
        Me.txtSI49 = New NnsTextBox.NnsTextBox
        Me.txtSI50 = New NnsTextBox.NnsTextBox
        Me.txtSI54 = New NnsTextBox.NnsTextBox
        Me.txtSI55 = New NnsTextBox.NnsTextBox
        Me.lblSI28 = New System.Windows.Forms.Label
        Me.txtKANA = New NnsTextBox.NnsTextBox
        Me.lblSI23 = New System.Windows.Forms.Label
        Me.lblSI24 = New System.Windows.Forms.Label
        Me.lblSI15 = New System.Windows.Forms.Label
        Me.lblSI21 = New System.Windows.Forms.Label
        Me.lblSI35 = New System.Windows.Forms.Label
        Me.lblSI39 = New System.Windows.Forms.Label
        Me.lblSI42 = New System.Windows.Forms.Label
        Me.lblSI49 = New System.Windows.Forms.Label
        Me.lblSI13 = New System.Windows.Forms.Label
        Me.lblSI12 = New System.Windows.Forms.Label
        Me.lblSI40 = New System.Windows.Forms.Label
        Me.lblSI41 = New System.Windows.Forms.Label
        Me.lblT1 = New System.Windows.Forms.Label
        Me.lblT2 = New System.Windows.Forms.Label
        Me.lblT3 = New System.Windows.Forms.Label
        Me.lblT4 = New System.Windows.Forms.Label
        Me.lblT5 = New System.Windows.Forms.Label
        Me.lblT6 = New System.Windows.Forms.Label
        Me.lblT7 = New System.Windows.Forms.Label
        Me.lblSI22 = New System.Windows.Forms.Label
        Me.lblSI36 = New System.Windows.Forms.Label
        Me.lbl2SI36 = New System.Windows.Forms.Label
        Me.lblSｻｲｸﾙ = New System.Windows.Forms.Label
        Me.lbl2SI29 = New System.Windows.Forms.Label
        Me.lblSI37 = New System.Windows.Forms.Label
        Me.lblSI38 = New System.Windows.Forms.Label
        Me.txtSI16 = New NnsTextBox.NnsTextBox
        Me.txtSI17 = New NnsTextBox.NnsTextBox
        Me.txtSI18 = New NnsTextBox.NnsTextBox
        Me.txtSI19 = New NnsTextBox.NnsTextBox
        Me.txtSI20 = New NnsTextBox.NnsTextBox
        Me.lbl2SI24 = New System.Windows.Forms.Label
        Me.lbl2SI23 = New System.Windows.Forms.Label
        Me.txtSI56 = New NnsTextBox.NnsTextBox
        Me.lblSI56 = New System.Windows.Forms.Label
        Me.lbl2SI14 = New System.Windows.Forms.Label
        Me.lbl2SI35 = New System.Windows.Forms.Label
        Me.lbl2SI40 = New System.Windows.Forms.Label
        Me.lbl2SI41 = New System.Windows.Forms.Label
        Me.lblＮｻｲｸﾙ = New System.Windows.Forms.Label
        Me.txtSI30 = New NnsTextBox.NnsTextBox
        Me.lblCYOUAINM = New System.Windows.Forms.Label
        Me.lblCYOUAI = New System.Windows.Forms.Label
        Me.txtCYOUAICD = New NnsTextBox.NnsTextBox
        Me.txtSI63 = New NnsTextBox.NnsTextBox
        Me.txtSI62 = New NnsTextBox.NnsTextBox
        Me.txtSI61 = New NnsTextBox.NnsTextBox
        Me.txtSI60 = New NnsTextBox.NnsTextBox
        Me.txtSI59 = New NnsTextBox.NnsTextBox
        Me.txtSI58 = New NnsTextBox.NnsTextBox
        Me.lbl2SI58 = New System.Windows.Forms.Label
        Me.lblSI58 = New System.Windows.Forms.Label
        Me.txtSI64 = New NnsTextBox.NnsTextBox
        Me.lblSI64 = New System.Windows.Forms.Label
        Me.txtSI65 = New NnsTextBox.NnsTextBox
        Me.lblSI65 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblCD
        '
        Me.lblCD.BackColor = System.Drawing.Color.Transparent
        Me.lblCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCD.Location = New System.Drawing.Point(0, 120)
        Me.lblCD.Name = "lblCD"
        Me.lblCD.Size = New System.Drawing.Size(152, 22)
        Me.lblCD.TabIndex = 0
        Me.lblCD.Text = "仕入先*:"
        Me.lblCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNM
        '
        Me.lblNM.BackColor = System.Drawing.Color.Transparent
        Me.lblNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNM.Location = New System.Drawing.Point(-3, 143)
        Me.lblNM.Name = "lblNM"
        Me.lblNM.Size = New System.Drawing.Size(152, 22)
        Me.lblNM.TabIndex = 0
        Me.lblNM.Text = "仕入先名（漢字）:"
        Me.lblNM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNM.Visible = False
        '
        'lblSI5
        '
        Me.lblSI5.BackColor = System.Drawing.Color.Transparent
        Me.lblSI5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI5.Location = New System.Drawing.Point(-3, 190)
        Me.lblSI5.Name = "lblSI5"
        Me.lblSI5.Size = New System.Drawing.Size(152, 22)
        Me.lblSI5.TabIndex = 0
        Me.lblSI5.Text = "代表者名:"
        Me.lblSI5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI5.Visible = False
        '
        'lblSI6
        '
        Me.lblSI6.BackColor = System.Drawing.Color.Transparent
        Me.lblSI6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI6.Location = New System.Drawing.Point(8, 209)
        Me.lblSI6.Name = "lblSI6"
        Me.lblSI6.Size = New System.Drawing.Size(152, 22)
        Me.lblSI6.TabIndex = 0
        Me.lblSI6.Text = "郵便番号："
        Me.lblSI6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI6.Visible = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(7, 583)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(996, 24)
        Me.lblMemo1.TabIndex = 0
        Me.lblMemo1.Text = "コードを入力してください　１－999999"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CntHP
        '
        Me.CntHP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(4, 60)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(256, 32)
        Me.lbl処理区分.TabIndex = 0
        '
        'txtSI6
        '
        Me.txtSI6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI6.Location = New System.Drawing.Point(161, 209)
        Me.txtSI6.MaxLength = 7
        Me.txtSI6.Name = "txtSI6"
        Me.txtSI6.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI6.NnsDecimal = 0
        Me.txtSI6.NnsDefault = ""
        Me.txtSI6.NnsErrValue = False
        Me.txtSI6.NnsExitCheck = True
        Me.txtSI6.NnsFormat = ""
        Me.txtSI6.NnsMaxByte = 8
        Me.txtSI6.NnsMaxValue = CType(9999999, Decimal)
        Me.txtSI6.NnsMinValue = CType(0, Decimal)
        Me.txtSI6.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FLOAT
        Me.txtSI6.NnsMsg = ""
        Me.txtSI6.NnsNextFocus = True
        Me.txtSI6.NnsOnlyChar = "0123456789"
        Me.txtSI6.NnsSelAll = True
        Me.txtSI6.Nnsﾏｲﾅｽ = False
        Me.txtSI6.Size = New System.Drawing.Size(78, 22)
        Me.txtSI6.TabIndex = 6
        Me.txtSI6.Tag = "6"
        Me.txtSI6.Text = "999-1234"
        Me.txtSI6.Visible = False
        '
        'txtNM
        '
        Me.txtNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNM.Location = New System.Drawing.Point(161, 143)
        Me.txtNM.MaxLength = 20
        Me.txtNM.Name = "txtNM"
        Me.txtNM.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtNM.NnsDecimal = 0
        Me.txtNM.NnsDefault = ""
        Me.txtNM.NnsErrValue = False
        Me.txtNM.NnsExitCheck = True
        Me.txtNM.NnsFormat = ""
        Me.txtNM.NnsMaxByte = 20
        Me.txtNM.NnsMaxValue = CType(9999, Decimal)
        Me.txtNM.NnsMinValue = CType(0, Decimal)
        Me.txtNM.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtNM.NnsMsg = ""
        Me.txtNM.NnsNextFocus = True
        Me.txtNM.NnsOnlyChar = ""
        Me.txtNM.NnsSelAll = True
        Me.txtNM.Nnsﾏｲﾅｽ = False
        Me.txtNM.Size = New System.Drawing.Size(324, 22)
        Me.txtNM.TabIndex = 3
        Me.txtNM.Tag = "3"
        Me.txtNM.Text = "ＡＢＣＤＥ１２３４５ＡＢＣＤＥ１２３４５"
        Me.txtNM.Visible = False
        '
        'txtCD
        '
        Me.txtCD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD.HideSelection = False
        Me.txtCD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCD.Location = New System.Drawing.Point(160, 120)
        Me.txtCD.MaxLength = 6
        Me.txtCD.Name = "txtCD"
        Me.txtCD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtCD.NnsDecimal = 0
        Me.txtCD.NnsDefault = ""
        Me.txtCD.NnsErrValue = False
        Me.txtCD.NnsExitCheck = True
        Me.txtCD.NnsFormat = ""
        Me.txtCD.NnsMaxByte = 6
        Me.txtCD.NnsMaxValue = CType(999999, Decimal)
        Me.txtCD.NnsMinValue = CType(1, Decimal)
        Me.txtCD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtCD.NnsMsg = "入力は 1-999999 です。"
        Me.txtCD.NnsNextFocus = True
        Me.txtCD.NnsOnlyChar = ""
        Me.txtCD.NnsSelAll = True
        Me.txtCD.Nnsﾏｲﾅｽ = False
        Me.txtCD.Size = New System.Drawing.Size(60, 22)
        Me.txtCD.TabIndex = 2
        Me.txtCD.Tag = "2"
        Me.txtCD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl2CD
        '
        Me.lbl2CD.BackColor = System.Drawing.Color.Transparent
        Me.lbl2CD.ForeColor = System.Drawing.Color.Gray
        Me.lbl2CD.Location = New System.Drawing.Point(259, 121)
        Me.lbl2CD.Name = "lbl2CD"
        Me.lbl2CD.Size = New System.Drawing.Size(220, 22)
        Me.lbl2CD.TabIndex = 0
        Me.lbl2CD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKANA
        '
        Me.lblKANA.BackColor = System.Drawing.Color.Transparent
        Me.lblKANA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKANA.Location = New System.Drawing.Point(-3, 164)
        Me.lblKANA.Name = "lblKANA"
        Me.lblKANA.Size = New System.Drawing.Size(152, 22)
        Me.lblKANA.TabIndex = 6
        Me.lblKANA.Text = "　　　　（仮名）:"
        Me.lblKANA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKANA.Visible = False
        '
        'txtSI5
        '
        Me.txtSI5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSI5.Location = New System.Drawing.Point(161, 187)
        Me.txtSI5.MaxLength = 20
        Me.txtSI5.Name = "txtSI5"
        Me.txtSI5.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI5.NnsDecimal = 0
        Me.txtSI5.NnsDefault = ""
        Me.txtSI5.NnsErrValue = False
        Me.txtSI5.NnsExitCheck = True
        Me.txtSI5.NnsFormat = ""
        Me.txtSI5.NnsMaxByte = 20
        Me.txtSI5.NnsMaxValue = CType(9999, Decimal)
        Me.txtSI5.NnsMinValue = CType(0, Decimal)
        Me.txtSI5.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI5.NnsMsg = ""
        Me.txtSI5.NnsNextFocus = True
        Me.txtSI5.NnsOnlyChar = ""
        Me.txtSI5.NnsSelAll = True
        Me.txtSI5.Nnsﾏｲﾅｽ = False
        Me.txtSI5.Size = New System.Drawing.Size(256, 22)
        Me.txtSI5.TabIndex = 5
        Me.txtSI5.Tag = "5"
        Me.txtSI5.Text = "代表者"
        Me.txtSI5.Visible = False
        '
        'lbl2LEVELNO
        '
        Me.lbl2LEVELNO.BackColor = System.Drawing.Color.Transparent
        Me.lbl2LEVELNO.ForeColor = System.Drawing.Color.Gray
        Me.lbl2LEVELNO.Location = New System.Drawing.Point(211, 248)
        Me.lbl2LEVELNO.Name = "lbl2LEVELNO"
        Me.lbl2LEVELNO.Size = New System.Drawing.Size(272, 22)
        Me.lbl2LEVELNO.TabIndex = 0
        Me.lbl2LEVELNO.Text = " "
        Me.lbl2LEVELNO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2LEVELNO.Visible = False
        '
        'txtSI7
        '
        Me.txtSI7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI7.Location = New System.Drawing.Point(161, 231)
        Me.txtSI7.Name = "txtSI7"
        Me.txtSI7.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI7.NnsDecimal = 0
        Me.txtSI7.NnsDefault = ""
        Me.txtSI7.NnsErrValue = False
        Me.txtSI7.NnsExitCheck = True
        Me.txtSI7.NnsFormat = ""
        Me.txtSI7.NnsMaxByte = 50
        Me.txtSI7.NnsMaxValue = CType(99999, Decimal)
        Me.txtSI7.NnsMinValue = CType(0, Decimal)
        Me.txtSI7.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI7.NnsMsg = ""
        Me.txtSI7.NnsNextFocus = True
        Me.txtSI7.NnsOnlyChar = ""
        Me.txtSI7.NnsSelAll = True
        Me.txtSI7.Nnsﾏｲﾅｽ = False
        Me.txtSI7.Size = New System.Drawing.Size(283, 22)
        Me.txtSI7.TabIndex = 8
        Me.txtSI7.Tag = "7"
        Me.txtSI7.Text = "住所1"
        Me.txtSI7.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 268)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(152, 22)
        Me.Label3.TabIndex = 11
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'lblSI7
        '
        Me.lblSI7.BackColor = System.Drawing.Color.Transparent
        Me.lblSI7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI7.Location = New System.Drawing.Point(-3, 231)
        Me.lblSI7.Name = "lblSI7"
        Me.lblSI7.Size = New System.Drawing.Size(152, 22)
        Me.lblSI7.TabIndex = 12
        Me.lblSI7.Text = "住所1："
        Me.lblSI7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI7.Visible = False
        '
        'txtSI8
        '
        Me.txtSI8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI8.Location = New System.Drawing.Point(161, 253)
        Me.txtSI8.Name = "txtSI8"
        Me.txtSI8.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI8.NnsDecimal = 0
        Me.txtSI8.NnsDefault = ""
        Me.txtSI8.NnsErrValue = False
        Me.txtSI8.NnsExitCheck = True
        Me.txtSI8.NnsFormat = ""
        Me.txtSI8.NnsMaxByte = 50
        Me.txtSI8.NnsMaxValue = CType(99999, Decimal)
        Me.txtSI8.NnsMinValue = CType(0, Decimal)
        Me.txtSI8.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI8.NnsMsg = ""
        Me.txtSI8.NnsNextFocus = True
        Me.txtSI8.NnsOnlyChar = ""
        Me.txtSI8.NnsSelAll = True
        Me.txtSI8.Nnsﾏｲﾅｽ = False
        Me.txtSI8.Size = New System.Drawing.Size(283, 22)
        Me.txtSI8.TabIndex = 9
        Me.txtSI8.Tag = "8"
        Me.txtSI8.Text = "住所2"
        Me.txtSI8.Visible = False
        '
        'lblSI8
        '
        Me.lblSI8.BackColor = System.Drawing.Color.Transparent
        Me.lblSI8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI8.Location = New System.Drawing.Point(-3, 253)
        Me.lblSI8.Name = "lblSI8"
        Me.lblSI8.Size = New System.Drawing.Size(152, 22)
        Me.lblSI8.TabIndex = 15
        Me.lblSI8.Text = "住所2："
        Me.lblSI8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI8.Visible = False
        '
        'txtSI9
        '
        Me.txtSI9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI9.Location = New System.Drawing.Point(161, 283)
        Me.txtSI9.Name = "txtSI9"
        Me.txtSI9.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI9.NnsDecimal = 0
        Me.txtSI9.NnsDefault = ""
        Me.txtSI9.NnsErrValue = False
        Me.txtSI9.NnsExitCheck = True
        Me.txtSI9.NnsFormat = ""
        Me.txtSI9.NnsMaxByte = 15
        Me.txtSI9.NnsMaxValue = CType(9999, Decimal)
        Me.txtSI9.NnsMinValue = CType(0, Decimal)
        Me.txtSI9.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI9.NnsMsg = ""
        Me.txtSI9.NnsNextFocus = True
        Me.txtSI9.NnsOnlyChar = ""
        Me.txtSI9.NnsSelAll = True
        Me.txtSI9.Nnsﾏｲﾅｽ = False
        Me.txtSI9.Size = New System.Drawing.Size(163, 22)
        Me.txtSI9.TabIndex = 10
        Me.txtSI9.Tag = "9"
        Me.txtSI9.Text = "03-1254-1234"
        Me.txtSI9.Visible = False
        '
        'lblSI9
        '
        Me.lblSI9.BackColor = System.Drawing.Color.Transparent
        Me.lblSI9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI9.Location = New System.Drawing.Point(-3, 283)
        Me.lblSI9.Name = "lblSI9"
        Me.lblSI9.Size = New System.Drawing.Size(152, 22)
        Me.lblSI9.TabIndex = 18
        Me.lblSI9.Text = "電話番号："
        Me.lblSI9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI9.Visible = False
        '
        'txtSI10
        '
        Me.txtSI10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI10.Location = New System.Drawing.Point(161, 305)
        Me.txtSI10.MaxLength = 15
        Me.txtSI10.Name = "txtSI10"
        Me.txtSI10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI10.NnsDecimal = 0
        Me.txtSI10.NnsDefault = ""
        Me.txtSI10.NnsErrValue = False
        Me.txtSI10.NnsExitCheck = True
        Me.txtSI10.NnsFormat = ""
        Me.txtSI10.NnsMaxByte = 15
        Me.txtSI10.NnsMaxValue = CType(9999, Decimal)
        Me.txtSI10.NnsMinValue = CType(0, Decimal)
        Me.txtSI10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.STRING_ONLY
        Me.txtSI10.NnsMsg = ""
        Me.txtSI10.NnsNextFocus = True
        Me.txtSI10.NnsOnlyChar = ""
        Me.txtSI10.NnsSelAll = True
        Me.txtSI10.Nnsﾏｲﾅｽ = False
        Me.txtSI10.Size = New System.Drawing.Size(161, 22)
        Me.txtSI10.TabIndex = 11
        Me.txtSI10.Tag = "10"
        Me.txtSI10.Text = "ファックス"
        Me.txtSI10.Visible = False
        '
        'lblSI10
        '
        Me.lblSI10.BackColor = System.Drawing.Color.Transparent
        Me.lblSI10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI10.Location = New System.Drawing.Point(-3, 305)
        Me.lblSI10.Name = "lblSI10"
        Me.lblSI10.Size = New System.Drawing.Size(152, 22)
        Me.lblSI10.TabIndex = 24
        Me.lblSI10.Text = "FAX番号："
        Me.lblSI10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI10.Visible = False
        '
        'txtSI11
        '
        Me.txtSI11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI11.Location = New System.Drawing.Point(161, 327)
        Me.txtSI11.MaxLength = 50
        Me.txtSI11.Name = "txtSI11"
        Me.txtSI11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI11.NnsDecimal = 0
        Me.txtSI11.NnsDefault = ""
        Me.txtSI11.NnsErrValue = False
        Me.txtSI11.NnsExitCheck = True
        Me.txtSI11.NnsFormat = ""
        Me.txtSI11.NnsMaxByte = 15
        Me.txtSI11.NnsMaxValue = CType(99999, Decimal)
        Me.txtSI11.NnsMinValue = CType(0, Decimal)
        Me.txtSI11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI11.NnsMsg = ""
        Me.txtSI11.NnsNextFocus = True
        Me.txtSI11.NnsOnlyChar = ""
        Me.txtSI11.NnsSelAll = True
        Me.txtSI11.Nnsﾏｲﾅｽ = False
        Me.txtSI11.Size = New System.Drawing.Size(324, 22)
        Me.txtSI11.TabIndex = 12
        Me.txtSI11.Tag = "11"
        Me.txtSI11.Text = "ﾒｰﾙ"
        Me.txtSI11.Visible = False
        '
        'lblSI11
        '
        Me.lblSI11.BackColor = System.Drawing.Color.Transparent
        Me.lblSI11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI11.Location = New System.Drawing.Point(-3, 327)
        Me.lblSI11.Name = "lblSI11"
        Me.lblSI11.Size = New System.Drawing.Size(152, 22)
        Me.lblSI11.TabIndex = 27
        Me.lblSI11.Text = "ﾒｰﾙ："
        Me.lblSI11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI11.Visible = False
        '
        'txtSI12
        '
        Me.txtSI12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI12.Location = New System.Drawing.Point(387, 210)
        Me.txtSI12.Name = "txtSI12"
        Me.txtSI12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI12.NnsDecimal = 0
        Me.txtSI12.NnsDefault = ""
        Me.txtSI12.NnsErrValue = False
        Me.txtSI12.NnsExitCheck = True
        Me.txtSI12.NnsFormat = ""
        Me.txtSI12.NnsMaxByte = 2
        Me.txtSI12.NnsMaxValue = CType(99, Decimal)
        Me.txtSI12.NnsMinValue = CType(0, Decimal)
        Me.txtSI12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI12.NnsMsg = ""
        Me.txtSI12.NnsNextFocus = True
        Me.txtSI12.NnsOnlyChar = ""
        Me.txtSI12.NnsSelAll = True
        Me.txtSI12.Nnsﾏｲﾅｽ = False
        Me.txtSI12.Size = New System.Drawing.Size(30, 22)
        Me.txtSI12.TabIndex = 7
        Me.txtSI12.Tag = "12"
        Me.txtSI12.Text = "99"
        Me.txtSI12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI12.Visible = False
        '
        'lblSI33
        '
        Me.lblSI33.BackColor = System.Drawing.Color.Transparent
        Me.lblSI33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI33.Location = New System.Drawing.Point(-3, 483)
        Me.lblSI33.Name = "lblSI33"
        Me.lblSI33.Size = New System.Drawing.Size(152, 22)
        Me.lblSI33.TabIndex = 48
        Me.lblSI33.Text = "手数料（3万以上）："
        Me.lblSI33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI33.Visible = False
        '
        'lblPRMFLG
        '
        Me.lblPRMFLG.BackColor = System.Drawing.Color.Transparent
        Me.lblPRMFLG.Enabled = False
        Me.lblPRMFLG.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPRMFLG.Location = New System.Drawing.Point(0, 572)
        Me.lblPRMFLG.Name = "lblPRMFLG"
        Me.lblPRMFLG.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPRMFLG.Size = New System.Drawing.Size(1012, 27)
        Me.lblPRMFLG.TabIndex = 45
        Me.lblPRMFLG.Text = "l----l----l----l----l----l----l----l----l----l----l----l----l----h----l----l----l----l---l----l----l----l----l----l----l----l----l----l----l----l----l"
        Me.lblPRMFLG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPRMFLG.Visible = False
        '
        'lblSI32
        '
        Me.lblSI32.BackColor = System.Drawing.Color.Transparent
        Me.lblSI32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI32.Location = New System.Drawing.Point(-3, 461)
        Me.lblSI32.Name = "lblSI32"
        Me.lblSI32.Size = New System.Drawing.Size(152, 22)
        Me.lblSI32.TabIndex = 42
        Me.lblSI32.Text = "カナ："
        Me.lblSI32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI32.Visible = False
        '
        'lbl2SI15
        '
        Me.lbl2SI15.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI15.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI15.Location = New System.Drawing.Point(854, 192)
        Me.lbl2SI15.Name = "lbl2SI15"
        Me.lbl2SI15.Size = New System.Drawing.Size(76, 22)
        Me.lbl2SI15.TabIndex = 40
        Me.lbl2SI15.Text = " 99：月末　"
        Me.lbl2SI15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI15.Visible = False
        '
        'lblSI31
        '
        Me.lblSI31.BackColor = System.Drawing.Color.Transparent
        Me.lblSI31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI31.Location = New System.Drawing.Point(-3, 441)
        Me.lblSI31.Name = "lblSI31"
        Me.lblSI31.Size = New System.Drawing.Size(152, 22)
        Me.lblSI31.TabIndex = 39
        Me.lblSI31.Text = "名義人　氏名："
        Me.lblSI31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI31.Visible = False
        '
        'lblSI30
        '
        Me.lblSI30.BackColor = System.Drawing.Color.Transparent
        Me.lblSI30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI30.Location = New System.Drawing.Point(235, 410)
        Me.lblSI30.Name = "lblSI30"
        Me.lblSI30.Size = New System.Drawing.Size(160, 22)
        Me.lblSI30.TabIndex = 36
        Me.lblSI30.Text = "口座番号："
        Me.lblSI30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI30.Visible = False
        '
        'txtSI15
        '
        Me.txtSI15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI15.Location = New System.Drawing.Point(606, 193)
        Me.txtSI15.Name = "txtSI15"
        Me.txtSI15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI15.NnsDecimal = 0
        Me.txtSI15.NnsDefault = "0"
        Me.txtSI15.NnsErrValue = False
        Me.txtSI15.NnsExitCheck = True
        Me.txtSI15.NnsFormat = ""
        Me.txtSI15.NnsMaxByte = 2
        Me.txtSI15.NnsMaxValue = CType(99, Decimal)
        Me.txtSI15.NnsMinValue = CType(0, Decimal)
        Me.txtSI15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI15.NnsMsg = ""
        Me.txtSI15.NnsNextFocus = True
        Me.txtSI15.NnsOnlyChar = ""
        Me.txtSI15.NnsSelAll = True
        Me.txtSI15.Nnsﾏｲﾅｽ = False
        Me.txtSI15.Size = New System.Drawing.Size(30, 22)
        Me.txtSI15.TabIndex = 26
        Me.txtSI15.Tag = "15"
        Me.txtSI15.Text = "99"
        Me.txtSI15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI15.Visible = False
        '
        'lblSI29
        '
        Me.lblSI29.BackColor = System.Drawing.Color.Transparent
        Me.lblSI29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI29.Location = New System.Drawing.Point(-3, 411)
        Me.lblSI29.Name = "lblSI29"
        Me.lblSI29.Size = New System.Drawing.Size(152, 22)
        Me.lblSI29.TabIndex = 33
        Me.lblSI29.Text = "口座区分："
        Me.lblSI29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI29.Visible = False
        '
        'txtSI14
        '
        Me.txtSI14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI14.Location = New System.Drawing.Point(606, 113)
        Me.txtSI14.Name = "txtSI14"
        Me.txtSI14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI14.NnsDecimal = 0
        Me.txtSI14.NnsDefault = ""
        Me.txtSI14.NnsErrValue = False
        Me.txtSI14.NnsExitCheck = True
        Me.txtSI14.NnsFormat = ""
        Me.txtSI14.NnsMaxByte = 1
        Me.txtSI14.NnsMaxValue = CType(2, Decimal)
        Me.txtSI14.NnsMinValue = CType(0, Decimal)
        Me.txtSI14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI14.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI14.NnsNextFocus = True
        Me.txtSI14.NnsOnlyChar = ""
        Me.txtSI14.NnsSelAll = True
        Me.txtSI14.Nnsﾏｲﾅｽ = False
        Me.txtSI14.Size = New System.Drawing.Size(22, 22)
        Me.txtSI14.TabIndex = 23
        Me.txtSI14.Tag = "14"
        Me.txtSI14.Text = "9"
        Me.txtSI14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI14.Visible = False
        '
        'lblSI26
        '
        Me.lblSI26.BackColor = System.Drawing.Color.Transparent
        Me.lblSI26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI26.Location = New System.Drawing.Point(-3, 363)
        Me.lblSI26.Name = "lblSI26"
        Me.lblSI26.Size = New System.Drawing.Size(152, 22)
        Me.lblSI26.TabIndex = 30
        Me.lblSI26.Text = "振込先　銀行："
        Me.lblSI26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI26.Visible = False
        '
        'txtSI13
        '
        Me.txtSI13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI13.Location = New System.Drawing.Point(668, 424)
        Me.txtSI13.MaxLength = 5
        Me.txtSI13.Name = "txtSI13"
        Me.txtSI13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI13.NnsDecimal = 0
        Me.txtSI13.NnsDefault = ""
        Me.txtSI13.NnsErrValue = False
        Me.txtSI13.NnsExitCheck = True
        Me.txtSI13.NnsFormat = "#,##0.#0 %"
        Me.txtSI13.NnsMaxByte = 5
        Me.txtSI13.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtSI13.NnsMinValue = CType(0, Decimal)
        Me.txtSI13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FLOAT
        Me.txtSI13.NnsMsg = ""
        Me.txtSI13.NnsNextFocus = True
        Me.txtSI13.NnsOnlyChar = ""
        Me.txtSI13.NnsSelAll = True
        Me.txtSI13.Nnsﾏｲﾅｽ = False
        Me.txtSI13.Size = New System.Drawing.Size(91, 22)
        Me.txtSI13.TabIndex = 53
        Me.txtSI13.Tag = "13"
        Me.txtSI13.Text = "99.99"
        Me.txtSI13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI13.Visible = False
        '
        'lblSI34
        '
        Me.lblSI34.BackColor = System.Drawing.Color.Transparent
        Me.lblSI34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI34.Location = New System.Drawing.Point(-3, 509)
        Me.lblSI34.Name = "lblSI34"
        Me.lblSI34.Size = New System.Drawing.Size(152, 22)
        Me.lblSI34.TabIndex = 51
        Me.lblSI34.Text = "（3万未満）："
        Me.lblSI34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI34.Visible = False
        '
        'lblSI14
        '
        Me.lblSI14.BackColor = System.Drawing.Color.Transparent
        Me.lblSI14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI14.Location = New System.Drawing.Point(446, 112)
        Me.lblSI14.Name = "lblSI14"
        Me.lblSI14.Size = New System.Drawing.Size(152, 22)
        Me.lblSI14.TabIndex = 54
        Me.lblSI14.Text = "総額仕入先："
        Me.lblSI14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI14.Visible = False
        '
        'txtSI21
        '
        Me.txtSI21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI21.Location = New System.Drawing.Point(606, 221)
        Me.txtSI21.Name = "txtSI21"
        Me.txtSI21.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI21.NnsDecimal = 0
        Me.txtSI21.NnsDefault = ""
        Me.txtSI21.NnsErrValue = False
        Me.txtSI21.NnsExitCheck = True
        Me.txtSI21.NnsFormat = ""
        Me.txtSI21.NnsMaxByte = 2
        Me.txtSI21.NnsMaxValue = CType(12, Decimal)
        Me.txtSI21.NnsMinValue = CType(-1, Decimal)
        Me.txtSI21.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI21.NnsMsg = "入力は 1-12"
        Me.txtSI21.NnsNextFocus = True
        Me.txtSI21.NnsOnlyChar = ""
        Me.txtSI21.NnsSelAll = True
        Me.txtSI21.Nnsﾏｲﾅｽ = False
        Me.txtSI21.Size = New System.Drawing.Size(30, 22)
        Me.txtSI21.TabIndex = 32
        Me.txtSI21.Tag = "21"
        Me.txtSI21.Text = "遅れ月"
        Me.txtSI21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI21.Visible = False
        '
        'txtSI22
        '
        Me.txtSI22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI22.Location = New System.Drawing.Point(689, 220)
        Me.txtSI22.Name = "txtSI22"
        Me.txtSI22.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI22.NnsDecimal = 0
        Me.txtSI22.NnsDefault = "1"
        Me.txtSI22.NnsErrValue = False
        Me.txtSI22.NnsExitCheck = True
        Me.txtSI22.NnsFormat = ""
        Me.txtSI22.NnsMaxByte = 2
        Me.txtSI22.NnsMaxValue = CType(31, Decimal)
        Me.txtSI22.NnsMinValue = CType(1, Decimal)
        Me.txtSI22.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI22.NnsMsg = "入力は 1-31　です。"
        Me.txtSI22.NnsNextFocus = True
        Me.txtSI22.NnsOnlyChar = ""
        Me.txtSI22.NnsSelAll = True
        Me.txtSI22.Nnsﾏｲﾅｽ = False
        Me.txtSI22.Size = New System.Drawing.Size(30, 22)
        Me.txtSI22.TabIndex = 33
        Me.txtSI22.Tag = "22"
        Me.txtSI22.Text = "遅れ日"
        Me.txtSI22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI22.Visible = False
        '
        'txtSI23
        '
        Me.txtSI23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI23.Location = New System.Drawing.Point(606, 141)
        Me.txtSI23.Name = "txtSI23"
        Me.txtSI23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI23.NnsDecimal = 0
        Me.txtSI23.NnsDefault = ""
        Me.txtSI23.NnsErrValue = False
        Me.txtSI23.NnsExitCheck = True
        Me.txtSI23.NnsFormat = ""
        Me.txtSI23.NnsMaxByte = 1
        Me.txtSI23.NnsMaxValue = CType(2, Decimal)
        Me.txtSI23.NnsMinValue = CType(0, Decimal)
        Me.txtSI23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI23.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI23.NnsNextFocus = True
        Me.txtSI23.NnsOnlyChar = ""
        Me.txtSI23.NnsSelAll = True
        Me.txtSI23.Nnsﾏｲﾅｽ = False
        Me.txtSI23.Size = New System.Drawing.Size(22, 22)
        Me.txtSI23.TabIndex = 24
        Me.txtSI23.Tag = "23"
        Me.txtSI23.Text = "9"
        Me.txtSI23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI23.Visible = False
        '
        'txtSI24
        '
        Me.txtSI24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI24.Location = New System.Drawing.Point(606, 169)
        Me.txtSI24.Name = "txtSI24"
        Me.txtSI24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI24.NnsDecimal = 0
        Me.txtSI24.NnsDefault = ""
        Me.txtSI24.NnsErrValue = False
        Me.txtSI24.NnsExitCheck = True
        Me.txtSI24.NnsFormat = ""
        Me.txtSI24.NnsMaxByte = 1
        Me.txtSI24.NnsMaxValue = CType(2, Decimal)
        Me.txtSI24.NnsMinValue = CType(0, Decimal)
        Me.txtSI24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI24.NnsMsg = ""
        Me.txtSI24.NnsNextFocus = True
        Me.txtSI24.NnsOnlyChar = ""
        Me.txtSI24.NnsSelAll = True
        Me.txtSI24.Nnsﾏｲﾅｽ = False
        Me.txtSI24.Size = New System.Drawing.Size(22, 22)
        Me.txtSI24.TabIndex = 25
        Me.txtSI24.Tag = "24"
        Me.txtSI24.Text = "9"
        Me.txtSI24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI24.Visible = False
        '
        'txtSI25
        '
        Me.txtSI25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI25.Location = New System.Drawing.Point(220, 364)
        Me.txtSI25.Name = "txtSI25"
        Me.txtSI25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI25.NnsDecimal = 0
        Me.txtSI25.NnsDefault = ""
        Me.txtSI25.NnsErrValue = False
        Me.txtSI25.NnsExitCheck = True
        Me.txtSI25.NnsFormat = ""
        Me.txtSI25.NnsMaxByte = 20
        Me.txtSI25.NnsMaxValue = CType(9999, Decimal)
        Me.txtSI25.NnsMinValue = CType(0, Decimal)
        Me.txtSI25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI25.NnsMsg = ""
        Me.txtSI25.NnsNextFocus = True
        Me.txtSI25.NnsOnlyChar = ""
        Me.txtSI25.NnsSelAll = True
        Me.txtSI25.Nnsﾏｲﾅｽ = False
        Me.txtSI25.Size = New System.Drawing.Size(265, 22)
        Me.txtSI25.TabIndex = 14
        Me.txtSI25.Tag = "25"
        Me.txtSI25.Text = "銀行"
        Me.txtSI25.Visible = False
        '
        'txtSI26
        '
        Me.txtSI26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI26.Location = New System.Drawing.Point(161, 363)
        Me.txtSI26.Name = "txtSI26"
        Me.txtSI26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI26.NnsDecimal = 0
        Me.txtSI26.NnsDefault = ""
        Me.txtSI26.NnsErrValue = False
        Me.txtSI26.NnsExitCheck = True
        Me.txtSI26.NnsFormat = ""
        Me.txtSI26.NnsMaxByte = 5
        Me.txtSI26.NnsMaxValue = CType(99999, Decimal)
        Me.txtSI26.NnsMinValue = CType(0, Decimal)
        Me.txtSI26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI26.NnsMsg = "入力は 1-99999　です。"
        Me.txtSI26.NnsNextFocus = True
        Me.txtSI26.NnsOnlyChar = ""
        Me.txtSI26.NnsSelAll = True
        Me.txtSI26.Nnsﾏｲﾅｽ = False
        Me.txtSI26.Size = New System.Drawing.Size(53, 22)
        Me.txtSI26.TabIndex = 13
        Me.txtSI26.Tag = "26"
        Me.txtSI26.Text = "99999"
        Me.txtSI26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI26.Visible = False
        '
        'txtSI27
        '
        Me.txtSI27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI27.Location = New System.Drawing.Point(220, 386)
        Me.txtSI27.Name = "txtSI27"
        Me.txtSI27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI27.NnsDecimal = 0
        Me.txtSI27.NnsDefault = ""
        Me.txtSI27.NnsErrValue = False
        Me.txtSI27.NnsExitCheck = True
        Me.txtSI27.NnsFormat = ""
        Me.txtSI27.NnsMaxByte = 30
        Me.txtSI27.NnsMaxValue = CType(2, Decimal)
        Me.txtSI27.NnsMinValue = CType(0, Decimal)
        Me.txtSI27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI27.NnsMsg = ""
        Me.txtSI27.NnsNextFocus = True
        Me.txtSI27.NnsOnlyChar = ""
        Me.txtSI27.NnsSelAll = True
        Me.txtSI27.Nnsﾏｲﾅｽ = False
        Me.txtSI27.Size = New System.Drawing.Size(265, 22)
        Me.txtSI27.TabIndex = 16
        Me.txtSI27.Tag = "27"
        Me.txtSI27.Text = "支店"
        Me.txtSI27.Visible = False
        '
        'txtSI28
        '
        Me.txtSI28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI28.Location = New System.Drawing.Point(161, 386)
        Me.txtSI28.Name = "txtSI28"
        Me.txtSI28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI28.NnsDecimal = 0
        Me.txtSI28.NnsDefault = ""
        Me.txtSI28.NnsErrValue = False
        Me.txtSI28.NnsExitCheck = True
        Me.txtSI28.NnsFormat = ""
        Me.txtSI28.NnsMaxByte = 5
        Me.txtSI28.NnsMaxValue = CType(99999, Decimal)
        Me.txtSI28.NnsMinValue = CType(0, Decimal)
        Me.txtSI28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI28.NnsMsg = "入力は 1-99999　です。"
        Me.txtSI28.NnsNextFocus = True
        Me.txtSI28.NnsOnlyChar = ""
        Me.txtSI28.NnsSelAll = True
        Me.txtSI28.Nnsﾏｲﾅｽ = False
        Me.txtSI28.Size = New System.Drawing.Size(53, 22)
        Me.txtSI28.TabIndex = 15
        Me.txtSI28.Tag = "28"
        Me.txtSI28.Text = "支店ｺｰﾄﾞ"
        Me.txtSI28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI28.Visible = False
        '
        'txtSI29
        '
        Me.txtSI29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI29.Location = New System.Drawing.Point(161, 411)
        Me.txtSI29.Name = "txtSI29"
        Me.txtSI29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI29.NnsDecimal = 0
        Me.txtSI29.NnsDefault = ""
        Me.txtSI29.NnsErrValue = False
        Me.txtSI29.NnsExitCheck = True
        Me.txtSI29.NnsFormat = ""
        Me.txtSI29.NnsMaxByte = 1
        Me.txtSI29.NnsMaxValue = CType(2, Decimal)
        Me.txtSI29.NnsMinValue = CType(0, Decimal)
        Me.txtSI29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI29.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI29.NnsNextFocus = True
        Me.txtSI29.NnsOnlyChar = ""
        Me.txtSI29.NnsSelAll = True
        Me.txtSI29.Nnsﾏｲﾅｽ = False
        Me.txtSI29.Size = New System.Drawing.Size(22, 22)
        Me.txtSI29.TabIndex = 17
        Me.txtSI29.Tag = "29"
        Me.txtSI29.Text = "9"
        Me.txtSI29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI29.Visible = False
        '
        'txtSI30_11
        '
        Me.txtSI30_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI30_11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI30_11.Location = New System.Drawing.Point(401, 444)
        Me.txtSI30_11.MaxLength = 10
        Me.txtSI30_11.Multiline = True
        Me.txtSI30_11.Name = "txtSI30_11"
        Me.txtSI30_11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI30_11.NnsDecimal = 0
        Me.txtSI30_11.NnsDefault = ""
        Me.txtSI30_11.NnsErrValue = False
        Me.txtSI30_11.NnsExitCheck = True
        Me.txtSI30_11.NnsFormat = ""
        Me.txtSI30_11.NnsMaxByte = 10
        Me.txtSI30_11.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtSI30_11.NnsMinValue = CType(0, Decimal)
        Me.txtSI30_11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI30_11.NnsMsg = "入力は 10桁　です。"
        Me.txtSI30_11.NnsNextFocus = True
        Me.txtSI30_11.NnsOnlyChar = ""
        Me.txtSI30_11.NnsSelAll = True
        Me.txtSI30_11.Nnsﾏｲﾅｽ = False
        Me.txtSI30_11.Size = New System.Drawing.Size(98, 19)
        Me.txtSI30_11.TabIndex = 18
        Me.txtSI30_11.Tag = "30"
        Me.txtSI30_11.Text = "1234567890"
        Me.txtSI30_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI30_11.Visible = False
        '
        'txtSI31
        '
        Me.txtSI31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI31.Location = New System.Drawing.Point(161, 441)
        Me.txtSI31.Name = "txtSI31"
        Me.txtSI31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI31.NnsDecimal = 0
        Me.txtSI31.NnsDefault = ""
        Me.txtSI31.NnsErrValue = False
        Me.txtSI31.NnsExitCheck = True
        Me.txtSI31.NnsFormat = ""
        Me.txtSI31.NnsMaxByte = 30
        Me.txtSI31.NnsMaxValue = CType(30, Decimal)
        Me.txtSI31.NnsMinValue = CType(0, Decimal)
        Me.txtSI31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI31.NnsMsg = ""
        Me.txtSI31.NnsNextFocus = True
        Me.txtSI31.NnsOnlyChar = ""
        Me.txtSI31.NnsSelAll = True
        Me.txtSI31.Nnsﾏｲﾅｽ = False
        Me.txtSI31.Size = New System.Drawing.Size(234, 22)
        Me.txtSI31.TabIndex = 19
        Me.txtSI31.Tag = "31"
        Me.txtSI31.Text = "名義人"
        Me.txtSI31.Visible = False
        '
        'txtSI32
        '
        Me.txtSI32.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI32.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI32.Location = New System.Drawing.Point(161, 461)
        Me.txtSI32.Name = "txtSI32"
        Me.txtSI32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI32.NnsDecimal = 0
        Me.txtSI32.NnsDefault = ""
        Me.txtSI32.NnsErrValue = False
        Me.txtSI32.NnsExitCheck = True
        Me.txtSI32.NnsFormat = ""
        Me.txtSI32.NnsMaxByte = 20
        Me.txtSI32.NnsMaxValue = CType(999999, Decimal)
        Me.txtSI32.NnsMinValue = CType(0, Decimal)
        Me.txtSI32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtSI32.NnsMsg = ""
        Me.txtSI32.NnsNextFocus = True
        Me.txtSI32.NnsOnlyChar = ""
        Me.txtSI32.NnsSelAll = True
        Me.txtSI32.Nnsﾏｲﾅｽ = False
        Me.txtSI32.Size = New System.Drawing.Size(234, 22)
        Me.txtSI32.TabIndex = 20
        Me.txtSI32.Tag = "32"
        Me.txtSI32.Text = "カナ"
        Me.txtSI32.Visible = False
        '
        'txtSI33
        '
        Me.txtSI33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI33.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI33.Location = New System.Drawing.Point(161, 483)
        Me.txtSI33.MaxLength = 6
        Me.txtSI33.Name = "txtSI33"
        Me.txtSI33.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI33.NnsDecimal = 0
        Me.txtSI33.NnsDefault = ""
        Me.txtSI33.NnsErrValue = False
        Me.txtSI33.NnsExitCheck = True
        Me.txtSI33.NnsFormat = ""
        Me.txtSI33.NnsMaxByte = 6
        Me.txtSI33.NnsMaxValue = CType(999999, Decimal)
        Me.txtSI33.NnsMinValue = CType(0, Decimal)
        Me.txtSI33.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI33.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI33.NnsNextFocus = True
        Me.txtSI33.NnsOnlyChar = ""
        Me.txtSI33.NnsSelAll = True
        Me.txtSI33.Nnsﾏｲﾅｽ = False
        Me.txtSI33.Size = New System.Drawing.Size(75, 22)
        Me.txtSI33.TabIndex = 21
        Me.txtSI33.Tag = "33"
        Me.txtSI33.Text = "999999"
        Me.txtSI33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI33.Visible = False
        '
        'txtSI34
        '
        Me.txtSI34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI34.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI34.Location = New System.Drawing.Point(161, 508)
        Me.txtSI34.MaxLength = 6
        Me.txtSI34.Name = "txtSI34"
        Me.txtSI34.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI34.NnsDecimal = 0
        Me.txtSI34.NnsDefault = ""
        Me.txtSI34.NnsErrValue = False
        Me.txtSI34.NnsExitCheck = True
        Me.txtSI34.NnsFormat = ""
        Me.txtSI34.NnsMaxByte = 6
        Me.txtSI34.NnsMaxValue = CType(999999, Decimal)
        Me.txtSI34.NnsMinValue = CType(0, Decimal)
        Me.txtSI34.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI34.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI34.NnsNextFocus = True
        Me.txtSI34.NnsOnlyChar = ""
        Me.txtSI34.NnsSelAll = True
        Me.txtSI34.Nnsﾏｲﾅｽ = False
        Me.txtSI34.Size = New System.Drawing.Size(75, 22)
        Me.txtSI34.TabIndex = 22
        Me.txtSI34.Tag = "34"
        Me.txtSI34.Text = "9999.99"
        Me.txtSI34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI34.Visible = False
        '
        'txtSI35
        '
        Me.txtSI35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI35.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI35.Location = New System.Drawing.Point(826, 220)
        Me.txtSI35.MaxLength = 2
        Me.txtSI35.Name = "txtSI35"
        Me.txtSI35.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI35.NnsDecimal = 0
        Me.txtSI35.NnsDefault = ""
        Me.txtSI35.NnsErrValue = False
        Me.txtSI35.NnsExitCheck = True
        Me.txtSI35.NnsFormat = ""
        Me.txtSI35.NnsMaxByte = 1
        Me.txtSI35.NnsMaxValue = CType(1, Decimal)
        Me.txtSI35.NnsMinValue = CType(0, Decimal)
        Me.txtSI35.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI35.NnsMsg = "入力は 0,1　です。"
        Me.txtSI35.NnsNextFocus = True
        Me.txtSI35.NnsOnlyChar = ""
        Me.txtSI35.NnsSelAll = True
        Me.txtSI35.Nnsﾏｲﾅｽ = False
        Me.txtSI35.Size = New System.Drawing.Size(22, 22)
        Me.txtSI35.TabIndex = 34
        Me.txtSI35.Tag = "35"
        Me.txtSI35.Text = "発区分"
        Me.txtSI35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI35.Visible = False
        '
        'txtSI36
        '
        Me.txtSI36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI36.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI36.Location = New System.Drawing.Point(606, 253)
        Me.txtSI36.Name = "txtSI36"
        Me.txtSI36.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI36.NnsDecimal = 0
        Me.txtSI36.NnsDefault = ""
        Me.txtSI36.NnsErrValue = False
        Me.txtSI36.NnsExitCheck = True
        Me.txtSI36.NnsFormat = ""
        Me.txtSI36.NnsMaxByte = 1
        Me.txtSI36.NnsMaxValue = CType(2, Decimal)
        Me.txtSI36.NnsMinValue = CType(0, Decimal)
        Me.txtSI36.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI36.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI36.NnsNextFocus = True
        Me.txtSI36.NnsOnlyChar = ""
        Me.txtSI36.NnsSelAll = True
        Me.txtSI36.Nnsﾏｲﾅｽ = False
        Me.txtSI36.Size = New System.Drawing.Size(22, 22)
        Me.txtSI36.TabIndex = 35
        Me.txtSI36.Tag = "36"
        Me.txtSI36.Text = "発方法"
        Me.txtSI36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI36.Visible = False
        '
        'txtSI41
        '
        Me.txtSI41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI41.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI41.Location = New System.Drawing.Point(880, 276)
        Me.txtSI41.MaxLength = 1
        Me.txtSI41.Name = "txtSI41"
        Me.txtSI41.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI41.NnsDecimal = 0
        Me.txtSI41.NnsDefault = ""
        Me.txtSI41.NnsErrValue = False
        Me.txtSI41.NnsExitCheck = True
        Me.txtSI41.NnsFormat = ""
        Me.txtSI41.NnsMaxByte = 1
        Me.txtSI41.NnsMaxValue = CType(2, Decimal)
        Me.txtSI41.NnsMinValue = CType(0, Decimal)
        Me.txtSI41.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI41.NnsMsg = "入力は 0,1,2　です。"
        Me.txtSI41.NnsNextFocus = True
        Me.txtSI41.NnsOnlyChar = ""
        Me.txtSI41.NnsSelAll = True
        Me.txtSI41.Nnsﾏｲﾅｽ = False
        Me.txtSI41.Size = New System.Drawing.Size(22, 22)
        Me.txtSI41.TabIndex = 38
        Me.txtSI41.Tag = "41"
        Me.txtSI41.Text = "自動"
        Me.txtSI41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI41.Visible = False
        '
        'txtSI37
        '
        Me.txtSI37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI37.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI37.Location = New System.Drawing.Point(670, 449)
        Me.txtSI37.MaxLength = 6
        Me.txtSI37.Name = "txtSI37"
        Me.txtSI37.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI37.NnsDecimal = 0
        Me.txtSI37.NnsDefault = ""
        Me.txtSI37.NnsErrValue = False
        Me.txtSI37.NnsExitCheck = True
        Me.txtSI37.NnsFormat = ""
        Me.txtSI37.NnsMaxByte = 6
        Me.txtSI37.NnsMaxValue = CType(999999, Decimal)
        Me.txtSI37.NnsMinValue = CType(0, Decimal)
        Me.txtSI37.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI37.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI37.NnsNextFocus = True
        Me.txtSI37.NnsOnlyChar = ""
        Me.txtSI37.NnsSelAll = True
        Me.txtSI37.Nnsﾏｲﾅｽ = False
        Me.txtSI37.Size = New System.Drawing.Size(87, 22)
        Me.txtSI37.TabIndex = 54
        Me.txtSI37.Tag = "37"
        Me.txtSI37.Text = "10000"
        Me.txtSI37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI37.Visible = False
        '
        'txtSI42
        '
        Me.txtSI42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI42.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI42.Location = New System.Drawing.Point(606, 336)
        Me.txtSI42.MaxLength = 1
        Me.txtSI42.Name = "txtSI42"
        Me.txtSI42.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI42.NnsDecimal = 0
        Me.txtSI42.NnsDefault = ""
        Me.txtSI42.NnsErrValue = False
        Me.txtSI42.NnsExitCheck = True
        Me.txtSI42.NnsFormat = ""
        Me.txtSI42.NnsMaxByte = 1
        Me.txtSI42.NnsMaxValue = CType(1, Decimal)
        Me.txtSI42.NnsMinValue = CType(0, Decimal)
        Me.txtSI42.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI42.NnsMsg = "入力は 0,1　です。"
        Me.txtSI42.NnsNextFocus = True
        Me.txtSI42.NnsOnlyChar = ""
        Me.txtSI42.NnsSelAll = True
        Me.txtSI42.Nnsﾏｲﾅｽ = False
        Me.txtSI42.Size = New System.Drawing.Size(30, 22)
        Me.txtSI42.TabIndex = 39
        Me.txtSI42.Tag = "42"
        Me.txtSI42.Text = "99"
        Me.txtSI42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI42.Visible = False
        '
        'txtSI38
        '
        Me.txtSI38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI38.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI38.Location = New System.Drawing.Point(916, 448)
        Me.txtSI38.Name = "txtSI38"
        Me.txtSI38.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI38.NnsDecimal = 0
        Me.txtSI38.NnsDefault = ""
        Me.txtSI38.NnsErrValue = False
        Me.txtSI38.NnsExitCheck = True
        Me.txtSI38.NnsFormat = ""
        Me.txtSI38.NnsMaxByte = 6
        Me.txtSI38.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 131072})
        Me.txtSI38.NnsMinValue = CType(0, Decimal)
        Me.txtSI38.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.FLOAT
        Me.txtSI38.NnsMsg = "入力は 0-9999.99　です。"
        Me.txtSI38.NnsNextFocus = True
        Me.txtSI38.NnsOnlyChar = ""
        Me.txtSI38.NnsSelAll = True
        Me.txtSI38.Nnsﾏｲﾅｽ = False
        Me.txtSI38.Size = New System.Drawing.Size(87, 22)
        Me.txtSI38.TabIndex = 55
        Me.txtSI38.Tag = "38"
        Me.txtSI38.Text = "9999.99"
        Me.txtSI38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI38.Visible = False
        '
        'txtSI43
        '
        Me.txtSI43.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI43.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI43.Location = New System.Drawing.Point(655, 336)
        Me.txtSI43.MaxLength = 1
        Me.txtSI43.Name = "txtSI43"
        Me.txtSI43.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI43.NnsDecimal = 0
        Me.txtSI43.NnsDefault = ""
        Me.txtSI43.NnsErrValue = False
        Me.txtSI43.NnsExitCheck = True
        Me.txtSI43.NnsFormat = ""
        Me.txtSI43.NnsMaxByte = 1
        Me.txtSI43.NnsMaxValue = CType(1, Decimal)
        Me.txtSI43.NnsMinValue = CType(0, Decimal)
        Me.txtSI43.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI43.NnsMsg = "入力は 0,1　です。"
        Me.txtSI43.NnsNextFocus = True
        Me.txtSI43.NnsOnlyChar = ""
        Me.txtSI43.NnsSelAll = True
        Me.txtSI43.Nnsﾏｲﾅｽ = False
        Me.txtSI43.Size = New System.Drawing.Size(30, 22)
        Me.txtSI43.TabIndex = 40
        Me.txtSI43.Tag = "43"
        Me.txtSI43.Text = "s2"
        Me.txtSI43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI43.Visible = False
        '
        'txtSI39
        '
        Me.txtSI39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI39.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI39.Location = New System.Drawing.Point(880, 248)
        Me.txtSI39.MaxLength = 2
        Me.txtSI39.Name = "txtSI39"
        Me.txtSI39.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI39.NnsDecimal = 0
        Me.txtSI39.NnsDefault = ""
        Me.txtSI39.NnsErrValue = False
        Me.txtSI39.NnsExitCheck = True
        Me.txtSI39.NnsFormat = ""
        Me.txtSI39.NnsMaxByte = 2
        Me.txtSI39.NnsMaxValue = CType(99, Decimal)
        Me.txtSI39.NnsMinValue = CType(0, Decimal)
        Me.txtSI39.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI39.NnsMsg = "入力は 1-99　です。"
        Me.txtSI39.NnsNextFocus = True
        Me.txtSI39.NnsOnlyChar = ""
        Me.txtSI39.NnsSelAll = True
        Me.txtSI39.Nnsﾏｲﾅｽ = False
        Me.txtSI39.Size = New System.Drawing.Size(30, 22)
        Me.txtSI39.TabIndex = 36
        Me.txtSI39.Tag = "39"
        Me.txtSI39.Text = "発注明細書"
        Me.txtSI39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI39.Visible = False
        '
        'txtSI40
        '
        Me.txtSI40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI40.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI40.Location = New System.Drawing.Point(606, 277)
        Me.txtSI40.MaxLength = 1
        Me.txtSI40.Name = "txtSI40"
        Me.txtSI40.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI40.NnsDecimal = 0
        Me.txtSI40.NnsDefault = ""
        Me.txtSI40.NnsErrValue = False
        Me.txtSI40.NnsExitCheck = True
        Me.txtSI40.NnsFormat = ""
        Me.txtSI40.NnsMaxByte = 1
        Me.txtSI40.NnsMaxValue = CType(1, Decimal)
        Me.txtSI40.NnsMinValue = CType(0, Decimal)
        Me.txtSI40.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI40.NnsMsg = "入力は 0,1　です。"
        Me.txtSI40.NnsNextFocus = True
        Me.txtSI40.NnsOnlyChar = ""
        Me.txtSI40.NnsSelAll = True
        Me.txtSI40.Nnsﾏｲﾅｽ = False
        Me.txtSI40.Size = New System.Drawing.Size(22, 22)
        Me.txtSI40.TabIndex = 37
        Me.txtSI40.Tag = "40"
        Me.txtSI40.Text = "和"
        Me.txtSI40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI40.Visible = False
        '
        'txtSI44
        '
        Me.txtSI44.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI44.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI44.Location = New System.Drawing.Point(700, 336)
        Me.txtSI44.MaxLength = 1
        Me.txtSI44.Name = "txtSI44"
        Me.txtSI44.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI44.NnsDecimal = 0
        Me.txtSI44.NnsDefault = ""
        Me.txtSI44.NnsErrValue = False
        Me.txtSI44.NnsExitCheck = True
        Me.txtSI44.NnsFormat = ""
        Me.txtSI44.NnsMaxByte = 1
        Me.txtSI44.NnsMaxValue = CType(1, Decimal)
        Me.txtSI44.NnsMinValue = CType(0, Decimal)
        Me.txtSI44.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI44.NnsMsg = "入力は 0,1　です。"
        Me.txtSI44.NnsNextFocus = True
        Me.txtSI44.NnsOnlyChar = ""
        Me.txtSI44.NnsSelAll = True
        Me.txtSI44.Nnsﾏｲﾅｽ = False
        Me.txtSI44.Size = New System.Drawing.Size(30, 22)
        Me.txtSI44.TabIndex = 41
        Me.txtSI44.Tag = "44"
        Me.txtSI44.Text = "s3"
        Me.txtSI44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI44.Visible = False
        '
        'txtSI45
        '
        Me.txtSI45.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI45.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI45.Location = New System.Drawing.Point(745, 336)
        Me.txtSI45.MaxLength = 1
        Me.txtSI45.Name = "txtSI45"
        Me.txtSI45.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI45.NnsDecimal = 0
        Me.txtSI45.NnsDefault = ""
        Me.txtSI45.NnsErrValue = False
        Me.txtSI45.NnsExitCheck = True
        Me.txtSI45.NnsFormat = ""
        Me.txtSI45.NnsMaxByte = 1
        Me.txtSI45.NnsMaxValue = CType(1, Decimal)
        Me.txtSI45.NnsMinValue = CType(0, Decimal)
        Me.txtSI45.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI45.NnsMsg = "入力は 0,1　です。"
        Me.txtSI45.NnsNextFocus = True
        Me.txtSI45.NnsOnlyChar = ""
        Me.txtSI45.NnsSelAll = True
        Me.txtSI45.Nnsﾏｲﾅｽ = False
        Me.txtSI45.Size = New System.Drawing.Size(30, 22)
        Me.txtSI45.TabIndex = 42
        Me.txtSI45.Tag = "45"
        Me.txtSI45.Text = "s4"
        Me.txtSI45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI45.Visible = False
        '
        'txtSI46
        '
        Me.txtSI46.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI46.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI46.Location = New System.Drawing.Point(790, 336)
        Me.txtSI46.MaxLength = 1
        Me.txtSI46.Name = "txtSI46"
        Me.txtSI46.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI46.NnsDecimal = 0
        Me.txtSI46.NnsDefault = ""
        Me.txtSI46.NnsErrValue = False
        Me.txtSI46.NnsExitCheck = True
        Me.txtSI46.NnsFormat = ""
        Me.txtSI46.NnsMaxByte = 1
        Me.txtSI46.NnsMaxValue = CType(1, Decimal)
        Me.txtSI46.NnsMinValue = CType(0, Decimal)
        Me.txtSI46.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI46.NnsMsg = "入力は 0,1　です。"
        Me.txtSI46.NnsNextFocus = True
        Me.txtSI46.NnsOnlyChar = ""
        Me.txtSI46.NnsSelAll = True
        Me.txtSI46.Nnsﾏｲﾅｽ = False
        Me.txtSI46.Size = New System.Drawing.Size(30, 22)
        Me.txtSI46.TabIndex = 43
        Me.txtSI46.Tag = "46"
        Me.txtSI46.Text = "s5"
        Me.txtSI46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI46.Visible = False
        '
        'txtSI51
        '
        Me.txtSI51.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI51.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI51.Location = New System.Drawing.Point(701, 377)
        Me.txtSI51.MaxLength = 1
        Me.txtSI51.Name = "txtSI51"
        Me.txtSI51.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI51.NnsDecimal = 0
        Me.txtSI51.NnsDefault = ""
        Me.txtSI51.NnsErrValue = False
        Me.txtSI51.NnsExitCheck = True
        Me.txtSI51.NnsFormat = ""
        Me.txtSI51.NnsMaxByte = 1
        Me.txtSI51.NnsMaxValue = CType(1, Decimal)
        Me.txtSI51.NnsMinValue = CType(0, Decimal)
        Me.txtSI51.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI51.NnsMsg = "入力は 0,1　です。"
        Me.txtSI51.NnsNextFocus = True
        Me.txtSI51.NnsOnlyChar = ""
        Me.txtSI51.NnsSelAll = True
        Me.txtSI51.Nnsﾏｲﾅｽ = False
        Me.txtSI51.Size = New System.Drawing.Size(30, 22)
        Me.txtSI51.TabIndex = 48
        Me.txtSI51.Tag = "51"
        Me.txtSI51.Text = "n3"
        Me.txtSI51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI51.Visible = False
        Me.txtSI51.WordWrap = False
        '
        'txtSI47
        '
        Me.txtSI47.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI47.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI47.Location = New System.Drawing.Point(835, 336)
        Me.txtSI47.MaxLength = 1
        Me.txtSI47.Name = "txtSI47"
        Me.txtSI47.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI47.NnsDecimal = 0
        Me.txtSI47.NnsDefault = ""
        Me.txtSI47.NnsErrValue = False
        Me.txtSI47.NnsExitCheck = True
        Me.txtSI47.NnsFormat = ""
        Me.txtSI47.NnsMaxByte = 1
        Me.txtSI47.NnsMaxValue = CType(1, Decimal)
        Me.txtSI47.NnsMinValue = CType(0, Decimal)
        Me.txtSI47.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI47.NnsMsg = "入力は 0,1　です。"
        Me.txtSI47.NnsNextFocus = True
        Me.txtSI47.NnsOnlyChar = ""
        Me.txtSI47.NnsSelAll = True
        Me.txtSI47.Nnsﾏｲﾅｽ = False
        Me.txtSI47.Size = New System.Drawing.Size(30, 22)
        Me.txtSI47.TabIndex = 44
        Me.txtSI47.Tag = "47"
        Me.txtSI47.Text = "s6"
        Me.txtSI47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI47.Visible = False
        '
        'txtSI52
        '
        Me.txtSI52.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI52.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI52.Location = New System.Drawing.Point(746, 377)
        Me.txtSI52.MaxLength = 1
        Me.txtSI52.Name = "txtSI52"
        Me.txtSI52.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI52.NnsDecimal = 0
        Me.txtSI52.NnsDefault = ""
        Me.txtSI52.NnsErrValue = False
        Me.txtSI52.NnsExitCheck = True
        Me.txtSI52.NnsFormat = ""
        Me.txtSI52.NnsMaxByte = 1
        Me.txtSI52.NnsMaxValue = CType(1, Decimal)
        Me.txtSI52.NnsMinValue = CType(0, Decimal)
        Me.txtSI52.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI52.NnsMsg = "入力は 0,1　です。"
        Me.txtSI52.NnsNextFocus = True
        Me.txtSI52.NnsOnlyChar = ""
        Me.txtSI52.NnsSelAll = True
        Me.txtSI52.Nnsﾏｲﾅｽ = False
        Me.txtSI52.Size = New System.Drawing.Size(30, 22)
        Me.txtSI52.TabIndex = 49
        Me.txtSI52.Tag = "52"
        Me.txtSI52.Text = "n4"
        Me.txtSI52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI52.Visible = False
        Me.txtSI52.WordWrap = False
        '
        'txtSI48
        '
        Me.txtSI48.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI48.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI48.Location = New System.Drawing.Point(880, 336)
        Me.txtSI48.MaxLength = 1
        Me.txtSI48.Name = "txtSI48"
        Me.txtSI48.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI48.NnsDecimal = 0
        Me.txtSI48.NnsDefault = ""
        Me.txtSI48.NnsErrValue = False
        Me.txtSI48.NnsExitCheck = True
        Me.txtSI48.NnsFormat = ""
        Me.txtSI48.NnsMaxByte = 1
        Me.txtSI48.NnsMaxValue = CType(1, Decimal)
        Me.txtSI48.NnsMinValue = CType(0, Decimal)
        Me.txtSI48.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI48.NnsMsg = "入力は 0,1　です。"
        Me.txtSI48.NnsNextFocus = True
        Me.txtSI48.NnsOnlyChar = ""
        Me.txtSI48.NnsSelAll = True
        Me.txtSI48.Nnsﾏｲﾅｽ = False
        Me.txtSI48.Size = New System.Drawing.Size(30, 22)
        Me.txtSI48.TabIndex = 45
        Me.txtSI48.Tag = "48"
        Me.txtSI48.Text = "s7"
        Me.txtSI48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI48.Visible = False
        '
        'txtSI53
        '
        Me.txtSI53.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI53.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI53.Location = New System.Drawing.Point(791, 377)
        Me.txtSI53.MaxLength = 1
        Me.txtSI53.Name = "txtSI53"
        Me.txtSI53.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI53.NnsDecimal = 0
        Me.txtSI53.NnsDefault = ""
        Me.txtSI53.NnsErrValue = False
        Me.txtSI53.NnsExitCheck = True
        Me.txtSI53.NnsFormat = ""
        Me.txtSI53.NnsMaxByte = 1
        Me.txtSI53.NnsMaxValue = CType(1, Decimal)
        Me.txtSI53.NnsMinValue = CType(0, Decimal)
        Me.txtSI53.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI53.NnsMsg = "入力は 0,1　です。"
        Me.txtSI53.NnsNextFocus = True
        Me.txtSI53.NnsOnlyChar = ""
        Me.txtSI53.NnsSelAll = True
        Me.txtSI53.Nnsﾏｲﾅｽ = False
        Me.txtSI53.Size = New System.Drawing.Size(30, 22)
        Me.txtSI53.TabIndex = 50
        Me.txtSI53.Tag = "53"
        Me.txtSI53.Text = "n5"
        Me.txtSI53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI53.Visible = False
        Me.txtSI53.WordWrap = False
        '
        'txtSI49
        '
        Me.txtSI49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI49.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI49.Location = New System.Drawing.Point(606, 377)
        Me.txtSI49.Name = "txtSI49"
        Me.txtSI49.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI49.NnsDecimal = 0
        Me.txtSI49.NnsDefault = ""
        Me.txtSI49.NnsErrValue = False
        Me.txtSI49.NnsExitCheck = True
        Me.txtSI49.NnsFormat = ""
        Me.txtSI49.NnsMaxByte = 1
        Me.txtSI49.NnsMaxValue = CType(1, Decimal)
        Me.txtSI49.NnsMinValue = CType(0, Decimal)
        Me.txtSI49.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI49.NnsMsg = "入力は 0,1　です。"
        Me.txtSI49.NnsNextFocus = True
        Me.txtSI49.NnsOnlyChar = ""
        Me.txtSI49.NnsSelAll = True
        Me.txtSI49.Nnsﾏｲﾅｽ = False
        Me.txtSI49.Size = New System.Drawing.Size(30, 22)
        Me.txtSI49.TabIndex = 46
        Me.txtSI49.Tag = "49"
        Me.txtSI49.Text = "n1"
        Me.txtSI49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI49.Visible = False
        Me.txtSI49.WordWrap = False
        '
        'txtSI50
        '
        Me.txtSI50.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI50.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI50.Location = New System.Drawing.Point(656, 377)
        Me.txtSI50.MaxLength = 1
        Me.txtSI50.Name = "txtSI50"
        Me.txtSI50.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI50.NnsDecimal = 0
        Me.txtSI50.NnsDefault = ""
        Me.txtSI50.NnsErrValue = False
        Me.txtSI50.NnsExitCheck = True
        Me.txtSI50.NnsFormat = ""
        Me.txtSI50.NnsMaxByte = 1
        Me.txtSI50.NnsMaxValue = CType(1, Decimal)
        Me.txtSI50.NnsMinValue = CType(0, Decimal)
        Me.txtSI50.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI50.NnsMsg = "入力は 0,1　です。"
        Me.txtSI50.NnsNextFocus = True
        Me.txtSI50.NnsOnlyChar = ""
        Me.txtSI50.NnsSelAll = True
        Me.txtSI50.Nnsﾏｲﾅｽ = False
        Me.txtSI50.Size = New System.Drawing.Size(30, 22)
        Me.txtSI50.TabIndex = 47
        Me.txtSI50.Tag = "50"
        Me.txtSI50.Text = "n2"
        Me.txtSI50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI50.Visible = False
        Me.txtSI50.WordWrap = False
        '
        'txtSI54
        '
        Me.txtSI54.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI54.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI54.Location = New System.Drawing.Point(836, 377)
        Me.txtSI54.MaxLength = 1
        Me.txtSI54.Name = "txtSI54"
        Me.txtSI54.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI54.NnsDecimal = 0
        Me.txtSI54.NnsDefault = ""
        Me.txtSI54.NnsErrValue = False
        Me.txtSI54.NnsExitCheck = True
        Me.txtSI54.NnsFormat = ""
        Me.txtSI54.NnsMaxByte = 1
        Me.txtSI54.NnsMaxValue = CType(1, Decimal)
        Me.txtSI54.NnsMinValue = CType(0, Decimal)
        Me.txtSI54.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI54.NnsMsg = "入力は 0,1　です。"
        Me.txtSI54.NnsNextFocus = True
        Me.txtSI54.NnsOnlyChar = ""
        Me.txtSI54.NnsSelAll = True
        Me.txtSI54.Nnsﾏｲﾅｽ = False
        Me.txtSI54.Size = New System.Drawing.Size(30, 22)
        Me.txtSI54.TabIndex = 51
        Me.txtSI54.Tag = "54"
        Me.txtSI54.Text = "n6"
        Me.txtSI54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI54.Visible = False
        Me.txtSI54.WordWrap = False
        '
        'txtSI55
        '
        Me.txtSI55.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI55.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI55.Location = New System.Drawing.Point(881, 377)
        Me.txtSI55.MaxLength = 1
        Me.txtSI55.Name = "txtSI55"
        Me.txtSI55.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI55.NnsDecimal = 0
        Me.txtSI55.NnsDefault = ""
        Me.txtSI55.NnsErrValue = False
        Me.txtSI55.NnsExitCheck = True
        Me.txtSI55.NnsFormat = ""
        Me.txtSI55.NnsMaxByte = 1
        Me.txtSI55.NnsMaxValue = CType(1, Decimal)
        Me.txtSI55.NnsMinValue = CType(0, Decimal)
        Me.txtSI55.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI55.NnsMsg = "入力は 0,1　です。"
        Me.txtSI55.NnsNextFocus = True
        Me.txtSI55.NnsOnlyChar = ""
        Me.txtSI55.NnsSelAll = True
        Me.txtSI55.Nnsﾏｲﾅｽ = False
        Me.txtSI55.Size = New System.Drawing.Size(30, 22)
        Me.txtSI55.TabIndex = 52
        Me.txtSI55.Tag = "55"
        Me.txtSI55.Text = "n7"
        Me.txtSI55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI55.Visible = False
        Me.txtSI55.WordWrap = False
        '
        'lblSI28
        '
        Me.lblSI28.BackColor = System.Drawing.Color.Transparent
        Me.lblSI28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI28.Location = New System.Drawing.Point(-3, 386)
        Me.lblSI28.Name = "lblSI28"
        Me.lblSI28.Size = New System.Drawing.Size(152, 22)
        Me.lblSI28.TabIndex = 30
        Me.lblSI28.Text = "　　　支店："
        Me.lblSI28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI28.Visible = False
        '
        'txtKANA
        '
        Me.txtKANA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKANA.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKANA.Location = New System.Drawing.Point(161, 165)
        Me.txtKANA.MaxLength = 20
        Me.txtKANA.Name = "txtKANA"
        Me.txtKANA.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtKANA.NnsDecimal = 0
        Me.txtKANA.NnsDefault = ""
        Me.txtKANA.NnsErrValue = False
        Me.txtKANA.NnsExitCheck = True
        Me.txtKANA.NnsFormat = ""
        Me.txtKANA.NnsMaxByte = 20
        Me.txtKANA.NnsMaxValue = CType(9999, Decimal)
        Me.txtKANA.NnsMinValue = CType(0, Decimal)
        Me.txtKANA.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.EisuKana
        Me.txtKANA.NnsMsg = ""
        Me.txtKANA.NnsNextFocus = True
        Me.txtKANA.NnsOnlyChar = ""
        Me.txtKANA.NnsSelAll = True
        Me.txtKANA.Nnsﾏｲﾅｽ = False
        Me.txtKANA.Size = New System.Drawing.Size(324, 22)
        Me.txtKANA.TabIndex = 4
        Me.txtKANA.Tag = "4"
        Me.txtKANA.Text = "カナ"
        Me.txtKANA.Visible = False
        '
        'lblSI23
        '
        Me.lblSI23.BackColor = System.Drawing.Color.Transparent
        Me.lblSI23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI23.Location = New System.Drawing.Point(446, 141)
        Me.lblSI23.Name = "lblSI23"
        Me.lblSI23.Size = New System.Drawing.Size(152, 22)
        Me.lblSI23.TabIndex = 54
        Me.lblSI23.Text = "消費税区分："
        Me.lblSI23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI23.Visible = False
        '
        'lblSI24
        '
        Me.lblSI24.BackColor = System.Drawing.Color.Transparent
        Me.lblSI24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI24.Location = New System.Drawing.Point(446, 169)
        Me.lblSI24.Name = "lblSI24"
        Me.lblSI24.Size = New System.Drawing.Size(152, 22)
        Me.lblSI24.TabIndex = 54
        Me.lblSI24.Text = "税計算："
        Me.lblSI24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI24.Visible = False
        '
        'lblSI15
        '
        Me.lblSI15.BackColor = System.Drawing.Color.Transparent
        Me.lblSI15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI15.Location = New System.Drawing.Point(446, 190)
        Me.lblSI15.Name = "lblSI15"
        Me.lblSI15.Size = New System.Drawing.Size(152, 22)
        Me.lblSI15.TabIndex = 54
        Me.lblSI15.Text = "締日1："
        Me.lblSI15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI15.Visible = False
        '
        'lblSI21
        '
        Me.lblSI21.BackColor = System.Drawing.Color.Transparent
        Me.lblSI21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI21.Location = New System.Drawing.Point(446, 221)
        Me.lblSI21.Name = "lblSI21"
        Me.lblSI21.Size = New System.Drawing.Size(152, 22)
        Me.lblSI21.TabIndex = 54
        Me.lblSI21.Text = "支払いｻｲﾄ遅れ月："
        Me.lblSI21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI21.Visible = False
        '
        'lblSI35
        '
        Me.lblSI35.BackColor = System.Drawing.Color.Transparent
        Me.lblSI35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI35.Location = New System.Drawing.Point(669, 221)
        Me.lblSI35.Name = "lblSI35"
        Me.lblSI35.Size = New System.Drawing.Size(152, 22)
        Me.lblSI35.TabIndex = 54
        Me.lblSI35.Text = "発注区分："
        Me.lblSI35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI35.Visible = False
        '
        'lblSI39
        '
        Me.lblSI39.BackColor = System.Drawing.Color.Transparent
        Me.lblSI39.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI39.Location = New System.Drawing.Point(728, 251)
        Me.lblSI39.Name = "lblSI39"
        Me.lblSI39.Size = New System.Drawing.Size(152, 22)
        Me.lblSI39.TabIndex = 54
        Me.lblSI39.Text = "発注明細書："
        Me.lblSI39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI39.Visible = False
        '
        'lblSI42
        '
        Me.lblSI42.BackColor = System.Drawing.Color.Transparent
        Me.lblSI42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI42.Location = New System.Drawing.Point(448, 334)
        Me.lblSI42.Name = "lblSI42"
        Me.lblSI42.Size = New System.Drawing.Size(152, 22)
        Me.lblSI42.TabIndex = 54
        Me.lblSI42.Text = "発注ｻｲｸﾙ："
        Me.lblSI42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI42.Visible = False
        '
        'lblSI49
        '
        Me.lblSI49.BackColor = System.Drawing.Color.Transparent
        Me.lblSI49.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI49.Location = New System.Drawing.Point(448, 376)
        Me.lblSI49.Name = "lblSI49"
        Me.lblSI49.Size = New System.Drawing.Size(152, 22)
        Me.lblSI49.TabIndex = 54
        Me.lblSI49.Text = "納品ｻｲｸﾙ："
        Me.lblSI49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI49.Visible = False
        '
        'lblSI13
        '
        Me.lblSI13.BackColor = System.Drawing.Color.Transparent
        Me.lblSI13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI13.Location = New System.Drawing.Point(508, 426)
        Me.lblSI13.Name = "lblSI13"
        Me.lblSI13.Size = New System.Drawing.Size(152, 22)
        Me.lblSI13.TabIndex = 54
        Me.lblSI13.Text = "原価率："
        Me.lblSI13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI13.Visible = False
        '
        'lblSI12
        '
        Me.lblSI12.BackColor = System.Drawing.Color.Transparent
        Me.lblSI12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI12.Location = New System.Drawing.Point(243, 209)
        Me.lblSI12.Name = "lblSI12"
        Me.lblSI12.Size = New System.Drawing.Size(152, 22)
        Me.lblSI12.TabIndex = 54
        Me.lblSI12.Text = "地区区分："
        Me.lblSI12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI12.Visible = False
        '
        'lblSI40
        '
        Me.lblSI40.BackColor = System.Drawing.Color.Transparent
        Me.lblSI40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI40.Location = New System.Drawing.Point(446, 278)
        Me.lblSI40.Name = "lblSI40"
        Me.lblSI40.Size = New System.Drawing.Size(152, 22)
        Me.lblSI40.TabIndex = 54
        Me.lblSI40.Text = "和暦:"
        Me.lblSI40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI40.Visible = False
        '
        'lblSI41
        '
        Me.lblSI41.BackColor = System.Drawing.Color.Transparent
        Me.lblSI41.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI41.Location = New System.Drawing.Point(728, 277)
        Me.lblSI41.Name = "lblSI41"
        Me.lblSI41.Size = New System.Drawing.Size(152, 22)
        Me.lblSI41.TabIndex = 54
        Me.lblSI41.Text = "自動発注:"
        Me.lblSI41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI41.Visible = False
        '
        'lblT1
        '
        Me.lblT1.BackColor = System.Drawing.Color.Transparent
        Me.lblT1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT1.ForeColor = System.Drawing.Color.Red
        Me.lblT1.Location = New System.Drawing.Point(610, 308)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(45, 22)
        Me.lblT1.TabIndex = 54
        Me.lblT1.Text = "日"
        Me.lblT1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT1.Visible = False
        '
        'lblT2
        '
        Me.lblT2.BackColor = System.Drawing.Color.Transparent
        Me.lblT2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT2.Location = New System.Drawing.Point(655, 308)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(45, 22)
        Me.lblT2.TabIndex = 54
        Me.lblT2.Text = "月"
        Me.lblT2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT2.Visible = False
        '
        'lblT3
        '
        Me.lblT3.BackColor = System.Drawing.Color.Transparent
        Me.lblT3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT3.Location = New System.Drawing.Point(700, 308)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.Size = New System.Drawing.Size(45, 22)
        Me.lblT3.TabIndex = 54
        Me.lblT3.Text = "火"
        Me.lblT3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT3.Visible = False
        '
        'lblT4
        '
        Me.lblT4.BackColor = System.Drawing.Color.Transparent
        Me.lblT4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT4.Location = New System.Drawing.Point(745, 308)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.Size = New System.Drawing.Size(45, 22)
        Me.lblT4.TabIndex = 54
        Me.lblT4.Text = "水"
        Me.lblT4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT4.Visible = False
        '
        'lblT5
        '
        Me.lblT5.BackColor = System.Drawing.Color.Transparent
        Me.lblT5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT5.Location = New System.Drawing.Point(790, 308)
        Me.lblT5.Name = "lblT5"
        Me.lblT5.Size = New System.Drawing.Size(45, 22)
        Me.lblT5.TabIndex = 54
        Me.lblT5.Text = "木"
        Me.lblT5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT5.Visible = False
        '
        'lblT6
        '
        Me.lblT6.BackColor = System.Drawing.Color.Transparent
        Me.lblT6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT6.Location = New System.Drawing.Point(835, 308)
        Me.lblT6.Name = "lblT6"
        Me.lblT6.Size = New System.Drawing.Size(45, 22)
        Me.lblT6.TabIndex = 54
        Me.lblT6.Text = "金"
        Me.lblT6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT6.Visible = False
        '
        'lblT7
        '
        Me.lblT7.BackColor = System.Drawing.Color.Transparent
        Me.lblT7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblT7.Location = New System.Drawing.Point(880, 308)
        Me.lblT7.Name = "lblT7"
        Me.lblT7.Size = New System.Drawing.Size(45, 22)
        Me.lblT7.TabIndex = 54
        Me.lblT7.Text = "土"
        Me.lblT7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblT7.Visible = False
        '
        'lblSI22
        '
        Me.lblSI22.BackColor = System.Drawing.Color.Transparent
        Me.lblSI22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI22.Location = New System.Drawing.Point(541, 220)
        Me.lblSI22.Name = "lblSI22"
        Me.lblSI22.Size = New System.Drawing.Size(152, 22)
        Me.lblSI22.TabIndex = 54
        Me.lblSI22.Text = "日："
        Me.lblSI22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI22.Visible = False
        '
        'lblSI36
        '
        Me.lblSI36.BackColor = System.Drawing.Color.Transparent
        Me.lblSI36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI36.Location = New System.Drawing.Point(446, 251)
        Me.lblSI36.Name = "lblSI36"
        Me.lblSI36.Size = New System.Drawing.Size(152, 22)
        Me.lblSI36.TabIndex = 54
        Me.lblSI36.Text = "発注方法:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblSI36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI36.Visible = False
        '
        'lbl2SI36
        '
        Me.lbl2SI36.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI36.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI36.Location = New System.Drawing.Point(637, 253)
        Me.lbl2SI36.Name = "lbl2SI36"
        Me.lbl2SI36.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI36.TabIndex = 40
        Me.lbl2SI36.Text = "0.伝票　1.ＪＣＡ　2：ＦＡＸ"
        Me.lbl2SI36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI36.Visible = False
        '
        'lblSｻｲｸﾙ
        '
        Me.lblSｻｲｸﾙ.BackColor = System.Drawing.Color.Transparent
        Me.lblSｻｲｸﾙ.ForeColor = System.Drawing.Color.Gray
        Me.lblSｻｲｸﾙ.Location = New System.Drawing.Point(602, 360)
        Me.lblSｻｲｸﾙ.Name = "lblSｻｲｸﾙ"
        Me.lblSｻｲｸﾙ.Size = New System.Drawing.Size(164, 16)
        Me.lblSｻｲｸﾙ.TabIndex = 40
        Me.lblSｻｲｸﾙ.Text = " 0.発注しない日　1.発注する日"
        Me.lblSｻｲｸﾙ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSｻｲｸﾙ.Visible = False
        '
        'lbl2SI29
        '
        Me.lbl2SI29.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI29.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI29.Location = New System.Drawing.Point(189, 410)
        Me.lbl2SI29.Name = "lbl2SI29"
        Me.lbl2SI29.Size = New System.Drawing.Size(91, 22)
        Me.lbl2SI29.TabIndex = 40
        Me.lbl2SI29.Text = " 0.普通　1.当座"
        Me.lbl2SI29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI29.Visible = False
        '
        'lblSI37
        '
        Me.lblSI37.BackColor = System.Drawing.Color.Transparent
        Me.lblSI37.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI37.Location = New System.Drawing.Point(510, 448)
        Me.lblSI37.Name = "lblSI37"
        Me.lblSI37.Size = New System.Drawing.Size(152, 22)
        Me.lblSI37.TabIndex = 54
        Me.lblSI37.Text = "EOS基本料："
        Me.lblSI37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI37.Visible = False
        '
        'lblSI38
        '
        Me.lblSI38.BackColor = System.Drawing.Color.Transparent
        Me.lblSI38.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI38.Location = New System.Drawing.Point(764, 448)
        Me.lblSI38.Name = "lblSI38"
        Me.lblSI38.Size = New System.Drawing.Size(152, 22)
        Me.lblSI38.TabIndex = 54
        Me.lblSI38.Text = "行処理料："
        Me.lblSI38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI38.Visible = False
        '
        'txtSI16
        '
        Me.txtSI16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI16.Location = New System.Drawing.Point(650, 193)
        Me.txtSI16.Name = "txtSI16"
        Me.txtSI16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI16.NnsDecimal = 0
        Me.txtSI16.NnsDefault = ""
        Me.txtSI16.NnsErrValue = False
        Me.txtSI16.NnsExitCheck = True
        Me.txtSI16.NnsFormat = ""
        Me.txtSI16.NnsMaxByte = 2
        Me.txtSI16.NnsMaxValue = CType(99, Decimal)
        Me.txtSI16.NnsMinValue = CType(0, Decimal)
        Me.txtSI16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI16.NnsMsg = ""
        Me.txtSI16.NnsNextFocus = True
        Me.txtSI16.NnsOnlyChar = ""
        Me.txtSI16.NnsSelAll = True
        Me.txtSI16.Nnsﾏｲﾅｽ = False
        Me.txtSI16.Size = New System.Drawing.Size(30, 22)
        Me.txtSI16.TabIndex = 27
        Me.txtSI16.Tag = "16"
        Me.txtSI16.Text = "締2"
        Me.txtSI16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI16.Visible = False
        '
        'txtSI17
        '
        Me.txtSI17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI17.Location = New System.Drawing.Point(692, 193)
        Me.txtSI17.Name = "txtSI17"
        Me.txtSI17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI17.NnsDecimal = 0
        Me.txtSI17.NnsDefault = ""
        Me.txtSI17.NnsErrValue = False
        Me.txtSI17.NnsExitCheck = True
        Me.txtSI17.NnsFormat = ""
        Me.txtSI17.NnsMaxByte = 2
        Me.txtSI17.NnsMaxValue = CType(99, Decimal)
        Me.txtSI17.NnsMinValue = CType(0, Decimal)
        Me.txtSI17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI17.NnsMsg = ""
        Me.txtSI17.NnsNextFocus = True
        Me.txtSI17.NnsOnlyChar = ""
        Me.txtSI17.NnsSelAll = True
        Me.txtSI17.Nnsﾏｲﾅｽ = False
        Me.txtSI17.Size = New System.Drawing.Size(30, 22)
        Me.txtSI17.TabIndex = 28
        Me.txtSI17.Tag = "17"
        Me.txtSI17.Text = "締3"
        Me.txtSI17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI17.Visible = False
        '
        'txtSI18
        '
        Me.txtSI18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI18.Location = New System.Drawing.Point(734, 193)
        Me.txtSI18.Name = "txtSI18"
        Me.txtSI18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI18.NnsDecimal = 0
        Me.txtSI18.NnsDefault = ""
        Me.txtSI18.NnsErrValue = False
        Me.txtSI18.NnsExitCheck = True
        Me.txtSI18.NnsFormat = ""
        Me.txtSI18.NnsMaxByte = 2
        Me.txtSI18.NnsMaxValue = CType(99, Decimal)
        Me.txtSI18.NnsMinValue = CType(0, Decimal)
        Me.txtSI18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI18.NnsMsg = ""
        Me.txtSI18.NnsNextFocus = True
        Me.txtSI18.NnsOnlyChar = ""
        Me.txtSI18.NnsSelAll = True
        Me.txtSI18.Nnsﾏｲﾅｽ = False
        Me.txtSI18.Size = New System.Drawing.Size(30, 22)
        Me.txtSI18.TabIndex = 29
        Me.txtSI18.Tag = "18"
        Me.txtSI18.Text = "締4"
        Me.txtSI18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI18.Visible = False
        '
        'txtSI19
        '
        Me.txtSI19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI19.Location = New System.Drawing.Point(776, 193)
        Me.txtSI19.Name = "txtSI19"
        Me.txtSI19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI19.NnsDecimal = 0
        Me.txtSI19.NnsDefault = ""
        Me.txtSI19.NnsErrValue = False
        Me.txtSI19.NnsExitCheck = True
        Me.txtSI19.NnsFormat = ""
        Me.txtSI19.NnsMaxByte = 2
        Me.txtSI19.NnsMaxValue = CType(99, Decimal)
        Me.txtSI19.NnsMinValue = CType(0, Decimal)
        Me.txtSI19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI19.NnsMsg = ""
        Me.txtSI19.NnsNextFocus = True
        Me.txtSI19.NnsOnlyChar = ""
        Me.txtSI19.NnsSelAll = True
        Me.txtSI19.Nnsﾏｲﾅｽ = False
        Me.txtSI19.Size = New System.Drawing.Size(30, 22)
        Me.txtSI19.TabIndex = 30
        Me.txtSI19.Tag = "19"
        Me.txtSI19.Text = "締5"
        Me.txtSI19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI19.Visible = False
        '
        'txtSI20
        '
        Me.txtSI20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI20.Location = New System.Drawing.Point(818, 193)
        Me.txtSI20.Name = "txtSI20"
        Me.txtSI20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI20.NnsDecimal = 0
        Me.txtSI20.NnsDefault = ""
        Me.txtSI20.NnsErrValue = False
        Me.txtSI20.NnsExitCheck = True
        Me.txtSI20.NnsFormat = ""
        Me.txtSI20.NnsMaxByte = 2
        Me.txtSI20.NnsMaxValue = CType(99, Decimal)
        Me.txtSI20.NnsMinValue = CType(0, Decimal)
        Me.txtSI20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI20.NnsMsg = ""
        Me.txtSI20.NnsNextFocus = True
        Me.txtSI20.NnsOnlyChar = ""
        Me.txtSI20.NnsSelAll = True
        Me.txtSI20.Nnsﾏｲﾅｽ = False
        Me.txtSI20.Size = New System.Drawing.Size(30, 22)
        Me.txtSI20.TabIndex = 31
        Me.txtSI20.Tag = "20"
        Me.txtSI20.Text = "締6"
        Me.txtSI20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI20.Visible = False
        '
        'lbl2SI24
        '
        Me.lbl2SI24.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI24.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI24.Location = New System.Drawing.Point(650, 168)
        Me.lbl2SI24.Name = "lbl2SI24"
        Me.lbl2SI24.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI24.TabIndex = 40
        Me.lbl2SI24.Text = "0.切捨　1.切上　2：四捨五入"
        Me.lbl2SI24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI24.Visible = False
        '
        'lbl2SI23
        '
        Me.lbl2SI23.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI23.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI23.Location = New System.Drawing.Point(650, 143)
        Me.lbl2SI23.Name = "lbl2SI23"
        Me.lbl2SI23.Size = New System.Drawing.Size(211, 22)
        Me.lbl2SI23.TabIndex = 57
        Me.lbl2SI23.Text = "0.請求単位　1.伝票単位　2：手計算"
        Me.lbl2SI23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI23.Visible = False
        '
        'txtSI56
        '
        Me.txtSI56.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI56.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI56.Location = New System.Drawing.Point(672, 476)
        Me.txtSI56.MaxLength = 3
        Me.txtSI56.Name = "txtSI56"
        Me.txtSI56.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI56.NnsDecimal = 0
        Me.txtSI56.NnsDefault = ""
        Me.txtSI56.NnsErrValue = False
        Me.txtSI56.NnsExitCheck = True
        Me.txtSI56.NnsFormat = ""
        Me.txtSI56.NnsMaxByte = 3
        Me.txtSI56.NnsMaxValue = CType(999, Decimal)
        Me.txtSI56.NnsMinValue = CType(0, Decimal)
        Me.txtSI56.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI56.NnsMsg = ""
        Me.txtSI56.NnsNextFocus = True
        Me.txtSI56.NnsOnlyChar = ""
        Me.txtSI56.NnsSelAll = True
        Me.txtSI56.Nnsﾏｲﾅｽ = False
        Me.txtSI56.Size = New System.Drawing.Size(45, 22)
        Me.txtSI56.TabIndex = 56
        Me.txtSI56.Tag = "55"
        Me.txtSI56.Text = "n7"
        Me.txtSI56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSI56.Visible = False
        '
        'lblSI56
        '
        Me.lblSI56.BackColor = System.Drawing.Color.Transparent
        Me.lblSI56.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI56.Location = New System.Drawing.Point(512, 475)
        Me.lblSI56.Name = "lblSI56"
        Me.lblSI56.Size = New System.Drawing.Size(152, 22)
        Me.lblSI56.TabIndex = 59
        Me.lblSI56.Text = "発注伝票行数："
        Me.lblSI56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI56.Visible = False
        '
        'lbl2SI14
        '
        Me.lbl2SI14.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI14.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI14.Location = New System.Drawing.Point(650, 111)
        Me.lbl2SI14.Name = "lbl2SI14"
        Me.lbl2SI14.Size = New System.Drawing.Size(46, 29)
        Me.lbl2SI14.TabIndex = 60
        Me.lbl2SI14.Text = "1.内税"
        Me.lbl2SI14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI14.Visible = False
        '
        'lbl2SI35
        '
        Me.lbl2SI35.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI35.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI35.Location = New System.Drawing.Point(854, 222)
        Me.lbl2SI35.Name = "lbl2SI35"
        Me.lbl2SI35.Size = New System.Drawing.Size(76, 22)
        Me.lbl2SI35.TabIndex = 61
        Me.lbl2SI35.Text = "1.発注しない"
        Me.lbl2SI35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI35.Visible = False
        '
        'lbl2SI40
        '
        Me.lbl2SI40.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI40.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI40.Location = New System.Drawing.Point(637, 277)
        Me.lbl2SI40.Name = "lbl2SI40"
        Me.lbl2SI40.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI40.TabIndex = 62
        Me.lbl2SI40.Text = "1.発注書を和暦で印字"
        Me.lbl2SI40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI40.Visible = False
        '
        'lbl2SI41
        '
        Me.lbl2SI41.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI41.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI41.Location = New System.Drawing.Point(919, 276)
        Me.lbl2SI41.Name = "lbl2SI41"
        Me.lbl2SI41.Size = New System.Drawing.Size(141, 22)
        Me.lbl2SI41.TabIndex = 63
        Me.lbl2SI41.Text = "1.自動発注"
        Me.lbl2SI41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI41.Visible = False
        '
        'lblＮｻｲｸﾙ
        '
        Me.lblＮｻｲｸﾙ.BackColor = System.Drawing.Color.Transparent
        Me.lblＮｻｲｸﾙ.ForeColor = System.Drawing.Color.Gray
        Me.lblＮｻｲｸﾙ.Location = New System.Drawing.Point(600, 393)
        Me.lblＮｻｲｸﾙ.Name = "lblＮｻｲｸﾙ"
        Me.lblＮｻｲｸﾙ.Size = New System.Drawing.Size(164, 16)
        Me.lblＮｻｲｸﾙ.TabIndex = 64
        Me.lblＮｻｲｸﾙ.Text = " 0.納品日でない　1.納品日"
        Me.lblＮｻｲｸﾙ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblＮｻｲｸﾙ.Visible = False
        '
        'txtSI30
        '
        Me.txtSI30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI30.Location = New System.Drawing.Point(398, 411)
        Me.txtSI30.MaxLength = 6
        Me.txtSI30.Name = "txtSI30"
        Me.txtSI30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI30.NnsDecimal = 0
        Me.txtSI30.NnsDefault = ""
        Me.txtSI30.NnsErrValue = False
        Me.txtSI30.NnsExitCheck = True
        Me.txtSI30.NnsFormat = ""
        Me.txtSI30.NnsMaxByte = 10
        Me.txtSI30.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtSI30.NnsMinValue = CType(0, Decimal)
        Me.txtSI30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI30.NnsMsg = "入力は 1-999999　です。"
        Me.txtSI30.NnsNextFocus = True
        Me.txtSI30.NnsOnlyChar = ""
        Me.txtSI30.NnsSelAll = True
        Me.txtSI30.Nnsﾏｲﾅｽ = False
        Me.txtSI30.Size = New System.Drawing.Size(101, 22)
        Me.txtSI30.TabIndex = 18
        Me.txtSI30.Tag = "30"
        Me.txtSI30.Text = "1234567890"
        Me.txtSI30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI30.Visible = False
        '
        'lblCYOUAINM
        '
        Me.lblCYOUAINM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCYOUAINM.ForeColor = System.Drawing.Color.Gray
        Me.lblCYOUAINM.Location = New System.Drawing.Point(500, 504)
        Me.lblCYOUAINM.Name = "lblCYOUAINM"
        Me.lblCYOUAINM.Size = New System.Drawing.Size(220, 22)
        Me.lblCYOUAINM.TabIndex = 66
        Me.lblCYOUAINM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCYOUAINM.Visible = False
        '
        'lblCYOUAI
        '
        Me.lblCYOUAI.BackColor = System.Drawing.Color.Transparent
        Me.lblCYOUAI.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCYOUAI.Location = New System.Drawing.Point(276, 504)
        Me.lblCYOUAI.Name = "lblCYOUAI"
        Me.lblCYOUAI.Size = New System.Drawing.Size(152, 22)
        Me.lblCYOUAI.TabIndex = 65
        Me.lblCYOUAI.Text = "帳合先*:"
        Me.lblCYOUAI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblCYOUAI.Visible = False
        '
        'txtCYOUAICD
        '
        Me.txtCYOUAICD.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCYOUAICD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCYOUAICD.HideSelection = False
        Me.txtCYOUAICD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCYOUAICD.Location = New System.Drawing.Point(436, 504)
        Me.txtCYOUAICD.MaxLength = 6
        Me.txtCYOUAICD.Name = "txtCYOUAICD"
        Me.txtCYOUAICD.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtCYOUAICD.NnsDecimal = 0
        Me.txtCYOUAICD.NnsDefault = ""
        Me.txtCYOUAICD.NnsErrValue = False
        Me.txtCYOUAICD.NnsExitCheck = True
        Me.txtCYOUAICD.NnsFormat = ""
        Me.txtCYOUAICD.NnsMaxByte = 6
        Me.txtCYOUAICD.NnsMaxValue = CType(999999, Decimal)
        Me.txtCYOUAICD.NnsMinValue = CType(0, Decimal)
        Me.txtCYOUAICD.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtCYOUAICD.NnsMsg = "入力は 0-999999 です。"
        Me.txtCYOUAICD.NnsNextFocus = True
        Me.txtCYOUAICD.NnsOnlyChar = ""
        Me.txtCYOUAICD.NnsSelAll = True
        Me.txtCYOUAICD.Nnsﾏｲﾅｽ = False
        Me.txtCYOUAICD.Size = New System.Drawing.Size(60, 22)
        Me.txtCYOUAICD.TabIndex = 67
        Me.txtCYOUAICD.Tag = "2"
        Me.txtCYOUAICD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCYOUAICD.Visible = False
        '
        'txtSI63
        '
        Me.txtSI63.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI63.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI63.Location = New System.Drawing.Point(712, 531)
        Me.txtSI63.Name = "txtSI63"
        Me.txtSI63.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI63.NnsDecimal = 0
        Me.txtSI63.NnsDefault = ""
        Me.txtSI63.NnsErrValue = False
        Me.txtSI63.NnsExitCheck = True
        Me.txtSI63.NnsFormat = ""
        Me.txtSI63.NnsMaxByte = 3
        Me.txtSI63.NnsMaxValue = CType(999, Decimal)
        Me.txtSI63.NnsMinValue = CType(0, Decimal)
        Me.txtSI63.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI63.NnsMsg = ""
        Me.txtSI63.NnsNextFocus = True
        Me.txtSI63.NnsOnlyChar = ""
        Me.txtSI63.NnsSelAll = True
        Me.txtSI63.Nnsﾏｲﾅｽ = False
        Me.txtSI63.Size = New System.Drawing.Size(36, 22)
        Me.txtSI63.TabIndex = 73
        Me.txtSI63.Tag = "63"
        Me.txtSI63.Text = "999"
        Me.txtSI63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI63.Visible = False
        '
        'txtSI62
        '
        Me.txtSI62.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI62.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI62.Location = New System.Drawing.Point(670, 531)
        Me.txtSI62.Name = "txtSI62"
        Me.txtSI62.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI62.NnsDecimal = 0
        Me.txtSI62.NnsDefault = ""
        Me.txtSI62.NnsErrValue = False
        Me.txtSI62.NnsExitCheck = True
        Me.txtSI62.NnsFormat = ""
        Me.txtSI62.NnsMaxByte = 3
        Me.txtSI62.NnsMaxValue = CType(999, Decimal)
        Me.txtSI62.NnsMinValue = CType(0, Decimal)
        Me.txtSI62.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI62.NnsMsg = ""
        Me.txtSI62.NnsNextFocus = True
        Me.txtSI62.NnsOnlyChar = ""
        Me.txtSI62.NnsSelAll = True
        Me.txtSI62.Nnsﾏｲﾅｽ = False
        Me.txtSI62.Size = New System.Drawing.Size(38, 22)
        Me.txtSI62.TabIndex = 72
        Me.txtSI62.Tag = "62"
        Me.txtSI62.Text = "999"
        Me.txtSI62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI62.Visible = False
        '
        'txtSI61
        '
        Me.txtSI61.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI61.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI61.Location = New System.Drawing.Point(628, 531)
        Me.txtSI61.Name = "txtSI61"
        Me.txtSI61.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI61.NnsDecimal = 0
        Me.txtSI61.NnsDefault = ""
        Me.txtSI61.NnsErrValue = False
        Me.txtSI61.NnsExitCheck = True
        Me.txtSI61.NnsFormat = ""
        Me.txtSI61.NnsMaxByte = 3
        Me.txtSI61.NnsMaxValue = CType(999, Decimal)
        Me.txtSI61.NnsMinValue = CType(0, Decimal)
        Me.txtSI61.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI61.NnsMsg = ""
        Me.txtSI61.NnsNextFocus = True
        Me.txtSI61.NnsOnlyChar = ""
        Me.txtSI61.NnsSelAll = True
        Me.txtSI61.Nnsﾏｲﾅｽ = False
        Me.txtSI61.Size = New System.Drawing.Size(36, 22)
        Me.txtSI61.TabIndex = 71
        Me.txtSI61.Tag = "61"
        Me.txtSI61.Text = "999"
        Me.txtSI61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI61.Visible = False
        '
        'txtSI60
        '
        Me.txtSI60.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI60.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI60.Location = New System.Drawing.Point(586, 531)
        Me.txtSI60.Name = "txtSI60"
        Me.txtSI60.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI60.NnsDecimal = 0
        Me.txtSI60.NnsDefault = ""
        Me.txtSI60.NnsErrValue = False
        Me.txtSI60.NnsExitCheck = True
        Me.txtSI60.NnsFormat = ""
        Me.txtSI60.NnsMaxByte = 3
        Me.txtSI60.NnsMaxValue = CType(999, Decimal)
        Me.txtSI60.NnsMinValue = CType(0, Decimal)
        Me.txtSI60.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI60.NnsMsg = ""
        Me.txtSI60.NnsNextFocus = True
        Me.txtSI60.NnsOnlyChar = ""
        Me.txtSI60.NnsSelAll = True
        Me.txtSI60.Nnsﾏｲﾅｽ = False
        Me.txtSI60.Size = New System.Drawing.Size(38, 22)
        Me.txtSI60.TabIndex = 70
        Me.txtSI60.Tag = "60"
        Me.txtSI60.Text = "999"
        Me.txtSI60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI60.Visible = False
        '
        'txtSI59
        '
        Me.txtSI59.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI59.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI59.Location = New System.Drawing.Point(544, 531)
        Me.txtSI59.Name = "txtSI59"
        Me.txtSI59.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI59.NnsDecimal = 0
        Me.txtSI59.NnsDefault = ""
        Me.txtSI59.NnsErrValue = False
        Me.txtSI59.NnsExitCheck = True
        Me.txtSI59.NnsFormat = ""
        Me.txtSI59.NnsMaxByte = 3
        Me.txtSI59.NnsMaxValue = CType(999, Decimal)
        Me.txtSI59.NnsMinValue = CType(0, Decimal)
        Me.txtSI59.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI59.NnsMsg = ""
        Me.txtSI59.NnsNextFocus = True
        Me.txtSI59.NnsOnlyChar = ""
        Me.txtSI59.NnsSelAll = True
        Me.txtSI59.Nnsﾏｲﾅｽ = False
        Me.txtSI59.Size = New System.Drawing.Size(36, 22)
        Me.txtSI59.TabIndex = 69
        Me.txtSI59.Tag = "59"
        Me.txtSI59.Text = "999"
        Me.txtSI59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI59.Visible = False
        '
        'txtSI58
        '
        Me.txtSI58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI58.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI58.Location = New System.Drawing.Point(500, 531)
        Me.txtSI58.Name = "txtSI58"
        Me.txtSI58.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI58.NnsDecimal = 0
        Me.txtSI58.NnsDefault = ""
        Me.txtSI58.NnsErrValue = False
        Me.txtSI58.NnsExitCheck = True
        Me.txtSI58.NnsFormat = ""
        Me.txtSI58.NnsMaxByte = 3
        Me.txtSI58.NnsMaxValue = CType(999, Decimal)
        Me.txtSI58.NnsMinValue = CType(0, Decimal)
        Me.txtSI58.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER
        Me.txtSI58.NnsMsg = ""
        Me.txtSI58.NnsNextFocus = True
        Me.txtSI58.NnsOnlyChar = ""
        Me.txtSI58.NnsSelAll = True
        Me.txtSI58.Nnsﾏｲﾅｽ = False
        Me.txtSI58.Size = New System.Drawing.Size(36, 22)
        Me.txtSI58.TabIndex = 68
        Me.txtSI58.Tag = "58"
        Me.txtSI58.Text = "999"
        Me.txtSI58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI58.Visible = False
        '
        'lbl2SI58
        '
        Me.lbl2SI58.BackColor = System.Drawing.Color.Transparent
        Me.lbl2SI58.ForeColor = System.Drawing.Color.Gray
        Me.lbl2SI58.Location = New System.Drawing.Point(752, 532)
        Me.lbl2SI58.Name = "lbl2SI58"
        Me.lbl2SI58.Size = New System.Drawing.Size(96, 22)
        Me.lbl2SI58.TabIndex = 74
        Me.lbl2SI58.Text = "199：来月の月末　"
        Me.lbl2SI58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl2SI58.Visible = False
        '
        'lblSI58
        '
        Me.lblSI58.BackColor = System.Drawing.Color.Transparent
        Me.lblSI58.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI58.Location = New System.Drawing.Point(340, 528)
        Me.lblSI58.Name = "lblSI58"
        Me.lblSI58.Size = New System.Drawing.Size(152, 22)
        Me.lblSI58.TabIndex = 75
        Me.lblSI58.Text = "支払予定１："
        Me.lblSI58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI58.Visible = False
        '
        'txtSI64
        '
        Me.txtSI64.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI64.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI64.Location = New System.Drawing.Point(916, 476)
        Me.txtSI64.Name = "txtSI64"
        Me.txtSI64.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI64.NnsDecimal = 0
        Me.txtSI64.NnsDefault = ""
        Me.txtSI64.NnsErrValue = False
        Me.txtSI64.NnsExitCheck = True
        Me.txtSI64.NnsFormat = ""
        Me.txtSI64.NnsMaxByte = 10
        Me.txtSI64.NnsMaxValue = CType(99999999, Decimal)
        Me.txtSI64.NnsMinValue = CType(0, Decimal)
        Me.txtSI64.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DACY
        Me.txtSI64.NnsMsg = "入力は 日付　です。"
        Me.txtSI64.NnsNextFocus = True
        Me.txtSI64.NnsOnlyChar = ""
        Me.txtSI64.NnsSelAll = True
        Me.txtSI64.Nnsﾏｲﾅｽ = False
        Me.txtSI64.Size = New System.Drawing.Size(88, 22)
        Me.txtSI64.TabIndex = 77
        Me.txtSI64.Tag = "38"
        Me.txtSI64.Text = "9999/99/99"
        Me.txtSI64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI64.Visible = False
        '
        'lblSI64
        '
        Me.lblSI64.BackColor = System.Drawing.Color.Transparent
        Me.lblSI64.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI64.Location = New System.Drawing.Point(764, 476)
        Me.lblSI64.Name = "lblSI64"
        Me.lblSI64.Size = New System.Drawing.Size(152, 22)
        Me.lblSI64.TabIndex = 76
        Me.lblSI64.Text = "値引期間(Start)："
        Me.lblSI64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI64.Visible = False
        '
        'txtSI65
        '
        Me.txtSI65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSI65.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSI65.Location = New System.Drawing.Point(916, 500)
        Me.txtSI65.Name = "txtSI65"
        Me.txtSI65.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.EisuKana
        Me.txtSI65.NnsDecimal = 0
        Me.txtSI65.NnsDefault = ""
        Me.txtSI65.NnsErrValue = False
        Me.txtSI65.NnsExitCheck = True
        Me.txtSI65.NnsFormat = ""
        Me.txtSI65.NnsMaxByte = 10
        Me.txtSI65.NnsMaxValue = CType(99999999, Decimal)
        Me.txtSI65.NnsMinValue = CType(0, Decimal)
        Me.txtSI65.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DACY
        Me.txtSI65.NnsMsg = "入力は 日付　です。"
        Me.txtSI65.NnsNextFocus = True
        Me.txtSI65.NnsOnlyChar = ""
        Me.txtSI65.NnsSelAll = True
        Me.txtSI65.Nnsﾏｲﾅｽ = False
        Me.txtSI65.Size = New System.Drawing.Size(88, 22)
        Me.txtSI65.TabIndex = 79
        Me.txtSI65.Tag = "38"
        Me.txtSI65.Text = "1234/56/78"
        Me.txtSI65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSI65.Visible = False
        '
        'lblSI65
        '
        Me.lblSI65.BackColor = System.Drawing.Color.Transparent
        Me.lblSI65.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSI65.Location = New System.Drawing.Point(764, 500)
        Me.lblSI65.Name = "lblSI65"
        Me.lblSI65.Size = New System.Drawing.Size(152, 22)
        Me.lblSI65.TabIndex = 78
        Me.lblSI65.Text = "値引期間(End)  ："
        Me.lblSI65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSI65.Visible = False
        '
        'mFrmMT1208
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtSI65)
        Me.Controls.Add(Me.lblSI65)
        Me.Controls.Add(Me.txtSI64)
        Me.Controls.Add(Me.lblSI64)
        Me.Controls.Add(Me.txtSI63)
        Me.Controls.Add(Me.txtSI62)
        Me.Controls.Add(Me.txtSI61)
        Me.Controls.Add(Me.txtSI60)
        Me.Controls.Add(Me.txtSI59)
        Me.Controls.Add(Me.txtSI58)
        Me.Controls.Add(Me.lbl2SI58)
        Me.Controls.Add(Me.lblSI58)
        Me.Controls.Add(Me.lblCYOUAINM)
        Me.Controls.Add(Me.lblCYOUAI)
        Me.Controls.Add(Me.txtCYOUAICD)
        Me.Controls.Add(Me.txtSI30)
        Me.Controls.Add(Me.lbl2SI40)
        Me.Controls.Add(Me.lbl2SI36)
        Me.Controls.Add(Me.lbl2SI41)
        Me.Controls.Add(Me.lbl2SI14)
        Me.Controls.Add(Me.lblSI56)
        Me.Controls.Add(Me.txtSI56)
        Me.Controls.Add(Me.txtSI6)
        Me.Controls.Add(Me.lbl2SI23)
        Me.Controls.Add(Me.txtSI20)
        Me.Controls.Add(Me.txtSI19)
        Me.Controls.Add(Me.txtSI18)
        Me.Controls.Add(Me.txtSI17)
        Me.Controls.Add(Me.txtSI16)
        Me.Controls.Add(Me.txtSI21)
        Me.Controls.Add(Me.txtSI38)
        Me.Controls.Add(Me.txtSI37)
        Me.Controls.Add(Me.txtSI13)
        Me.Controls.Add(Me.txtSI49)
        Me.Controls.Add(Me.txtSI42)
        Me.Controls.Add(Me.txtSI39)
        Me.Controls.Add(Me.txtSI35)
        Me.Controls.Add(Me.txtSI15)
        Me.Controls.Add(Me.txtSI24)
        Me.Controls.Add(Me.txtSI23)
        Me.Controls.Add(Me.txtSI14)
        Me.Controls.Add(Me.txtSI36)
        Me.Controls.Add(Me.txtSI22)
        Me.Controls.Add(Me.txtSI41)
        Me.Controls.Add(Me.txtSI40)
        Me.Controls.Add(Me.txtKANA)
        Me.Controls.Add(Me.lblSI38)
        Me.Controls.Add(Me.lblSI37)
        Me.Controls.Add(Me.lblT7)
        Me.Controls.Add(Me.lblT6)
        Me.Controls.Add(Me.lblT5)
        Me.Controls.Add(Me.lblT4)
        Me.Controls.Add(Me.lblT3)
        Me.Controls.Add(Me.lblT2)
        Me.Controls.Add(Me.lblT1)
        Me.Controls.Add(Me.lblSI41)
        Me.Controls.Add(Me.txtSI55)
        Me.Controls.Add(Me.txtSI45)
        Me.Controls.Add(Me.txtSI54)
        Me.Controls.Add(Me.txtSI44)
        Me.Controls.Add(Me.txtSI34)
        Me.Controls.Add(Me.txtSI50)
        Me.Controls.Add(Me.txtSI30_11)
        Me.Controls.Add(Me.txtSI53)
        Me.Controls.Add(Me.txtSI43)
        Me.Controls.Add(Me.txtSI29)
        Me.Controls.Add(Me.txtSI33)
        Me.Controls.Add(Me.txtSI48)
        Me.Controls.Add(Me.txtSI25)
        Me.Controls.Add(Me.txtSI52)
        Me.Controls.Add(Me.txtSI28)
        Me.Controls.Add(Me.txtSI32)
        Me.Controls.Add(Me.txtSI47)
        Me.Controls.Add(Me.txtSI51)
        Me.Controls.Add(Me.txtSI27)
        Me.Controls.Add(Me.txtSI31)
        Me.Controls.Add(Me.txtSI46)
        Me.Controls.Add(Me.txtSI26)
        Me.Controls.Add(Me.lblSI34)
        Me.Controls.Add(Me.lblSI33)
        Me.Controls.Add(Me.lblPRMFLG)
        Me.Controls.Add(Me.lblSI32)
        Me.Controls.Add(Me.lbl2SI29)
        Me.Controls.Add(Me.lblSｻｲｸﾙ)
        Me.Controls.Add(Me.lbl2SI24)
        Me.Controls.Add(Me.lbl2SI15)
        Me.Controls.Add(Me.lblSI31)
        Me.Controls.Add(Me.lblSI30)
        Me.Controls.Add(Me.lblSI29)
        Me.Controls.Add(Me.lblSI28)
        Me.Controls.Add(Me.lblSI26)
        Me.Controls.Add(Me.lblSI11)
        Me.Controls.Add(Me.txtSI12)
        Me.Controls.Add(Me.lblSI10)
        Me.Controls.Add(Me.txtSI11)
        Me.Controls.Add(Me.lblSI9)
        Me.Controls.Add(Me.txtSI10)
        Me.Controls.Add(Me.lblSI8)
        Me.Controls.Add(Me.txtSI9)
        Me.Controls.Add(Me.lblSI7)
        Me.Controls.Add(Me.txtSI8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSI7)
        Me.Controls.Add(Me.lblKANA)
        Me.Controls.Add(Me.txtSI5)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lbl2LEVELNO)
        Me.Controls.Add(Me.lbl2CD)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.lblSI6)
        Me.Controls.Add(Me.lblSI5)
        Me.Controls.Add(Me.lblNM)
        Me.Controls.Add(Me.txtNM)
        Me.Controls.Add(Me.lblCD)
        Me.Controls.Add(Me.txtCD)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.lblSI42)
        Me.Controls.Add(Me.lblSI49)
        Me.Controls.Add(Me.lblSI13)
        Me.Controls.Add(Me.lbl2SI35)
        Me.Controls.Add(Me.lblＮｻｲｸﾙ)
        Me.Controls.Add(Me.lblSI40)
        Me.Controls.Add(Me.lblSI36)
        Me.Controls.Add(Me.lblSI24)
        Me.Controls.Add(Me.lblSI14)
        Me.Controls.Add(Me.lblSI23)
        Me.Controls.Add(Me.lblSI15)
        Me.Controls.Add(Me.lblSI21)
        Me.Controls.Add(Me.lblSI12)
        Me.Controls.Add(Me.lblSI22)
        Me.Controls.Add(Me.lblSI35)
        Me.Controls.Add(Me.lblSI39)
        Me.KeyPreview = True
        Me.Name = "mFrmMT1208"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "MTメンテナンス"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
