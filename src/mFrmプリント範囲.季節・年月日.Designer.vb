Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent季節年月日()
        Me.lbl季節から.Visible = False
        Me.lbl季節.BackColor = System.Drawing.Color.Transparent
        Me.lbl季節.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl季節.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節.Location = New System.Drawing.Point(632, 468)
        Me.lbl季節.Name = "lbl季節"
        Me.lbl季節.Size = New System.Drawing.Size(150, 28)
        Me.lbl季節.TabIndex = 445
        Me.lbl季節.Tag = "3"
        Me.lbl季節.Text = "シーズン:"
        Me.lbl季節.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl季節.Visible = False
        '
        'txt季節From
        '
        Me.txt季節From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt季節From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt季節From.Location = New System.Drawing.Point(780, 468)
        Me.txt季節From.MaxLength = 9
        Me.txt季節From.Name = "txt季節From"
        Me.txt季節From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt季節From.NnsDecimal = 0
        Me.txt季節From.NnsDefault = ""
        Me.txt季節From.NnsErrValue = False
        Me.txt季節From.NnsExitCheck = True
        Me.txt季節From.NnsFormat = "###0"
        Me.txt季節From.NnsMaxByte = 1
        Me.txt季節From.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt季節From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt季節From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt季節From.NnsMsg = "入力は 0-9 です。"
        Me.txt季節From.NnsNextFocus = True
        Me.txt季節From.NnsOnlyChar = ""
        Me.txt季節From.NnsSelAll = True
        Me.txt季節From.Nnsﾏｲﾅｽ = False
        Me.txt季節From.Size = New System.Drawing.Size(183, 28)
        Me.txt季節From.TabIndex = 443
        Me.txt季節From.Tag = "37"
        Me.txt季節From.Text = "12345678901234"
        Me.txt季節From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt季節From.Visible = False
        '
        'lbl季節note
        '
        Me.lbl季節note.AutoEllipsis = True
        Me.lbl季節note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl季節note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl季節note.Location = New System.Drawing.Point(712, 476)
        Me.lbl季節note.Name = "lbl季節note"
        Me.lbl季節note.Size = New System.Drawing.Size(436, 20)
        Me.lbl季節note.TabIndex = 446
        Me.lbl季節note.Text = "　"
        Me.lbl季節note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl季節note.Visible = False
        '
        'cbo年月日To
        '
        Me.cbo年月日To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日To.FormattingEnabled = True
        Me.cbo年月日To.IntegralHeight = False
        Me.cbo年月日To.Location = New System.Drawing.Point(24, 528)
        Me.cbo年月日To.Name = "cbo年月日To"
        Me.cbo年月日To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日To.TabIndex = 459
        Me.cbo年月日To.TabStop = False
        Me.cbo年月日To.Tag = "40"
        Me.cbo年月日To.Visible = False
        '
        'lbl年月日NmFrom
        '
        Me.lbl年月日NmFrom.AutoEllipsis = True
        Me.lbl年月日NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日NmFrom.Location = New System.Drawing.Point(176, 540)
        Me.lbl年月日NmFrom.Name = "lbl年月日NmFrom"
        Me.lbl年月日NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日NmFrom.TabIndex = 455
        Me.lbl年月日NmFrom.Text = "　"
        Me.lbl年月日NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日NmFrom.Visible = False
        '
        'lbl年月日
        '
        Me.lbl年月日.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日.Location = New System.Drawing.Point(56, 528)
        Me.lbl年月日.Name = "lbl年月日"
        Me.lbl年月日.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月日.TabIndex = 454
        Me.lbl年月日.Tag = "3"
        Me.lbl年月日.Text = "年月日:"
        Me.lbl年月日.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月日.Visible = False
        '
        'txt年月日To
        '
        Me.txt年月日To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日To.Location = New System.Drawing.Point(212, 544)
        Me.txt年月日To.MaxLength = 8
        Me.txt年月日To.Name = "txt年月日To"
        Me.txt年月日To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日To.NnsDecimal = 0
        Me.txt年月日To.NnsDefault = ""
        Me.txt年月日To.NnsErrValue = False
        Me.txt年月日To.NnsExitCheck = True
        Me.txt年月日To.NnsFormat = "0000/00/00"
        Me.txt年月日To.NnsMaxByte = 8
        Me.txt年月日To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日To.NnsMsg = "入力は 日付 です。"
        Me.txt年月日To.NnsNextFocus = True
        Me.txt年月日To.NnsOnlyChar = ""
        Me.txt年月日To.NnsSelAll = True
        Me.txt年月日To.Nnsﾏｲﾅｽ = False
        Me.txt年月日To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日To.TabIndex = 452
        Me.txt年月日To.Tag = "40"
        Me.txt年月日To.Text = "12345678901234"
        Me.txt年月日To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日To.Visible = False
        '
        'cbo年月日From
        '
        Me.cbo年月日From.DropDownWidth = 19
        Me.cbo年月日From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日From.FormattingEnabled = True
        Me.cbo年月日From.IntegralHeight = False
        Me.cbo年月日From.Location = New System.Drawing.Point(4, 532)
        Me.cbo年月日From.Name = "cbo年月日From"
        Me.cbo年月日From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日From.TabIndex = 456
        Me.cbo年月日From.TabStop = False
        Me.cbo年月日From.Tag = "39"
        Me.cbo年月日From.Visible = False
        '
        'lbl年月日から
        '
        Me.lbl年月日から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日から.Enabled = False
        Me.lbl年月日から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日から.Location = New System.Drawing.Point(44, 532)
        Me.lbl年月日から.Name = "lbl年月日から"
        Me.lbl年月日から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月日から.TabIndex = 458
        Me.lbl年月日から.Text = "～～"
        Me.lbl年月日から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月日から.Visible = False
        '
        'txt年月日From
        '
        Me.txt年月日From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日From.Location = New System.Drawing.Point(188, 536)
        Me.txt年月日From.MaxLength = 8
        Me.txt年月日From.Name = "txt年月日From"
        Me.txt年月日From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日From.NnsDecimal = 0
        Me.txt年月日From.NnsDefault = ""
        Me.txt年月日From.NnsErrValue = False
        Me.txt年月日From.NnsExitCheck = True
        Me.txt年月日From.NnsFormat = "0000/00/00"
        Me.txt年月日From.NnsMaxByte = 8
        Me.txt年月日From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日From.NnsMsg = "入力は 日付 です。"
        Me.txt年月日From.NnsNextFocus = True
        Me.txt年月日From.NnsOnlyChar = ""
        Me.txt年月日From.NnsSelAll = True
        Me.txt年月日From.Nnsﾏｲﾅｽ = False
        Me.txt年月日From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日From.TabIndex = 453
        Me.txt年月日From.Tag = "39"
        Me.txt年月日From.Text = "12345678901234"
        Me.txt年月日From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日From.Visible = False
        '
        'lbl年月日note
        '
        Me.lbl年月日note.AutoEllipsis = True
        Me.lbl年月日note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl年月日note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日note.Location = New System.Drawing.Point(184, 528)
        Me.lbl年月日note.Name = "lbl年月日note"
        Me.lbl年月日note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月日note.TabIndex = 457
        Me.lbl年月日note.Text = "　"
        Me.lbl年月日note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日note.Visible = False
        '
        'lbl年月日NmTo
        '
        Me.lbl年月日NmTo.AutoEllipsis = True
        Me.lbl年月日NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日NmTo.Location = New System.Drawing.Point(228, 552)
        Me.lbl年月日NmTo.Name = "lbl年月日NmTo"
        Me.lbl年月日NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日NmTo.TabIndex = 460
        Me.lbl年月日NmTo.Text = "　"
        Me.lbl年月日NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日NmTo.Visible = False
        '
        'cbo年月日２To
        '
        Me.cbo年月日２To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日２To.FormattingEnabled = True
        Me.cbo年月日２To.IntegralHeight = False
        Me.cbo年月日２To.Location = New System.Drawing.Point(588, 492)
        Me.cbo年月日２To.Name = "cbo年月日２To"
        Me.cbo年月日２To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日２To.TabIndex = 465
        Me.cbo年月日２To.TabStop = False
        Me.cbo年月日２To.Tag = "42"
        Me.cbo年月日２To.Visible = False
        '
        'lbl年月日２
        '
        Me.lbl年月日２.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日２.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日２.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日２.Location = New System.Drawing.Point(492, 496)
        Me.lbl年月日２.Name = "lbl年月日２"
        Me.lbl年月日２.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月日２.TabIndex = 462
        Me.lbl年月日２.Tag = "3"
        Me.lbl年月日２.Text = "年月日２:"
        Me.lbl年月日２.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月日２.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownWidth = 19
        Me.ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.IntegralHeight = False
        Me.ComboBox2.Location = New System.Drawing.Point(796, 489)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(20, 28)
        Me.ComboBox2.TabIndex = 463
        Me.ComboBox2.TabStop = False
        Me.ComboBox2.Tag = "39"
        Me.ComboBox2.Visible = False
        '
        'lbl年月日２から
        '
        Me.lbl年月日２から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日２から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日２から.Enabled = False
        Me.lbl年月日２から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日２から.Location = New System.Drawing.Point(448, 500)
        Me.lbl年月日２から.Name = "lbl年月日２から"
        Me.lbl年月日２から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月日２から.TabIndex = 464
        Me.lbl年月日２から.Text = "～～"
        Me.lbl年月日２から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月日２から.Visible = False
        '
        'txt年月日２From
        '
        Me.txt年月日２From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日２From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日２From.Location = New System.Drawing.Point(496, 472)
        Me.txt年月日２From.MaxLength = 8
        Me.txt年月日２From.Name = "txt年月日２From"
        Me.txt年月日２From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日２From.NnsDecimal = 0
        Me.txt年月日２From.NnsDefault = ""
        Me.txt年月日２From.NnsErrValue = False
        Me.txt年月日２From.NnsExitCheck = True
        Me.txt年月日２From.NnsFormat = "0000/00/00"
        Me.txt年月日２From.NnsMaxByte = 8
        Me.txt年月日２From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日２From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日２From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日２From.NnsMsg = "入力は 日付 です。"
        Me.txt年月日２From.NnsNextFocus = True
        Me.txt年月日２From.NnsOnlyChar = ""
        Me.txt年月日２From.NnsSelAll = True
        Me.txt年月日２From.Nnsﾏｲﾅｽ = False
        Me.txt年月日２From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日２From.TabIndex = 461
        Me.txt年月日２From.Tag = "41"
        Me.txt年月日２From.Text = "12345678901234"
        Me.txt年月日２From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日２From.Visible = False
        '
        'lbl年月日２NmTo
        '
        Me.lbl年月日２NmTo.AutoEllipsis = True
        Me.lbl年月日２NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日２NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日２NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日２NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日２NmTo.Location = New System.Drawing.Point(444, 496)
        Me.lbl年月日２NmTo.Name = "lbl年月日２NmTo"
        Me.lbl年月日２NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日２NmTo.TabIndex = 466
        Me.lbl年月日２NmTo.Text = "　"
        Me.lbl年月日２NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日２NmTo.Visible = False
        '
        'lbl年月日２NmFrom
        '
        Me.lbl年月日２NmFrom.AutoEllipsis = True
        Me.lbl年月日２NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日２NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日２NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日２NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日２NmFrom.Location = New System.Drawing.Point(468, 504)
        Me.lbl年月日２NmFrom.Name = "lbl年月日２NmFrom"
        Me.lbl年月日２NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日２NmFrom.TabIndex = 467
        Me.lbl年月日２NmFrom.Text = "　"
        Me.lbl年月日２NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日２NmFrom.Visible = False
        '
        'txt年月日２To
        '
        Me.txt年月日２To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日２To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日２To.Location = New System.Drawing.Point(512, 484)
        Me.txt年月日２To.MaxLength = 8
        Me.txt年月日２To.Name = "txt年月日２To"
        Me.txt年月日２To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日２To.NnsDecimal = 0
        Me.txt年月日２To.NnsDefault = ""
        Me.txt年月日２To.NnsErrValue = False
        Me.txt年月日２To.NnsExitCheck = True
        Me.txt年月日２To.NnsFormat = "0000/00/00"
        Me.txt年月日２To.NnsMaxByte = 8
        Me.txt年月日２To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日２To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日２To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日２To.NnsMsg = "入力は 日付 です。"
        Me.txt年月日２To.NnsNextFocus = True
        Me.txt年月日２To.NnsOnlyChar = ""
        Me.txt年月日２To.NnsSelAll = True
        Me.txt年月日２To.Nnsﾏｲﾅｽ = False
        Me.txt年月日２To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日２To.TabIndex = 468
        Me.txt年月日２To.Tag = "42"
        Me.txt年月日２To.Text = "12345678901234"
        Me.txt年月日２To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日２To.Visible = False
        '
        'lbl年月日２Note
        '
        Me.lbl年月日２Note.AutoEllipsis = True
        Me.lbl年月日２Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl年月日２Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日２Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日２Note.Location = New System.Drawing.Point(576, 512)
        Me.lbl年月日２Note.Name = "lbl年月日２Note"
        Me.lbl年月日２Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月日２Note.TabIndex = 469
        Me.lbl年月日２Note.Text = "　"
        Me.lbl年月日２Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日２Note.Visible = False
        '
        'cbo年月日２From
        '
        Me.cbo年月日２From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日２From.FormattingEnabled = True
        Me.cbo年月日２From.IntegralHeight = False
        Me.cbo年月日２From.Location = New System.Drawing.Point(552, 492)
        Me.cbo年月日２From.Name = "cbo年月日２From"
        Me.cbo年月日２From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日２From.TabIndex = 470
        Me.cbo年月日２From.TabStop = False
        Me.cbo年月日２From.Tag = "41"
        Me.cbo年月日２From.Visible = False
        '
        'cbo年月日３From
        '
        Me.cbo年月日３From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日３From.FormattingEnabled = True
        Me.cbo年月日３From.IntegralHeight = False
        Me.cbo年月日３From.Location = New System.Drawing.Point(524, 536)
        Me.cbo年月日３From.Name = "cbo年月日３From"
        Me.cbo年月日３From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日３From.TabIndex = 478
        Me.cbo年月日３From.TabStop = False
        Me.cbo年月日３From.Tag = "43"
        Me.cbo年月日３From.Visible = False
        '
        'txt年月日３From
        '
        Me.txt年月日３From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日３From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日３From.Location = New System.Drawing.Point(480, 536)
        Me.txt年月日３From.MaxLength = 8
        Me.txt年月日３From.Name = "txt年月日３From"
        Me.txt年月日３From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日３From.NnsDecimal = 0
        Me.txt年月日３From.NnsDefault = ""
        Me.txt年月日３From.NnsErrValue = False
        Me.txt年月日３From.NnsExitCheck = True
        Me.txt年月日３From.NnsFormat = "0000/00/00"
        Me.txt年月日３From.NnsMaxByte = 8
        Me.txt年月日３From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日３From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日３From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日３From.NnsMsg = "入力は 日付 です。"
        Me.txt年月日３From.NnsNextFocus = True
        Me.txt年月日３From.NnsOnlyChar = ""
        Me.txt年月日３From.NnsSelAll = True
        Me.txt年月日３From.Nnsﾏｲﾅｽ = False
        Me.txt年月日３From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日３From.TabIndex = 476
        Me.txt年月日３From.Tag = "43"
        Me.txt年月日３From.Text = "12345678901234"
        Me.txt年月日３From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日３From.Visible = False
        '
        'lbl年月日３NmFrom
        '
        Me.lbl年月日３NmFrom.AutoEllipsis = True
        Me.lbl年月日３NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日３NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日３NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日３NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日３NmFrom.Location = New System.Drawing.Point(468, 532)
        Me.lbl年月日３NmFrom.Name = "lbl年月日３NmFrom"
        Me.lbl年月日３NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日３NmFrom.TabIndex = 475
        Me.lbl年月日３NmFrom.Text = "　"
        Me.lbl年月日３NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日３NmFrom.Visible = False
        '
        'cbo年月日３To
        '
        Me.cbo年月日３To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日３To.FormattingEnabled = True
        Me.cbo年月日３To.IntegralHeight = False
        Me.cbo年月日３To.Location = New System.Drawing.Point(552, 536)
        Me.cbo年月日３To.Name = "cbo年月日３To"
        Me.cbo年月日３To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日３To.TabIndex = 473
        Me.cbo年月日３To.TabStop = False
        Me.cbo年月日３To.Tag = "44"
        Me.cbo年月日３To.Visible = False
        '
        'lbl年月日３
        '
        Me.lbl年月日３.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日３.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日３.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日３.Location = New System.Drawing.Point(460, 532)
        Me.lbl年月日３.Name = "lbl年月日３"
        Me.lbl年月日３.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月日３.TabIndex = 471
        Me.lbl年月日３.Tag = "3"
        Me.lbl年月日３.Text = "年月日３:"
        Me.lbl年月日３.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月日３.Visible = False
        '
        'lbl年月日３から
        '
        Me.lbl年月日３から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日３から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日３から.Enabled = False
        Me.lbl年月日３から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日３から.Location = New System.Drawing.Point(448, 536)
        Me.lbl年月日３から.Name = "lbl年月日３から"
        Me.lbl年月日３から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月日３から.TabIndex = 472
        Me.lbl年月日３から.Text = "～～"
        Me.lbl年月日３から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月日３から.Visible = False
        '
        'lbl年月日３NmTo
        '
        Me.lbl年月日３NmTo.AutoEllipsis = True
        Me.lbl年月日３NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日３NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日３NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日３NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日３NmTo.Location = New System.Drawing.Point(436, 544)
        Me.lbl年月日３NmTo.Name = "lbl年月日３NmTo"
        Me.lbl年月日３NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日３NmTo.TabIndex = 474
        Me.lbl年月日３NmTo.Text = "　"
        Me.lbl年月日３NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日３NmTo.Visible = False
        '
        'lbl年月日３Note
        '
        Me.lbl年月日３Note.AutoEllipsis = True
        Me.lbl年月日３Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl年月日３Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日３Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日３Note.Location = New System.Drawing.Point(576, 548)
        Me.lbl年月日３Note.Name = "lbl年月日３Note"
        Me.lbl年月日３Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月日３Note.TabIndex = 477
        Me.lbl年月日３Note.Text = "　"
        Me.lbl年月日３Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日３Note.Visible = False
        '
        'txt年月日３To
        '
        Me.txt年月日３To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日３To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日３To.Location = New System.Drawing.Point(504, 528)
        Me.txt年月日３To.MaxLength = 8
        Me.txt年月日３To.Name = "txt年月日３To"
        Me.txt年月日３To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日３To.NnsDecimal = 0
        Me.txt年月日３To.NnsDefault = ""
        Me.txt年月日３To.NnsErrValue = False
        Me.txt年月日３To.NnsExitCheck = True
        Me.txt年月日３To.NnsFormat = "0000/00/00"
        Me.txt年月日３To.NnsMaxByte = 8
        Me.txt年月日３To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日３To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日３To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日３To.NnsMsg = "入力は 日付 です。"
        Me.txt年月日３To.NnsNextFocus = True
        Me.txt年月日３To.NnsOnlyChar = ""
        Me.txt年月日３To.NnsSelAll = True
        Me.txt年月日３To.Nnsﾏｲﾅｽ = False
        Me.txt年月日３To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日３To.TabIndex = 479
        Me.txt年月日３To.Tag = "44"
        Me.txt年月日３To.Text = "12345678901234"
        Me.txt年月日３To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日３To.Visible = False
        '
        'txt年月日４To
        '
        Me.txt年月日４To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日４To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日４To.Location = New System.Drawing.Point(492, 572)
        Me.txt年月日４To.MaxLength = 8
        Me.txt年月日４To.Name = "txt年月日４To"
        Me.txt年月日４To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日４To.NnsDecimal = 0
        Me.txt年月日４To.NnsDefault = ""
        Me.txt年月日４To.NnsErrValue = False
        Me.txt年月日４To.NnsExitCheck = True
        Me.txt年月日４To.NnsFormat = "0000/00/00"
        Me.txt年月日４To.NnsMaxByte = 8
        Me.txt年月日４To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日４To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日４To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日４To.NnsMsg = "入力は 日付 です。"
        Me.txt年月日４To.NnsNextFocus = True
        Me.txt年月日４To.NnsOnlyChar = ""
        Me.txt年月日４To.NnsSelAll = True
        Me.txt年月日４To.Nnsﾏｲﾅｽ = False
        Me.txt年月日４To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日４To.TabIndex = 488
        Me.txt年月日４To.Tag = "46"
        Me.txt年月日４To.Text = "12345678901234"
        Me.txt年月日４To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日４To.Visible = False
        '
        'cbo年月日４From
        '
        Me.cbo年月日４From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日４From.FormattingEnabled = True
        Me.cbo年月日４From.IntegralHeight = False
        Me.cbo年月日４From.Location = New System.Drawing.Point(500, 588)
        Me.cbo年月日４From.Name = "cbo年月日４From"
        Me.cbo年月日４From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日４From.TabIndex = 487
        Me.cbo年月日４From.TabStop = False
        Me.cbo年月日４From.Tag = "45"
        Me.cbo年月日４From.Visible = False
        '
        'txt年月日４From
        '
        Me.txt年月日４From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日４From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日４From.Location = New System.Drawing.Point(476, 580)
        Me.txt年月日４From.MaxLength = 8
        Me.txt年月日４From.Name = "txt年月日４From"
        Me.txt年月日４From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt年月日４From.NnsDecimal = 0
        Me.txt年月日４From.NnsDefault = ""
        Me.txt年月日４From.NnsErrValue = False
        Me.txt年月日４From.NnsExitCheck = True
        Me.txt年月日４From.NnsFormat = "0000/00/00"
        Me.txt年月日４From.NnsMaxByte = 8
        Me.txt年月日４From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月日４From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt年月日４From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日４From.NnsMsg = "入力は 日付 です。"
        Me.txt年月日４From.NnsNextFocus = True
        Me.txt年月日４From.NnsOnlyChar = ""
        Me.txt年月日４From.NnsSelAll = True
        Me.txt年月日４From.Nnsﾏｲﾅｽ = False
        Me.txt年月日４From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日４From.TabIndex = 485
        Me.txt年月日４From.Tag = "45"
        Me.txt年月日４From.Text = "12345678901234"
        Me.txt年月日４From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日４From.Visible = False
        '
        'lbl年月日４NmFrom
        '
        Me.lbl年月日４NmFrom.AutoEllipsis = True
        Me.lbl年月日４NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日４NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日４NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日４NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日４NmFrom.Location = New System.Drawing.Point(468, 572)
        Me.lbl年月日４NmFrom.Name = "lbl年月日４NmFrom"
        Me.lbl年月日４NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日４NmFrom.TabIndex = 484
        Me.lbl年月日４NmFrom.Text = "　"
        Me.lbl年月日４NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日４NmFrom.Visible = False
        '
        'cbo年月日４To
        '
        Me.cbo年月日４To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日４To.FormattingEnabled = True
        Me.cbo年月日４To.IntegralHeight = False
        Me.cbo年月日４To.Location = New System.Drawing.Point(532, 588)
        Me.cbo年月日４To.Name = "cbo年月日４To"
        Me.cbo年月日４To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日４To.TabIndex = 482
        Me.cbo年月日４To.TabStop = False
        Me.cbo年月日４To.Tag = "46"
        Me.cbo年月日４To.Visible = False
        '
        'lbl年月日４
        '
        Me.lbl年月日４.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日４.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日４.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日４.Location = New System.Drawing.Point(460, 572)
        Me.lbl年月日４.Name = "lbl年月日４"
        Me.lbl年月日４.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月日４.TabIndex = 480
        Me.lbl年月日４.Tag = "3"
        Me.lbl年月日４.Text = "年月日４:"
        Me.lbl年月日４.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月日４.Visible = False
        '
        'lbl年月日４から
        '
        Me.lbl年月日４から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日４から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日４から.Enabled = False
        Me.lbl年月日４から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日４から.Location = New System.Drawing.Point(448, 576)
        Me.lbl年月日４から.Name = "lbl年月日４から"
        Me.lbl年月日４から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月日４から.TabIndex = 481
        Me.lbl年月日４から.Text = "～～"
        Me.lbl年月日４から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月日４から.Visible = False
        '
        'lbl年月日４NmTo
        '
        Me.lbl年月日４NmTo.AutoEllipsis = True
        Me.lbl年月日４NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日４NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日４NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日４NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日４NmTo.Location = New System.Drawing.Point(428, 572)
        Me.lbl年月日４NmTo.Name = "lbl年月日４NmTo"
        Me.lbl年月日４NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日４NmTo.TabIndex = 483
        Me.lbl年月日４NmTo.Text = "　"
        Me.lbl年月日４NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日４NmTo.Visible = False
        '
        'lbl年月日４Note
        '
        Me.lbl年月日４Note.AutoEllipsis = True
        Me.lbl年月日４Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl年月日４Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日４Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日４Note.Location = New System.Drawing.Point(576, 588)
        Me.lbl年月日４Note.Name = "lbl年月日４Note"
        Me.lbl年月日４Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月日４Note.TabIndex = 486
        Me.lbl年月日４Note.Text = "　"
        Me.lbl年月日４Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日４Note.Visible = False
        '
        'txt季節Free
        '
        Me.txt季節Free.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt季節Free.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt季節Free.Location = New System.Drawing.Point(744, 480)
        Me.txt季節Free.MaxLength = 9
        Me.txt季節Free.Name = "txt季節Free"
        Me.txt季節Free.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt季節Free.NnsDecimal = 0
        Me.txt季節Free.NnsDefault = ""
        Me.txt季節Free.NnsErrValue = False
        Me.txt季節Free.NnsExitCheck = True
        Me.txt季節Free.NnsFormat = "###0"
        Me.txt季節Free.NnsMaxByte = 1
        Me.txt季節Free.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt季節Free.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt季節Free.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt季節Free.NnsMsg = "入力は 0-9 です。"
        Me.txt季節Free.NnsNextFocus = True
        Me.txt季節Free.NnsOnlyChar = ""
        Me.txt季節Free.NnsSelAll = True
        Me.txt季節Free.Nnsﾏｲﾅｽ = False
        Me.txt季節Free.Size = New System.Drawing.Size(25, 28)
        Me.txt季節Free.TabIndex = 105
        Me.txt季節Free.TabStop = False
        Me.txt季節Free.Tag = "36"
        Me.txt季節Free.Text = "1"
        Me.txt季節Free.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt季節Free.Visible = False
        '
        'txt店舗Free
        '
        Me.txt店舗Free.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt店舗Free.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗Free.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗Free.Location = New System.Drawing.Point(0, 66)
        Me.txt店舗Free.MaxLength = 9
        Me.txt店舗Free.Name = "txt店舗Free"
        Me.txt店舗Free.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt店舗Free.NnsDecimal = 0
        Me.txt店舗Free.NnsDefault = ""
        Me.txt店舗Free.NnsErrValue = False
        Me.txt店舗Free.NnsExitCheck = True
        Me.txt店舗Free.NnsFormat = "###0"
        Me.txt店舗Free.NnsMaxByte = 1
        Me.txt店舗Free.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt店舗Free.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗Free.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt店舗Free.NnsMsg = "入力は 0-9 です。"
        Me.txt店舗Free.NnsNextFocus = True
        Me.txt店舗Free.NnsOnlyChar = ""
        Me.txt店舗Free.NnsSelAll = True
        Me.txt店舗Free.Nnsﾏｲﾅｽ = False
        Me.txt店舗Free.Size = New System.Drawing.Size(25, 28)
        Me.txt店舗Free.TabIndex = 489
        Me.txt店舗Free.TabStop = False
        Me.txt店舗Free.Tag = "36"
        Me.txt店舗Free.Text = "1"
        Me.txt店舗Free.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗Free.Visible = False
        '
        'txt部門Free
        '
        Me.txt部門Free.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門Free.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt部門Free.Location = New System.Drawing.Point(4, 298)
        Me.txt部門Free.MaxLength = 9
        Me.txt部門Free.Name = "txt部門Free"
        Me.txt部門Free.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt部門Free.NnsDecimal = 0
        Me.txt部門Free.NnsDefault = ""
        Me.txt部門Free.NnsErrValue = False
        Me.txt部門Free.NnsExitCheck = True
        Me.txt部門Free.NnsFormat = "###0"
        Me.txt部門Free.NnsMaxByte = 1
        Me.txt部門Free.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt部門Free.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門Free.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt部門Free.NnsMsg = "入力は 0-9 です。"
        Me.txt部門Free.NnsNextFocus = True
        Me.txt部門Free.NnsOnlyChar = ""
        Me.txt部門Free.NnsSelAll = True
        Me.txt部門Free.Nnsﾏｲﾅｽ = False
        Me.txt部門Free.Size = New System.Drawing.Size(25, 28)
        Me.txt部門Free.TabIndex = 490
        Me.txt部門Free.TabStop = False
        Me.txt部門Free.Tag = "36"
        Me.txt部門Free.Text = "1"
        Me.txt部門Free.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt部門Free.Visible = False
        '
        'txt仕入先Free
        '
        Me.txt仕入先Free.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先Free.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt仕入先Free.Location = New System.Drawing.Point(8, 346)
        Me.txt仕入先Free.MaxLength = 9
        Me.txt仕入先Free.Name = "txt仕入先Free"
        Me.txt仕入先Free.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txt仕入先Free.NnsDecimal = 0
        Me.txt仕入先Free.NnsDefault = ""
        Me.txt仕入先Free.NnsErrValue = False
        Me.txt仕入先Free.NnsExitCheck = True
        Me.txt仕入先Free.NnsFormat = "###0"
        Me.txt仕入先Free.NnsMaxByte = 1
        Me.txt仕入先Free.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt仕入先Free.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先Free.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt仕入先Free.NnsMsg = "入力は 0-9 です。"
        Me.txt仕入先Free.NnsNextFocus = True
        Me.txt仕入先Free.NnsOnlyChar = ""
        Me.txt仕入先Free.NnsSelAll = True
        Me.txt仕入先Free.Nnsﾏｲﾅｽ = False
        Me.txt仕入先Free.Size = New System.Drawing.Size(25, 28)
        Me.txt仕入先Free.TabIndex = 491
        Me.txt仕入先Free.TabStop = False
        Me.txt仕入先Free.Tag = "36"
        Me.txt仕入先Free.Text = "1"
        Me.txt仕入先Free.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt仕入先Free.Visible = False
        '
        'txtメーカーFree
        '
        Me.txtメーカーFree.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカーFree.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtメーカーFree.Location = New System.Drawing.Point(4, 390)
        Me.txtメーカーFree.MaxLength = 9
        Me.txtメーカーFree.Name = "txtメーカーFree"
        Me.txtメーカーFree.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角
        Me.txtメーカーFree.NnsDecimal = 0
        Me.txtメーカーFree.NnsDefault = ""
        Me.txtメーカーFree.NnsErrValue = False
        Me.txtメーカーFree.NnsExitCheck = True
        Me.txtメーカーFree.NnsFormat = "###0"
        Me.txtメーカーFree.NnsMaxByte = 1
        Me.txtメーカーFree.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtメーカーFree.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカーFree.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtメーカーFree.NnsMsg = "入力は 0-9 です。"
        Me.txtメーカーFree.NnsNextFocus = True
        Me.txtメーカーFree.NnsOnlyChar = ""
        Me.txtメーカーFree.NnsSelAll = True
        Me.txtメーカーFree.Nnsﾏｲﾅｽ = False
        Me.txtメーカーFree.Size = New System.Drawing.Size(25, 28)
        Me.txtメーカーFree.TabIndex = 492
        Me.txtメーカーFree.TabStop = False
        Me.txtメーカーFree.Tag = "36"
        Me.txtメーカーFree.Text = "1"
        Me.txtメーカーFree.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtメーカーFree.Visible = False
        '
        'lbl年月日５Note
        '
        Me.lbl年月日５Note.AutoEllipsis = True
        Me.lbl年月日５Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    End Sub

End Class
