Partial Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent名称店舗１テンダー()
        '
        'lbl年月日５Note
        '
        Me.lbl年月日５Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日５Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日５Note.Location = New System.Drawing.Point(796, 572)
        Me.lbl年月日５Note.Name = "lbl年月日５Note"
        Me.lbl年月日５Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月日５Note.TabIndex = 493
        Me.lbl年月日５Note.Text = "　"
        Me.lbl年月日５Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日５Note.Visible = False
        '
        'txt年月日５To
        '
        Me.txt年月日５To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日５To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日５To.Location = New System.Drawing.Point(828, 572)
        Me.txt年月日５To.MaxLength = 8
        Me.txt年月日５To.Name = "txt年月日５To"
        Me.txt年月日５To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt年月日５To.NnsDecimal = 0
        Me.txt年月日５To.NnsDefault = ""
        Me.txt年月日５To.NnsErrValue = False
        Me.txt年月日５To.NnsExitCheck = True
        Me.txt年月日５To.NnsFormat = "0000/00/00"
        Me.txt年月日５To.NnsMaxByte = 8
        Me.txt年月日５To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日５To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日５To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日５To.NnsMsg = "入力は 日付 です。"
        Me.txt年月日５To.NnsNextFocus = True
        Me.txt年月日５To.NnsOnlyChar = ""
        Me.txt年月日５To.NnsSelAll = True
        Me.txt年月日５To.Nnsﾏｲﾅｽ = False
        Me.txt年月日５To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日５To.TabIndex = 494
        Me.txt年月日５To.Tag = "48"
        Me.txt年月日５To.Text = "12345678901234"
        Me.txt年月日５To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日５To.Visible = False
        '
        'txt年月日５From
        '
        Me.txt年月日５From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日５From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日５From.Location = New System.Drawing.Point(828, 556)
        Me.txt年月日５From.MaxLength = 8
        Me.txt年月日５From.Name = "txt年月日５From"
        Me.txt年月日５From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt年月日５From.NnsDecimal = 0
        Me.txt年月日５From.NnsDefault = ""
        Me.txt年月日５From.NnsErrValue = False
        Me.txt年月日５From.NnsExitCheck = True
        Me.txt年月日５From.NnsFormat = "0000/00/00"
        Me.txt年月日５From.NnsMaxByte = 8
        Me.txt年月日５From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日５From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日５From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日５From.NnsMsg = "入力は 日付 です。"
        Me.txt年月日５From.NnsNextFocus = True
        Me.txt年月日５From.NnsOnlyChar = ""
        Me.txt年月日５From.NnsSelAll = True
        Me.txt年月日５From.Nnsﾏｲﾅｽ = False
        Me.txt年月日５From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日５From.TabIndex = 495
        Me.txt年月日５From.Tag = "47"
        Me.txt年月日５From.Text = "12345678901234"
        Me.txt年月日５From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日５From.Visible = False
        '
        'cbo年月日５From
        '
        Me.cbo年月日５From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日５From.FormattingEnabled = True
        Me.cbo年月日５From.IntegralHeight = False
        Me.cbo年月日５From.Location = New System.Drawing.Point(960, 580)
        Me.cbo年月日５From.Name = "cbo年月日５From"
        Me.cbo年月日５From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日５From.TabIndex = 496
        Me.cbo年月日５From.TabStop = False
        Me.cbo年月日５From.Tag = "47"
        Me.cbo年月日５From.Visible = False
        '
        'cbo年月日５To
        '
        Me.cbo年月日５To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日５To.FormattingEnabled = True
        Me.cbo年月日５To.IntegralHeight = False
        Me.cbo年月日５To.Location = New System.Drawing.Point(984, 576)
        Me.cbo年月日５To.Name = "cbo年月日５To"
        Me.cbo年月日５To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日５To.TabIndex = 497
        Me.cbo年月日５To.TabStop = False
        Me.cbo年月日５To.Tag = "48"
        Me.cbo年月日５To.Visible = False
        '
        'lbl年月日５NmTo
        '
        Me.lbl年月日５NmTo.AutoEllipsis = True
        Me.lbl年月日５NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日５NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日５NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日５NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日５NmTo.Location = New System.Drawing.Point(824, 548)
        Me.lbl年月日５NmTo.Name = "lbl年月日５NmTo"
        Me.lbl年月日５NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日５NmTo.TabIndex = 498
        Me.lbl年月日５NmTo.Text = "　"
        Me.lbl年月日５NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日５NmTo.Visible = False
        '
        'lbl年月日５NmFrom
        '
        Me.lbl年月日５NmFrom.AutoEllipsis = True
        Me.lbl年月日５NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日５NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日５NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日５NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日５NmFrom.Location = New System.Drawing.Point(844, 568)
        Me.lbl年月日５NmFrom.Name = "lbl年月日５NmFrom"
        Me.lbl年月日５NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日５NmFrom.TabIndex = 499
        Me.lbl年月日５NmFrom.Text = "　"
        Me.lbl年月日５NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日５NmFrom.Visible = False
        '
        'lbl年月日５
        '
        Me.lbl年月日５.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日５.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日５.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日５.Location = New System.Drawing.Point(884, 556)
        Me.lbl年月日５.Name = "lbl年月日５"
        Me.lbl年月日５.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月日５.TabIndex = 500
        Me.lbl年月日５.Tag = "3"
        Me.lbl年月日５.Text = "年月日５:"
        Me.lbl年月日５.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月日５.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(808, 580)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 28)
        Me.Label1.TabIndex = 501
        Me.Label1.Text = "～～"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'lbl年月日５から
        '
        Me.lbl年月日５から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日５から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日５から.Enabled = False
        Me.lbl年月日５から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日５から.Location = New System.Drawing.Point(784, 580)
        Me.lbl年月日５から.Name = "lbl年月日５から"
        Me.lbl年月日５から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月日５から.TabIndex = 502
        Me.lbl年月日５から.Text = "～～"
        Me.lbl年月日５から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月日５から.Visible = False
        '
        'Cbo商品From
        '
        Me.Cbo商品From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cbo商品From.FormattingEnabled = True
        Me.Cbo商品From.IntegralHeight = False
        Me.Cbo商品From.Location = New System.Drawing.Point(992, 140)
        Me.Cbo商品From.Name = "Cbo商品From"
        Me.Cbo商品From.Size = New System.Drawing.Size(20, 28)
        Me.Cbo商品From.TabIndex = 503
        Me.Cbo商品From.TabStop = False
        Me.Cbo商品From.Visible = False
        '
        'txtカラー名称To
        '
        Me.txtカラー名称To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtカラー名称To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtカラー名称To.Location = New System.Drawing.Point(276, 608)
        Me.txtカラー名称To.MaxLength = 9
        Me.txtカラー名称To.Name = "txtカラー名称To"
        Me.txtカラー名称To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtカラー名称To.NnsDecimal = 0
        Me.txtカラー名称To.NnsDefault = ""
        Me.txtカラー名称To.NnsErrValue = False
        Me.txtカラー名称To.NnsExitCheck = True
        Me.txtカラー名称To.NnsFormat = ""
        Me.txtカラー名称To.NnsMaxByte = 15
        Me.txtカラー名称To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtカラー名称To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtカラー名称To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力
        Me.txtカラー名称To.NnsMsg = ""
        Me.txtカラー名称To.NnsNextFocus = True
        Me.txtカラー名称To.NnsOnlyChar = ""
        Me.txtカラー名称To.NnsSelAll = True
        Me.txtカラー名称To.Nnsﾏｲﾅｽ = False
        Me.txtカラー名称To.Size = New System.Drawing.Size(183, 28)
        Me.txtカラー名称To.TabIndex = 505
        Me.txtカラー名称To.Tag = "50"
        Me.txtカラー名称To.Text = "12345678901234"
        Me.txtカラー名称To.Visible = False
        '
        'lblカラー名称から
        '
        Me.lblカラー名称から.BackColor = System.Drawing.Color.Transparent
        Me.lblカラー名称から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラー名称から.Enabled = False
        Me.lblカラー名称から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラー名称から.Location = New System.Drawing.Point(92, 588)
        Me.lblカラー名称から.Name = "lblカラー名称から"
        Me.lblカラー名称から.Size = New System.Drawing.Size(30, 28)
        Me.lblカラー名称から.TabIndex = 507
        Me.lblカラー名称から.Text = "～～"
        Me.lblカラー名称から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblカラー名称から.Visible = False
        '
        'lblカラー名称
        '
        Me.lblカラー名称.BackColor = System.Drawing.Color.Transparent
        Me.lblカラー名称.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラー名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラー名称.Location = New System.Drawing.Point(84, 580)
        Me.lblカラー名称.Name = "lblカラー名称"
        Me.lblカラー名称.Size = New System.Drawing.Size(150, 28)
        Me.lblカラー名称.TabIndex = 506
        Me.lblカラー名称.Tag = "3"
        Me.lblカラー名称.Text = "カラー名称:"
        Me.lblカラー名称.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblカラー名称.Visible = False
        '
        'txtカラー名称From
        '
        Me.txtカラー名称From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtカラー名称From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtカラー名称From.Location = New System.Drawing.Point(268, 596)
        Me.txtカラー名称From.MaxLength = 9
        Me.txtカラー名称From.Name = "txtカラー名称From"
        Me.txtカラー名称From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtカラー名称From.NnsDecimal = 0
        Me.txtカラー名称From.NnsDefault = ""
        Me.txtカラー名称From.NnsErrValue = False
        Me.txtカラー名称From.NnsExitCheck = True
        Me.txtカラー名称From.NnsFormat = "###0"
        Me.txtカラー名称From.NnsMaxByte = 4
        Me.txtカラー名称From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtカラー名称From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtカラー名称From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力
        Me.txtカラー名称From.NnsMsg = ""
        Me.txtカラー名称From.NnsNextFocus = True
        Me.txtカラー名称From.NnsOnlyChar = ""
        Me.txtカラー名称From.NnsSelAll = True
        Me.txtカラー名称From.Nnsﾏｲﾅｽ = False
        Me.txtカラー名称From.Size = New System.Drawing.Size(183, 28)
        Me.txtカラー名称From.TabIndex = 504
        Me.txtカラー名称From.Tag = "49"
        Me.txtカラー名称From.Text = "12345678901234"
        Me.txtカラー名称From.Visible = False
        '
        'txtサイズ名称To
        '
        Me.txtサイズ名称To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtサイズ名称To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtサイズ名称To.Location = New System.Drawing.Point(616, 628)
        Me.txtサイズ名称To.MaxLength = 9
        Me.txtサイズ名称To.Name = "txtサイズ名称To"
        Me.txtサイズ名称To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtサイズ名称To.NnsDecimal = 0
        Me.txtサイズ名称To.NnsDefault = ""
        Me.txtサイズ名称To.NnsErrValue = False
        Me.txtサイズ名称To.NnsExitCheck = True
        Me.txtサイズ名称To.NnsFormat = ""
        Me.txtサイズ名称To.NnsMaxByte = 15
        Me.txtサイズ名称To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtサイズ名称To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtサイズ名称To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力
        Me.txtサイズ名称To.NnsMsg = ""
        Me.txtサイズ名称To.NnsNextFocus = True
        Me.txtサイズ名称To.NnsOnlyChar = ""
        Me.txtサイズ名称To.NnsSelAll = True
        Me.txtサイズ名称To.Nnsﾏｲﾅｽ = False
        Me.txtサイズ名称To.Size = New System.Drawing.Size(183, 28)
        Me.txtサイズ名称To.TabIndex = 509
        Me.txtサイズ名称To.Tag = "52"
        Me.txtサイズ名称To.Text = "12345678901234"
        Me.txtサイズ名称To.Visible = False
        '
        'lblサイズ名称から
        '
        Me.lblサイズ名称から.BackColor = System.Drawing.Color.Transparent
        Me.lblサイズ名称から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ名称から.Enabled = False
        Me.lblサイズ名称から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ名称から.Location = New System.Drawing.Point(468, 624)
        Me.lblサイズ名称から.Name = "lblサイズ名称から"
        Me.lblサイズ名称から.Size = New System.Drawing.Size(30, 28)
        Me.lblサイズ名称から.TabIndex = 511
        Me.lblサイズ名称から.Text = "～～"
        Me.lblサイズ名称から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblサイズ名称から.Visible = False
        '
        'lblサイズ名称
        '
        Me.lblサイズ名称.BackColor = System.Drawing.Color.Transparent
        Me.lblサイズ名称.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ名称.Location = New System.Drawing.Point(460, 616)
        Me.lblサイズ名称.Name = "lblサイズ名称"
        Me.lblサイズ名称.Size = New System.Drawing.Size(150, 28)
        Me.lblサイズ名称.TabIndex = 510
        Me.lblサイズ名称.Tag = "3"
        Me.lblサイズ名称.Text = "サイズ名称:"
        Me.lblサイズ名称.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblサイズ名称.Visible = False
        '
        'txtサイズ名称From
        '
        Me.txtサイズ名称From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtサイズ名称From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtサイズ名称From.Location = New System.Drawing.Point(608, 616)
        Me.txtサイズ名称From.MaxLength = 9
        Me.txtサイズ名称From.Name = "txtサイズ名称From"
        Me.txtサイズ名称From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtサイズ名称From.NnsDecimal = 0
        Me.txtサイズ名称From.NnsDefault = ""
        Me.txtサイズ名称From.NnsErrValue = False
        Me.txtサイズ名称From.NnsExitCheck = True
        Me.txtサイズ名称From.NnsFormat = "###0"
        Me.txtサイズ名称From.NnsMaxByte = 4
        Me.txtサイズ名称From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtサイズ名称From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtサイズ名称From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力
        Me.txtサイズ名称From.NnsMsg = ""
        Me.txtサイズ名称From.NnsNextFocus = True
        Me.txtサイズ名称From.NnsOnlyChar = ""
        Me.txtサイズ名称From.NnsSelAll = True
        Me.txtサイズ名称From.Nnsﾏｲﾅｽ = False
        Me.txtサイズ名称From.Size = New System.Drawing.Size(183, 28)
        Me.txtサイズ名称From.TabIndex = 508
        Me.txtサイズ名称From.Tag = "51"
        Me.txtサイズ名称From.Text = "12345678901234"
        Me.txtサイズ名称From.Visible = False
        '
        'lblカラー名称Note
        '
        Me.lblカラー名称Note.AutoEllipsis = True
        Me.lblカラー名称Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblカラー名称Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラー名称Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblカラー名称Note.Location = New System.Drawing.Point(16, 580)
        Me.lblカラー名称Note.Name = "lblカラー名称Note"
        Me.lblカラー名称Note.Size = New System.Drawing.Size(436, 20)
        Me.lblカラー名称Note.TabIndex = 512
        Me.lblカラー名称Note.Text = "　"
        Me.lblカラー名称Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblカラー名称Note.Visible = False
        '
        'lblサイズ名称Note
        '
        Me.lblサイズ名称Note.AutoEllipsis = True
        Me.lblサイズ名称Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblサイズ名称Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ名称Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblサイズ名称Note.Location = New System.Drawing.Point(520, 616)
        Me.lblサイズ名称Note.Name = "lblサイズ名称Note"
        Me.lblサイズ名称Note.Size = New System.Drawing.Size(436, 20)
        Me.lblサイズ名称Note.TabIndex = 513
        Me.lblサイズ名称Note.Text = "　"
        Me.lblサイズ名称Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblサイズ名称Note.Visible = False
        '
        'cbo店舗１To
        '
        Me.cbo店舗１To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗１To.FormattingEnabled = True
        Me.cbo店舗１To.IntegralHeight = False
        Me.cbo店舗１To.Location = New System.Drawing.Point(24, 688)
        Me.cbo店舗１To.Name = "cbo店舗１To"
        Me.cbo店舗１To.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗１To.TabIndex = 521
        Me.cbo店舗１To.TabStop = False
        Me.cbo店舗１To.Visible = False
        '
        'lbl店舗１NmTo
        '
        Me.lbl店舗１NmTo.AutoEllipsis = True
        Me.lbl店舗１NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗１NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗１NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗１NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗１NmTo.Location = New System.Drawing.Point(12, 660)
        Me.lbl店舗１NmTo.Name = "lbl店舗１NmTo"
        Me.lbl店舗１NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl店舗１NmTo.TabIndex = 519
        Me.lbl店舗１NmTo.Text = "　"
        Me.lbl店舗１NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗１NmTo.Visible = False
        '
        'lbl店舗１NmFrom
        '
        Me.lbl店舗１NmFrom.AutoEllipsis = True
        Me.lbl店舗１NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗１NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗１NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗１NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗１NmFrom.Location = New System.Drawing.Point(8, 652)
        Me.lbl店舗１NmFrom.Name = "lbl店舗１NmFrom"
        Me.lbl店舗１NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl店舗１NmFrom.TabIndex = 518
        Me.lbl店舗１NmFrom.Text = "　"
        Me.lbl店舗１NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗１NmFrom.Visible = False
        '
        'lbl店舗１から
        '
        Me.lbl店舗１から.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗１から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗１から.Enabled = False
        Me.lbl店舗１から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗１から.Location = New System.Drawing.Point(8, 640)
        Me.lbl店舗１から.Name = "lbl店舗１から"
        Me.lbl店舗１から.Size = New System.Drawing.Size(30, 28)
        Me.lbl店舗１から.TabIndex = 517
        Me.lbl店舗１から.Text = "～～"
        Me.lbl店舗１から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗１から.Visible = False
        '
        'txt店舗１From
        '
        Me.txt店舗１From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗１From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗１From.Location = New System.Drawing.Point(20, 668)
        Me.txt店舗１From.MaxLength = 5
        Me.txt店舗１From.Name = "txt店舗１From"
        Me.txt店舗１From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt店舗１From.NnsDecimal = 0
        Me.txt店舗１From.NnsDefault = ""
        Me.txt店舗１From.NnsErrValue = False
        Me.txt店舗１From.NnsExitCheck = True
        Me.txt店舗１From.NnsFormat = "####0"
        Me.txt店舗１From.NnsMaxByte = 5
        Me.txt店舗１From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗１From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗１From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt店舗１From.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗１From.NnsNextFocus = True
        Me.txt店舗１From.NnsOnlyChar = ""
        Me.txt店舗１From.NnsSelAll = True
        Me.txt店舗１From.Nnsﾏｲﾅｽ = False
        Me.txt店舗１From.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗１From.TabIndex = 516
        Me.txt店舗１From.Tag = "53"
        Me.txt店舗１From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗１From.Visible = False
        '
        'lbl店舗１
        '
        Me.lbl店舗１.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗１.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗１.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗１.Location = New System.Drawing.Point(48, 640)
        Me.lbl店舗１.Name = "lbl店舗１"
        Me.lbl店舗１.Size = New System.Drawing.Size(150, 28)
        Me.lbl店舗１.TabIndex = 514
        Me.lbl店舗１.Text = "店舗:"
        Me.lbl店舗１.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl店舗１.Visible = False
        '
        'txt店舗１To
        '
        Me.txt店舗１To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗１To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗１To.Location = New System.Drawing.Point(28, 680)
        Me.txt店舗１To.MaxLength = 5
        Me.txt店舗１To.Name = "txt店舗１To"
        Me.txt店舗１To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt店舗１To.NnsDecimal = 0
        Me.txt店舗１To.NnsDefault = ""
        Me.txt店舗１To.NnsErrValue = False
        Me.txt店舗１To.NnsExitCheck = True
        Me.txt店舗１To.NnsFormat = "####0"
        Me.txt店舗１To.NnsMaxByte = 5
        Me.txt店舗１To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗１To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗１To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt店舗１To.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗１To.NnsNextFocus = True
        Me.txt店舗１To.NnsOnlyChar = ""
        Me.txt店舗１To.NnsSelAll = True
        Me.txt店舗１To.Nnsﾏｲﾅｽ = False
        Me.txt店舗１To.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗１To.TabIndex = 515
        Me.txt店舗１To.Tag = "54"
        Me.txt店舗１To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗１To.Visible = False
        '
        'cbo店舗１from
        '
        Me.cbo店舗１from.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗１from.FormattingEnabled = True
        Me.cbo店舗１from.IntegralHeight = False
        Me.cbo店舗１from.Location = New System.Drawing.Point(8, 668)
        Me.cbo店舗１from.Name = "cbo店舗１from"
        Me.cbo店舗１from.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗１from.TabIndex = 520
        Me.cbo店舗１from.TabStop = False
        Me.cbo店舗１from.Visible = False
        '
        'lbl店舗１Note
        '
        Me.lbl店舗１Note.AutoEllipsis = True
        Me.lbl店舗１Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl店舗１Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗１Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗１Note.Location = New System.Drawing.Point(12, 692)
        Me.lbl店舗１Note.Name = "lbl店舗１Note"
        Me.lbl店舗１Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl店舗１Note.TabIndex = 522
        Me.lbl店舗１Note.Text = "　"
        Me.lbl店舗１Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗１Note.Visible = False
        '
        'txt店舗１Free
        '
        Me.txt店舗１Free.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗１Free.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗１Free.Location = New System.Drawing.Point(24, 618)
        Me.txt店舗１Free.MaxLength = 9
        Me.txt店舗１Free.Name = "txt店舗１Free"
        Me.txt店舗１Free.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt店舗１Free.NnsDecimal = 0
        Me.txt店舗１Free.NnsDefault = ""
        Me.txt店舗１Free.NnsErrValue = False
        Me.txt店舗１Free.NnsExitCheck = True
        Me.txt店舗１Free.NnsFormat = "###0"
        Me.txt店舗１Free.NnsMaxByte = 1
        Me.txt店舗１Free.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt店舗１Free.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗１Free.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt店舗１Free.NnsMsg = "入力は 0-9 です。"
        Me.txt店舗１Free.NnsNextFocus = True
        Me.txt店舗１Free.NnsOnlyChar = ""
        Me.txt店舗１Free.NnsSelAll = True
        Me.txt店舗１Free.Nnsﾏｲﾅｽ = False
        Me.txt店舗１Free.Size = New System.Drawing.Size(25, 28)
        Me.txt店舗１Free.TabIndex = 523
        Me.txt店舗１Free.TabStop = False
        Me.txt店舗１Free.Tag = "36"
        Me.txt店舗１Free.Text = "1"
        Me.txt店舗１Free.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗１Free.Visible = False
        '
        'cboテンダーTo
        '
        Me.cboテンダーTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboテンダーTo.FormattingEnabled = True
        Me.cboテンダーTo.IntegralHeight = False
        Me.cboテンダーTo.Location = New System.Drawing.Point(420, 656)
        Me.cboテンダーTo.Name = "cboテンダーTo"
        Me.cboテンダーTo.Size = New System.Drawing.Size(20, 28)
        Me.cboテンダーTo.TabIndex = 531
        Me.cboテンダーTo.TabStop = False
        Me.cboテンダーTo.Visible = False
        '
        'lblテンダーNmFrom
        '
        Me.lblテンダーNmFrom.AutoEllipsis = True
        Me.lblテンダーNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblテンダーNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblテンダーNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblテンダーNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblテンダーNmFrom.Location = New System.Drawing.Point(552, 680)
        Me.lblテンダーNmFrom.Name = "lblテンダーNmFrom"
        Me.lblテンダーNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblテンダーNmFrom.TabIndex = 529
        Me.lblテンダーNmFrom.Text = "　"
        Me.lblテンダーNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblテンダーNmFrom.Visible = False
        '
        'lblテンダーNmTo
        '
        Me.lblテンダーNmTo.AutoEllipsis = True
        Me.lblテンダーNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblテンダーNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblテンダーNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblテンダーNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblテンダーNmTo.Location = New System.Drawing.Point(524, 688)
        Me.lblテンダーNmTo.Name = "lblテンダーNmTo"
        Me.lblテンダーNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblテンダーNmTo.TabIndex = 528
        Me.lblテンダーNmTo.Text = "　"
        Me.lblテンダーNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblテンダーNmTo.Visible = False
        '
        'lblテンダーから
        '
        Me.lblテンダーから.BackColor = System.Drawing.Color.Transparent
        Me.lblテンダーから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblテンダーから.Enabled = False
        Me.lblテンダーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblテンダーから.Location = New System.Drawing.Point(388, 664)
        Me.lblテンダーから.Name = "lblテンダーから"
        Me.lblテンダーから.Size = New System.Drawing.Size(30, 28)
        Me.lblテンダーから.TabIndex = 527
        Me.lblテンダーから.Text = "～"
        Me.lblテンダーから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblテンダーから.Visible = False
        '
        'txtテンダーTo
        '
        Me.txtテンダーTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtテンダーTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtテンダーTo.Location = New System.Drawing.Point(552, 672)
        Me.txtテンダーTo.MaxLength = 5
        Me.txtテンダーTo.Name = "txtテンダーTo"
        Me.txtテンダーTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtテンダーTo.NnsDecimal = 0
        Me.txtテンダーTo.NnsDefault = ""
        Me.txtテンダーTo.NnsErrValue = False
        Me.txtテンダーTo.NnsExitCheck = True
        Me.txtテンダーTo.NnsFormat = "###0"
        Me.txtテンダーTo.NnsMaxByte = 4
        Me.txtテンダーTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtテンダーTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtテンダーTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txtテンダーTo.NnsMsg = "入力は 0-9999 です。"
        Me.txtテンダーTo.NnsNextFocus = True
        Me.txtテンダーTo.NnsOnlyChar = ""
        Me.txtテンダーTo.NnsSelAll = True
        Me.txtテンダーTo.Nnsﾏｲﾅｽ = False
        Me.txtテンダーTo.Size = New System.Drawing.Size(183, 28)
        Me.txtテンダーTo.TabIndex = 526
        Me.txtテンダーTo.Tag = "56"
        Me.txtテンダーTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtテンダーTo.Visible = False
        '
        'lblテンダー
        '
        Me.lblテンダー.BackColor = System.Drawing.Color.Transparent
        Me.lblテンダー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblテンダー.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblテンダー.Location = New System.Drawing.Point(372, 656)
        Me.lblテンダー.Name = "lblテンダー"
        Me.lblテンダー.Size = New System.Drawing.Size(150, 28)
        Me.lblテンダー.TabIndex = 524
        Me.lblテンダー.Tag = "11"
        Me.lblテンダー.Text = "テンダー:"
        Me.lblテンダー.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblテンダー.Visible = False
        '
        'txtテンダーFrom
        '
        Me.txtテンダーFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtテンダーFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtテンダーFrom.Location = New System.Drawing.Point(524, 660)
        Me.txtテンダーFrom.MaxLength = 4
        Me.txtテンダーFrom.Name = "txtテンダーFrom"
        Me.txtテンダーFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtテンダーFrom.NnsDecimal = 0
        Me.txtテンダーFrom.NnsDefault = ""
        Me.txtテンダーFrom.NnsErrValue = False
        Me.txtテンダーFrom.NnsExitCheck = True
        Me.txtテンダーFrom.NnsFormat = "###0"
        Me.txtテンダーFrom.NnsMaxByte = 4
        Me.txtテンダーFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtテンダーFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtテンダーFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txtテンダーFrom.NnsMsg = "入力は 0-9999 です。"
        Me.txtテンダーFrom.NnsNextFocus = True
        Me.txtテンダーFrom.NnsOnlyChar = ""
        Me.txtテンダーFrom.NnsSelAll = True
        Me.txtテンダーFrom.Nnsﾏｲﾅｽ = False
        Me.txtテンダーFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtテンダーFrom.TabIndex = 525
        Me.txtテンダーFrom.Tag = "55"
        Me.txtテンダーFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtテンダーFrom.Visible = False
        '
        'cboテンダーFrom
        '
        Me.cboテンダーFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboテンダーFrom.FormattingEnabled = True
        Me.cboテンダーFrom.IntegralHeight = False
        Me.cboテンダーFrom.Location = New System.Drawing.Point(364, 652)
        Me.cboテンダーFrom.Name = "cboテンダーFrom"
        Me.cboテンダーFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboテンダーFrom.TabIndex = 530
        Me.cboテンダーFrom.TabStop = False
        Me.cboテンダーFrom.Visible = False
        '
        'lblテンダーNote
        '
        Me.lblテンダーNote.AutoEllipsis = True
        Me.lblテンダーNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblテンダーNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblテンダーNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblテンダーNote.Location = New System.Drawing.Point(436, 672)
        Me.lblテンダーNote.Name = "lblテンダーNote"
        Me.lblテンダーNote.Size = New System.Drawing.Size(436, 20)
        Me.lblテンダーNote.TabIndex = 532
        Me.lblテンダーNote.Text = "　"
        Me.lblテンダーNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblテンダーNote.Visible = False
        '
        'txt得意先Free
        '
        Me.txt得意先Free.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt得意先Free.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt得意先Free.Location = New System.Drawing.Point(12, 560)
        Me.txt得意先Free.MaxLength = 9
        Me.txt得意先Free.Name = "txt得意先Free"
        Me.txt得意先Free.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt得意先Free.NnsDecimal = 0
        Me.txt得意先Free.NnsDefault = ""
        Me.txt得意先Free.NnsErrValue = False
        Me.txt得意先Free.NnsExitCheck = True
        Me.txt得意先Free.NnsFormat = "###0"
        Me.txt得意先Free.NnsMaxByte = 1
        Me.txt得意先Free.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt得意先Free.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt得意先Free.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt得意先Free.NnsMsg = "入力は 0-9 です。"
        Me.txt得意先Free.NnsNextFocus = True
        Me.txt得意先Free.NnsOnlyChar = ""
        Me.txt得意先Free.NnsSelAll = True
        Me.txt得意先Free.Nnsﾏｲﾅｽ = False
        Me.txt得意先Free.Size = New System.Drawing.Size(25, 28)
        Me.txt得意先Free.TabIndex = 533
        Me.txt得意先Free.TabStop = False
        Me.txt得意先Free.Tag = "36"
        Me.txt得意先Free.Text = "1"
        Me.txt得意先Free.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt得意先Free.Visible = False
        '
        'lbl会社名称
        '
        Me.lbl会社名称.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl会社名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl会社名称.Location = New System.Drawing.Point(12, 44)
        Me.lbl会社名称.Name = "lbl会社名称"
        Me.lbl会社名称.Size = New System.Drawing.Size(248, 24)
        Me.lbl会社名称.TabIndex = 534
        Me.lbl会社名称.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'mFrmプリント範囲
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl会社名称)
        Me.Controls.Add(Me.cboテンダーTo)
        Me.Controls.Add(Me.lblテンダーNmFrom)
        Me.Controls.Add(Me.lblテンダーNmTo)
        Me.Controls.Add(Me.lblテンダーから)
        Me.Controls.Add(Me.txtテンダーTo)
        Me.Controls.Add(Me.lblテンダー)
        Me.Controls.Add(Me.txtテンダーFrom)
        Me.Controls.Add(Me.cboテンダーFrom)
        Me.Controls.Add(Me.lblテンダーNote)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.cbo店舗１To)
        Me.Controls.Add(Me.lbl店舗１NmTo)
        Me.Controls.Add(Me.lbl店舗１NmFrom)
        Me.Controls.Add(Me.lbl店舗１から)
        Me.Controls.Add(Me.txt店舗１From)
        Me.Controls.Add(Me.lbl店舗１)
        Me.Controls.Add(Me.txt店舗１To)
        Me.Controls.Add(Me.cbo店舗１from)
        Me.Controls.Add(Me.lbl店舗１Note)
        Me.Controls.Add(Me.txt店舗１Free)
        Me.Controls.Add(Me.lblサイズ名称Note)
        Me.Controls.Add(Me.lblカラー名称Note)
        Me.Controls.Add(Me.txtサイズ名称To)
        Me.Controls.Add(Me.lblサイズ名称から)
        Me.Controls.Add(Me.lblサイズ名称)
        Me.Controls.Add(Me.txtサイズ名称From)
        Me.Controls.Add(Me.txtカラー名称To)
        Me.Controls.Add(Me.lblカラー名称から)
        Me.Controls.Add(Me.lblカラー名称)
        Me.Controls.Add(Me.txtカラー名称From)
        Me.Controls.Add(Me.Cbo商品From)
        Me.Controls.Add(Me.lbl年月日５から)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl年月日５)
        Me.Controls.Add(Me.lbl年月日５NmFrom)
        Me.Controls.Add(Me.lbl年月日５NmTo)
        Me.Controls.Add(Me.cbo年月日５To)
        Me.Controls.Add(Me.cbo年月日５From)
        Me.Controls.Add(Me.txt年月日５From)
        Me.Controls.Add(Me.txt年月日５To)
        Me.Controls.Add(Me.lblクラス)
        Me.Controls.Add(Me.lbl年月日５Note)
        Me.Controls.Add(Me.txt年月日４To)
        Me.Controls.Add(Me.cbo年月日４From)
        Me.Controls.Add(Me.txt年月日４From)
        Me.Controls.Add(Me.lbl年月日４NmFrom)
        Me.Controls.Add(Me.cbo年月日４To)
        Me.Controls.Add(Me.lbl年月日４)
        Me.Controls.Add(Me.lbl年月日４から)
        Me.Controls.Add(Me.lbl年月日４NmTo)
        Me.Controls.Add(Me.lbl年月日４Note)
        Me.Controls.Add(Me.txt年月日２To)
        Me.Controls.Add(Me.txt年月日２From)
        Me.Controls.Add(Me.txt年月日３To)
        Me.Controls.Add(Me.cbo年月日３From)
        Me.Controls.Add(Me.txt年月日３From)
        Me.Controls.Add(Me.lbl年月日３NmFrom)
        Me.Controls.Add(Me.cbo年月日３To)
        Me.Controls.Add(Me.lbl年月日３)
        Me.Controls.Add(Me.lbl年月日３から)
        Me.Controls.Add(Me.lbl年月日３NmTo)
        Me.Controls.Add(Me.lbl年月日３Note)
        Me.Controls.Add(Me.cbo年月日２From)
    End Sub

End Class
