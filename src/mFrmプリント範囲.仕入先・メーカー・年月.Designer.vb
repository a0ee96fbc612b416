Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent仕入先メーカー年月()
        '
        'chk1_3
        '
        Me.chk1_3.UseVisualStyleBackColor = True
        Me.chk1_3.Visible = False
        '
        'chk1_2
        '
        Me.chk1_2.AutoSize = True
        Me.chk1_2.Location = New System.Drawing.Point(44, 20)
        Me.chk1_2.Name = "chk1_2"
        Me.chk1_2.Size = New System.Drawing.Size(137, 25)
        Me.chk1_2.TabIndex = 2
        Me.chk1_2.Tag = "0"
        Me.chk1_2.Text = "CheckBox2"
        Me.chk1_2.UseVisualStyleBackColor = True
        Me.chk1_2.Visible = False
        '
        'chk1_1
        '
        Me.chk1_1.AutoSize = True
        Me.chk1_1.Location = New System.Drawing.Point(12, 20)
        Me.chk1_1.Name = "chk1_1"
        Me.chk1_1.Size = New System.Drawing.Size(137, 25)
        Me.chk1_1.TabIndex = 1
        Me.chk1_1.Tag = "0"
        Me.chk1_1.Text = "CheckBox1"
        Me.chk1_1.UseVisualStyleBackColor = True
        Me.chk1_1.Visible = False
        '
        'cbo部門From
        '
        Me.cbo部門From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo部門From.FormattingEnabled = True
        Me.cbo部門From.IntegralHeight = False
        Me.cbo部門From.Location = New System.Drawing.Point(4, 280)
        Me.cbo部門From.Name = "cbo部門From"
        Me.cbo部門From.Size = New System.Drawing.Size(20, 28)
        Me.cbo部門From.TabIndex = 273
        Me.cbo部門From.TabStop = False
        Me.cbo部門From.Visible = False
        '
        'cbo分類From
        '
        Me.cbo分類From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo分類From.FormattingEnabled = True
        Me.cbo分類From.IntegralHeight = False
        Me.cbo分類From.Location = New System.Drawing.Point(0, 232)
        Me.cbo分類From.Name = "cbo分類From"
        Me.cbo分類From.Size = New System.Drawing.Size(20, 28)
        Me.cbo分類From.TabIndex = 272
        Me.cbo分類From.TabStop = False
        Me.cbo分類From.Visible = False
        '
        'cbo大分類From
        '
        Me.cbo大分類From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo大分類From.FormattingEnabled = True
        Me.cbo大分類From.IntegralHeight = False
        Me.cbo大分類From.Location = New System.Drawing.Point(4, 188)
        Me.cbo大分類From.Name = "cbo大分類From"
        Me.cbo大分類From.Size = New System.Drawing.Size(20, 28)
        Me.cbo大分類From.TabIndex = 271
        Me.cbo大分類From.TabStop = False
        Me.cbo大分類From.Visible = False
        '
        'cbo店舗From
        '
        Me.cbo店舗From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗From.FormattingEnabled = True
        Me.cbo店舗From.IntegralHeight = False
        Me.cbo店舗From.Location = New System.Drawing.Point(368, 96)
        Me.cbo店舗From.Name = "cbo店舗From"
        Me.cbo店舗From.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗From.TabIndex = 270
        Me.cbo店舗From.TabStop = False
        Me.cbo店舗From.Visible = False
        '
        'cbo部門To
        '
        Me.cbo部門To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo部門To.FormattingEnabled = True
        Me.cbo部門To.IntegralHeight = False
        Me.cbo部門To.Location = New System.Drawing.Point(64, 284)
        Me.cbo部門To.Name = "cbo部門To"
        Me.cbo部門To.Size = New System.Drawing.Size(20, 28)
        Me.cbo部門To.TabIndex = 286
        Me.cbo部門To.TabStop = False
        Me.cbo部門To.Visible = False
        '
        'cbo分類To
        '
        Me.cbo分類To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo分類To.FormattingEnabled = True
        Me.cbo分類To.IntegralHeight = False
        Me.cbo分類To.Location = New System.Drawing.Point(52, 232)
        Me.cbo分類To.Name = "cbo分類To"
        Me.cbo分類To.Size = New System.Drawing.Size(20, 28)
        Me.cbo分類To.TabIndex = 285
        Me.cbo分類To.TabStop = False
        Me.cbo分類To.Visible = False
        '
        'cbo大分類To
        '
        Me.cbo大分類To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo大分類To.FormattingEnabled = True
        Me.cbo大分類To.IntegralHeight = False
        Me.cbo大分類To.Location = New System.Drawing.Point(56, 188)
        Me.cbo大分類To.Name = "cbo大分類To"
        Me.cbo大分類To.Size = New System.Drawing.Size(20, 28)
        Me.cbo大分類To.TabIndex = 284
        Me.cbo大分類To.TabStop = False
        Me.cbo大分類To.Visible = False
        '
        'cbo店舗To
        '
        Me.cbo店舗To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗To.FormattingEnabled = True
        Me.cbo店舗To.IntegralHeight = False
        Me.cbo店舗To.Location = New System.Drawing.Point(420, 96)
        Me.cbo店舗To.Name = "cbo店舗To"
        Me.cbo店舗To.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗To.TabIndex = 283
        Me.cbo店舗To.TabStop = False
        Me.cbo店舗To.Visible = False
        '
        'cbo日付From
        '
        Me.cbo日付From.DropDownWidth = 19
        Me.cbo日付From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo日付From.FormattingEnabled = True
        Me.cbo日付From.IntegralHeight = False
        Me.cbo日付From.Location = New System.Drawing.Point(0, 141)
        Me.cbo日付From.Name = "cbo日付From"
        Me.cbo日付From.Size = New System.Drawing.Size(20, 28)
        Me.cbo日付From.TabIndex = 296
        Me.cbo日付From.TabStop = False
        Me.cbo日付From.Tag = "5"
        Me.cbo日付From.Visible = False
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(4, 588)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(1000, 24)
        Me.lblMemo1.TabIndex = 0
        Me.lblMemo1.Tag = "0"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl店舗Note
        '
        Me.lbl店舗Note.AutoEllipsis = True
        Me.lbl店舗Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl店舗Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗Note.Location = New System.Drawing.Point(32, 116)
        Me.lbl店舗Note.Name = "lbl店舗Note"
        Me.lbl店舗Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl店舗Note.TabIndex = 297
        Me.lbl店舗Note.Text = "　"
        Me.lbl店舗Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗Note.Visible = False
        '
        'lbl日付Note
        '
        Me.lbl日付Note.AutoEllipsis = True
        Me.lbl日付Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl日付Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付Note.Location = New System.Drawing.Point(200, 160)
        Me.lbl日付Note.Name = "lbl日付Note"
        Me.lbl日付Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl日付Note.TabIndex = 298
        Me.lbl日付Note.Text = "　"
        Me.lbl日付Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl日付Note.Visible = False
        '
        'lbl大分類Note
        '
        Me.lbl大分類Note.AutoEllipsis = True
        Me.lbl大分類Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl大分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類Note.Location = New System.Drawing.Point(144, 196)
        Me.lbl大分類Note.Name = "lbl大分類Note"
        Me.lbl大分類Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl大分類Note.TabIndex = 299
        Me.lbl大分類Note.Text = "　"
        Me.lbl大分類Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl大分類Note.Visible = False
        '
        'lbl分類Note
        '
        Me.lbl分類Note.AutoEllipsis = True
        Me.lbl分類Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類Note.Location = New System.Drawing.Point(64, 244)
        Me.lbl分類Note.Name = "lbl分類Note"
        Me.lbl分類Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl分類Note.TabIndex = 300
        Me.lbl分類Note.Text = "　"
        Me.lbl分類Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl分類Note.Visible = False
        '
        'lbl部門Note
        '
        Me.lbl部門Note.AutoEllipsis = True
        Me.lbl部門Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl部門Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門Note.Location = New System.Drawing.Point(92, 292)
        Me.lbl部門Note.Name = "lbl部門Note"
        Me.lbl部門Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl部門Note.TabIndex = 301
        Me.lbl部門Note.Text = "　"
        Me.lbl部門Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl部門Note.Visible = False
        '
        'txt日付To
        '
        Me.txt日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt日付To.Location = New System.Drawing.Point(180, 122)
        Me.txt日付To.MaxLength = 8
        Me.txt日付To.Name = "txt日付To"
        Me.txt日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt日付To.NnsDecimal = 0
        Me.txt日付To.NnsDefault = ""
        Me.txt日付To.NnsErrValue = False
        Me.txt日付To.NnsExitCheck = True
        Me.txt日付To.NnsFormat = "0000/00/00"
        Me.txt日付To.NnsMaxByte = 8
        Me.txt日付To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt日付To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt日付To.NnsMsg = "入力は 日付 です。"
        Me.txt日付To.NnsNextFocus = True
        Me.txt日付To.NnsOnlyChar = ""
        Me.txt日付To.NnsSelAll = True
        Me.txt日付To.Nnsﾏｲﾅｽ = False
        Me.txt日付To.Size = New System.Drawing.Size(183, 28)
        Me.txt日付To.TabIndex = 6
        Me.txt日付To.Tag = "6"
        Me.txt日付To.Text = "12345678901234"
        Me.txt日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt日付To.Visible = False
        '
        'mcl_NotUse
        '
        Me.mcl_NotUse.BackColor = System.Drawing.Color.White
        Me.mcl_NotUse.Enabled = False
        Me.mcl_NotUse.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mcl_NotUse.Location = New System.Drawing.Point(-44, 32)
        Me.mcl_NotUse.MaxSelectionCount = 1
        Me.mcl_NotUse.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.mcl_NotUse.Name = "mcl_NotUse"
        Me.mcl_NotUse.TabIndex = 1
        Me.mcl_NotUse.TabStop = False
        Me.mcl_NotUse.TitleBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.mcl_NotUse.TitleForeColor = System.Drawing.Color.Black
        Me.mcl_NotUse.TrailingForeColor = System.Drawing.SystemColors.Control
        Me.mcl_NotUse.Visible = False
        '
        'lbl仕入先Note
        '
        Me.lbl仕入先Note.AutoEllipsis = True
        Me.lbl仕入先Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl仕入先Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入先Note.Location = New System.Drawing.Point(192, 328)
        Me.lbl仕入先Note.Name = "lbl仕入先Note"
        Me.lbl仕入先Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl仕入先Note.TabIndex = 312
        Me.lbl仕入先Note.Text = "　"
        Me.lbl仕入先Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl仕入先Note.Visible = False
        '
        'lbl仕入先NmTo
        '
        Me.lbl仕入先NmTo.AutoEllipsis = True
        Me.lbl仕入先NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入先NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入先NmTo.Location = New System.Drawing.Point(212, 352)
        Me.lbl仕入先NmTo.Name = "lbl仕入先NmTo"
        Me.lbl仕入先NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl仕入先NmTo.TabIndex = 309
        Me.lbl仕入先NmTo.Text = "　"
        Me.lbl仕入先NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl仕入先NmTo.Visible = False
        '
        'lbl仕入先NmFrom
        '
        Me.lbl仕入先NmFrom.AutoEllipsis = True
        Me.lbl仕入先NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入先NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入先NmFrom.Location = New System.Drawing.Point(184, 356)
        Me.lbl仕入先NmFrom.Name = "lbl仕入先NmFrom"
        Me.lbl仕入先NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl仕入先NmFrom.TabIndex = 308
        Me.lbl仕入先NmFrom.Text = "　"
        Me.lbl仕入先NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl仕入先NmFrom.Visible = False
        '
        'lbl仕入先から
        '
        Me.lbl仕入先から.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先から.Enabled = False
        Me.lbl仕入先から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先から.Location = New System.Drawing.Point(44, 328)
        Me.lbl仕入先から.Name = "lbl仕入先から"
        Me.lbl仕入先から.Size = New System.Drawing.Size(30, 28)
        Me.lbl仕入先から.TabIndex = 307
        Me.lbl仕入先から.Text = "～"
        Me.lbl仕入先から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl仕入先から.Visible = False
        '
        'txt仕入先To
        '
        Me.txt仕入先To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt仕入先To.Location = New System.Drawing.Point(204, 336)
        Me.txt仕入先To.MaxLength = 6
        Me.txt仕入先To.Name = "txt仕入先To"
        Me.txt仕入先To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt仕入先To.NnsDecimal = 0
        Me.txt仕入先To.NnsDefault = ""
        Me.txt仕入先To.NnsErrValue = False
        Me.txt仕入先To.NnsExitCheck = True
        Me.txt仕入先To.NnsFormat = "###0"
        Me.txt仕入先To.NnsMaxByte = 6
        Me.txt仕入先To.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt仕入先To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt仕入先To.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先To.NnsNextFocus = True
        Me.txt仕入先To.NnsOnlyChar = ""
        Me.txt仕入先To.NnsSelAll = True
        Me.txt仕入先To.Nnsﾏｲﾅｽ = False
        Me.txt仕入先To.Size = New System.Drawing.Size(183, 28)
        Me.txt仕入先To.TabIndex = 14
        Me.txt仕入先To.Tag = "14"
        Me.txt仕入先To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt仕入先To.Visible = False
        '
        'lbl仕入先
        '
        Me.lbl仕入先.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先.Location = New System.Drawing.Point(32, 328)
        Me.lbl仕入先.Name = "lbl仕入先"
        Me.lbl仕入先.Size = New System.Drawing.Size(150, 28)
        Me.lbl仕入先.TabIndex = 305
        Me.lbl仕入先.Tag = "11"
        Me.lbl仕入先.Text = "仕入先:"
        Me.lbl仕入先.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl仕入先.Visible = False
        '
        'txt仕入先From
        '
        Me.txt仕入先From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt仕入先From.Location = New System.Drawing.Point(180, 328)
        Me.txt仕入先From.MaxLength = 6
        Me.txt仕入先From.Name = "txt仕入先From"
        Me.txt仕入先From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt仕入先From.NnsDecimal = 0
        Me.txt仕入先From.NnsDefault = ""
        Me.txt仕入先From.NnsErrValue = False
        Me.txt仕入先From.NnsExitCheck = True
        Me.txt仕入先From.NnsFormat = "###0"
        Me.txt仕入先From.NnsMaxByte = 6
        Me.txt仕入先From.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt仕入先From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt仕入先From.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先From.NnsNextFocus = True
        Me.txt仕入先From.NnsOnlyChar = ""
        Me.txt仕入先From.NnsSelAll = True
        Me.txt仕入先From.Nnsﾏｲﾅｽ = False
        Me.txt仕入先From.Size = New System.Drawing.Size(183, 28)
        Me.txt仕入先From.TabIndex = 13
        Me.txt仕入先From.Tag = "13"
        Me.txt仕入先From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt仕入先From.Visible = False
        '
        'cbo仕入先from
        '
        Me.cbo仕入先from.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo仕入先from.FormattingEnabled = True
        Me.cbo仕入先from.IntegralHeight = False
        Me.cbo仕入先from.Location = New System.Drawing.Point(24, 328)
        Me.cbo仕入先from.Name = "cbo仕入先from"
        Me.cbo仕入先from.Size = New System.Drawing.Size(20, 28)
        Me.cbo仕入先from.TabIndex = 310
        Me.cbo仕入先from.TabStop = False
        Me.cbo仕入先from.Visible = False
        '
        'cbo仕入先To
        '
        Me.cbo仕入先To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo仕入先To.FormattingEnabled = True
        Me.cbo仕入先To.IntegralHeight = False
        Me.cbo仕入先To.Location = New System.Drawing.Point(76, 328)
        Me.cbo仕入先To.Name = "cbo仕入先To"
        Me.cbo仕入先To.Size = New System.Drawing.Size(20, 28)
        Me.cbo仕入先To.TabIndex = 311
        Me.cbo仕入先To.TabStop = False
        Me.cbo仕入先To.Visible = False
        '
        'lblメーカーNote
        '
        Me.lblメーカーNote.AutoEllipsis = True
        Me.lblメーカーNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblメーカーNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNote.Location = New System.Drawing.Point(124, 380)
        Me.lblメーカーNote.Name = "lblメーカーNote"
        Me.lblメーカーNote.Size = New System.Drawing.Size(436, 20)
        Me.lblメーカーNote.TabIndex = 321
        Me.lblメーカーNote.Text = "　"
        Me.lblメーカーNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblメーカーNote.Visible = False
        '
        'lblメーカーNmTo
        '
        Me.lblメーカーNmTo.AutoEllipsis = True
        Me.lblメーカーNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblメーカーNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNmTo.Location = New System.Drawing.Point(224, 384)
        Me.lblメーカーNmTo.Name = "lblメーカーNmTo"
        Me.lblメーカーNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblメーカーNmTo.TabIndex = 318
        Me.lblメーカーNmTo.Text = "　"
        Me.lblメーカーNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblメーカーNmTo.Visible = False
        '
        'lblメーカーNmFrom
        '
        Me.lblメーカーNmFrom.AutoEllipsis = True
        Me.lblメーカーNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblメーカーNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNmFrom.Location = New System.Drawing.Point(196, 388)
        Me.lblメーカーNmFrom.Name = "lblメーカーNmFrom"
        Me.lblメーカーNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblメーカーNmFrom.TabIndex = 317
        Me.lblメーカーNmFrom.Text = "　"
        Me.lblメーカーNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblメーカーNmFrom.Visible = False
        '
        'lblメーカーから
        '
        Me.lblメーカーから.BackColor = System.Drawing.Color.Transparent
        Me.lblメーカーから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーから.Enabled = False
        Me.lblメーカーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーから.Location = New System.Drawing.Point(48, 376)
        Me.lblメーカーから.Name = "lblメーカーから"
        Me.lblメーカーから.Size = New System.Drawing.Size(30, 28)
        Me.lblメーカーから.TabIndex = 316
        Me.lblメーカーから.Text = "～"
        Me.lblメーカーから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblメーカーから.Visible = False
        '
        'txtメーカーTo
        '
        Me.txtメーカーTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカーTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtメーカーTo.Location = New System.Drawing.Point(208, 388)
        Me.txtメーカーTo.MaxLength = 9
        Me.txtメーカーTo.Name = "txtメーカーTo"
        Me.txtメーカーTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txtメーカーTo.NnsDecimal = 0
        Me.txtメーカーTo.NnsDefault = ""
        Me.txtメーカーTo.NnsErrValue = False
        Me.txtメーカーTo.NnsExitCheck = True
        Me.txtメーカーTo.NnsFormat = "########0"
        Me.txtメーカーTo.NnsMaxByte = 9
        Me.txtメーカーTo.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtメーカーTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカーTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtメーカーTo.NnsMsg = "入力は 0-999999999 です。"
        Me.txtメーカーTo.NnsNextFocus = True
        Me.txtメーカーTo.NnsOnlyChar = ""
        Me.txtメーカーTo.NnsSelAll = True
        Me.txtメーカーTo.Nnsﾏｲﾅｽ = False
        Me.txtメーカーTo.Size = New System.Drawing.Size(183, 28)
        Me.txtメーカーTo.TabIndex = 16
        Me.txtメーカーTo.Tag = "16"
        Me.txtメーカーTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtメーカーTo.Visible = False
        '
        'lblメーカー
        '
        Me.lblメーカー.BackColor = System.Drawing.Color.Transparent
        Me.lblメーカー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカー.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカー.Location = New System.Drawing.Point(36, 376)
        Me.lblメーカー.Name = "lblメーカー"
        Me.lblメーカー.Size = New System.Drawing.Size(150, 28)
        Me.lblメーカー.TabIndex = 314
        Me.lblメーカー.Tag = "13"
        Me.lblメーカー.Text = "メーカー:"
        Me.lblメーカー.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblメーカー.Visible = False
        '
        'txtメーカーFrom
        '
        Me.txtメーカーFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカーFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtメーカーFrom.Location = New System.Drawing.Point(188, 376)
        Me.txtメーカーFrom.MaxLength = 9
        Me.txtメーカーFrom.Name = "txtメーカーFrom"
        Me.txtメーカーFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txtメーカーFrom.NnsDecimal = 0
        Me.txtメーカーFrom.NnsDefault = ""
        Me.txtメーカーFrom.NnsErrValue = False
        Me.txtメーカーFrom.NnsExitCheck = True
        Me.txtメーカーFrom.NnsFormat = "########0"
        Me.txtメーカーFrom.NnsMaxByte = 9
        Me.txtメーカーFrom.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtメーカーFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカーFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtメーカーFrom.NnsMsg = "入力は 0-999999999 です。"
        Me.txtメーカーFrom.NnsNextFocus = True
        Me.txtメーカーFrom.NnsOnlyChar = ""
        Me.txtメーカーFrom.NnsSelAll = True
        Me.txtメーカーFrom.Nnsﾏｲﾅｽ = False
        Me.txtメーカーFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtメーカーFrom.TabIndex = 15
        Me.txtメーカーFrom.Tag = "15"
        Me.txtメーカーFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtメーカーFrom.Visible = False
        '
        'cboメーカーFrom
        '
        Me.cboメーカーFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboメーカーFrom.FormattingEnabled = True
        Me.cboメーカーFrom.IntegralHeight = False
        Me.cboメーカーFrom.Location = New System.Drawing.Point(28, 376)
        Me.cboメーカーFrom.Name = "cboメーカーFrom"
        Me.cboメーカーFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboメーカーFrom.TabIndex = 319
        Me.cboメーカーFrom.TabStop = False
        Me.cboメーカーFrom.Visible = False
        '
        'cboメーカーTo
        '
        Me.cboメーカーTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboメーカーTo.FormattingEnabled = True
        Me.cboメーカーTo.IntegralHeight = False
        Me.cboメーカーTo.Location = New System.Drawing.Point(80, 372)
        Me.cboメーカーTo.Name = "cboメーカーTo"
        Me.cboメーカーTo.Size = New System.Drawing.Size(20, 28)
        Me.cboメーカーTo.TabIndex = 320
        Me.cboメーカーTo.TabStop = False
        Me.cboメーカーTo.Visible = False
        '
        'CntHP
        '
        Me.CntHP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'gbox_rbn_1
        '
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_8)
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_7)
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_6)
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_5)
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_4)
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_3)
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_2)
        Me.gbox_rbn_1.Controls.Add(Me.rbn1_1)
        Me.gbox_rbn_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbox_rbn_1.Location = New System.Drawing.Point(448, 288)
        Me.gbox_rbn_1.Name = "gbox_rbn_1"
        Me.gbox_rbn_1.Size = New System.Drawing.Size(384, 62)
        Me.gbox_rbn_1.TabIndex = 33
        Me.gbox_rbn_1.TabStop = False
        Me.gbox_rbn_1.Tag = "0"
        Me.gbox_rbn_1.Text = "GroupBox_rbn1"
        Me.gbox_rbn_1.Visible = False
        '
        'rbn1_8
        '
        Me.rbn1_8.Location = New System.Drawing.Point(280, 20)
        Me.rbn1_8.Name = "rbn1_8"
        Me.rbn1_8.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_8.TabIndex = 8
        Me.rbn1_8.TabStop = True
        Me.rbn1_8.Tag = "0"
        Me.rbn1_8.Text = "RadioButton4"
        Me.rbn1_8.UseVisualStyleBackColor = True
        Me.rbn1_8.Visible = False
        '
        'rbn1_7
        '
        Me.rbn1_7.Location = New System.Drawing.Point(236, 20)
        Me.rbn1_7.Name = "rbn1_7"
        Me.rbn1_7.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_7.TabIndex = 7
        Me.rbn1_7.TabStop = True
        Me.rbn1_7.Tag = "0"
        Me.rbn1_7.Text = "RadioButton4"
        Me.rbn1_7.UseVisualStyleBackColor = True
        Me.rbn1_7.Visible = False
        '
        'rbn1_6
        '
        Me.rbn1_6.Location = New System.Drawing.Point(216, 20)
        Me.rbn1_6.Name = "rbn1_6"
        Me.rbn1_6.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_6.TabIndex = 6
        Me.rbn1_6.TabStop = True
        Me.rbn1_6.Tag = "0"
        Me.rbn1_6.Text = "RadioButton4"
        Me.rbn1_6.UseVisualStyleBackColor = True
        Me.rbn1_6.Visible = False
        '
        'rbn1_5
        '
        Me.rbn1_5.Location = New System.Drawing.Point(180, 20)
        Me.rbn1_5.Name = "rbn1_5"
        Me.rbn1_5.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_5.TabIndex = 5
        Me.rbn1_5.TabStop = True
        Me.rbn1_5.Tag = "0"
        Me.rbn1_5.Text = "RadioButton4"
        Me.rbn1_5.UseVisualStyleBackColor = True
        Me.rbn1_5.Visible = False
        '
        'rbn1_4
        '
        Me.rbn1_4.Location = New System.Drawing.Point(144, 24)
        Me.rbn1_4.Name = "rbn1_4"
        Me.rbn1_4.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_4.TabIndex = 4
        Me.rbn1_4.TabStop = True
        Me.rbn1_4.Tag = "0"
        Me.rbn1_4.Text = "RadioButton4"
        Me.rbn1_4.UseVisualStyleBackColor = True
        Me.rbn1_4.Visible = False
        '
        'rbn1_3
        '
        Me.rbn1_3.Location = New System.Drawing.Point(92, 24)
        Me.rbn1_3.Name = "rbn1_3"
        Me.rbn1_3.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_3.TabIndex = 3
        Me.rbn1_3.TabStop = True
        Me.rbn1_3.Tag = "0"
        Me.rbn1_3.Text = "RadioButton3"
        Me.rbn1_3.UseVisualStyleBackColor = True
        Me.rbn1_3.Visible = False
        '
        'rbn1_2
        '
        Me.rbn1_2.Location = New System.Drawing.Point(52, 24)
        Me.rbn1_2.Name = "rbn1_2"
        Me.rbn1_2.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_2.TabIndex = 2
        Me.rbn1_2.TabStop = True
        Me.rbn1_2.Tag = "0"
        Me.rbn1_2.Text = "RadioButton2"
        Me.rbn1_2.UseVisualStyleBackColor = True
        Me.rbn1_2.Visible = False
        '
        'rbn1_1
        '
        Me.rbn1_1.Location = New System.Drawing.Point(12, 24)
        Me.rbn1_1.Name = "rbn1_1"
        Me.rbn1_1.Size = New System.Drawing.Size(135, 28)
        Me.rbn1_1.TabIndex = 1
        Me.rbn1_1.TabStop = True
        Me.rbn1_1.Tag = "0"
        Me.rbn1_1.Text = "RadioButton1"
        Me.rbn1_1.UseVisualStyleBackColor = True
        Me.rbn1_1.Visible = False
        '
        'lbl日付から
        '
        Me.lbl日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付から.Enabled = False
        Me.lbl日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付から.Location = New System.Drawing.Point(20, 140)
        Me.lbl日付から.Name = "lbl日付から"
        Me.lbl日付から.Size = New System.Drawing.Size(30, 28)
        Me.lbl日付から.TabIndex = 324
        Me.lbl日付から.Text = "～～"
        Me.lbl日付から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl日付から.Visible = False
        '
        'cbo日付To
        '
        Me.cbo日付To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo日付To.FormattingEnabled = True
        Me.cbo日付To.IntegralHeight = False
        Me.cbo日付To.Location = New System.Drawing.Point(52, 140)
        Me.cbo日付To.Name = "cbo日付To"
        Me.cbo日付To.Size = New System.Drawing.Size(20, 28)
        Me.cbo日付To.TabIndex = 325
        Me.cbo日付To.TabStop = False
        Me.cbo日付To.Tag = "6"
        Me.cbo日付To.Visible = False
        '
        'lbl日付NmTo
        '
        Me.lbl日付NmTo.AutoEllipsis = True
        Me.lbl日付NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl日付NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付NmTo.Location = New System.Drawing.Point(204, 148)
        Me.lbl日付NmTo.Name = "lbl日付NmTo"
        Me.lbl日付NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl日付NmTo.TabIndex = 326
        Me.lbl日付NmTo.Text = "　"
        Me.lbl日付NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl日付NmTo.Visible = False
        '
        'lbl年月NmFrom
        '
        Me.lbl年月NmFrom.AutoEllipsis = True
        Me.lbl年月NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月NmFrom.Location = New System.Drawing.Point(812, 100)
        Me.lbl年月NmFrom.Name = "lbl年月NmFrom"
        Me.lbl年月NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月NmFrom.TabIndex = 329
        Me.lbl年月NmFrom.Text = "　"
        Me.lbl年月NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月NmFrom.Visible = False
        '
        'lbl年月
        '
        Me.lbl年月.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月.Location = New System.Drawing.Point(640, 100)
        Me.lbl年月.Name = "lbl年月"
        Me.lbl年月.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月.TabIndex = 328
        Me.lbl年月.Tag = "3"
        Me.lbl年月.Text = "年月:"
        Me.lbl年月.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月.Visible = False
        '
        'txt年月From
        '
        Me.txt年月From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月From.Location = New System.Drawing.Point(792, 100)
        Me.txt年月From.MaxLength = 8
        Me.txt年月From.Name = "txt年月From"
        Me.txt年月From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt年月From.NnsDecimal = 0
        Me.txt年月From.NnsDefault = ""
        Me.txt年月From.NnsErrValue = False
        Me.txt年月From.NnsExitCheck = True
        Me.txt年月From.NnsFormat = "0000/00"
        Me.txt年月From.NnsMaxByte = 8
        Me.txt年月From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月From.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt年月From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.年月
        Me.txt年月From.NnsMsg = "入力は 年月 です。"
        Me.txt年月From.NnsNextFocus = True
        Me.txt年月From.NnsOnlyChar = ""
        Me.txt年月From.NnsSelAll = True
        Me.txt年月From.Nnsﾏｲﾅｽ = False
        Me.txt年月From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月From.TabIndex = 3
        Me.txt年月From.Tag = "3"
        Me.txt年月From.Text = "12345678901234"
        Me.txt年月From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月From.Visible = False
        '
        'lbl年月Note
        '
        Me.lbl年月Note.AutoEllipsis = True
        Me.lbl年月Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl年月Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月Note.Location = New System.Drawing.Point(784, 120)
        Me.lbl年月Note.Name = "lbl年月Note"
        Me.lbl年月Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月Note.TabIndex = 330
        Me.lbl年月Note.Text = "　"
        Me.lbl年月Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月Note.Visible = False
        '
        'cbo年月From
        '
        Me.cbo年月From.DropDownWidth = 19
        Me.cbo年月From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月From.FormattingEnabled = True
        Me.cbo年月From.IntegralHeight = False
        Me.cbo年月From.Location = New System.Drawing.Point(976, 100)
        Me.cbo年月From.Name = "cbo年月From"
        Me.cbo年月From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月From.TabIndex = 0
        Me.cbo年月From.TabStop = False
        Me.cbo年月From.Tag = "3"
        Me.cbo年月From.Visible = False
        '
        'lbl年月から
        '
        Me.lbl年月から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月から.Enabled = False
        Me.lbl年月から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月から.Location = New System.Drawing.Point(756, 108)
        Me.lbl年月から.Name = "lbl年月から"
        Me.lbl年月から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月から.TabIndex = 332
        Me.lbl年月から.Text = "～～"
        Me.lbl年月から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月から.Visible = False
        '
        'cbo年月To
        '
        Me.cbo年月To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月To.FormattingEnabled = True
        Me.cbo年月To.IntegralHeight = False
        Me.cbo年月To.Location = New System.Drawing.Point(968, 116)
        Me.cbo年月To.Name = "cbo年月To"
        Me.cbo年月To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月To.TabIndex = 0
        Me.cbo年月To.TabStop = False
        Me.cbo年月To.Tag = "4"
        Me.cbo年月To.Visible = False
        '
        'txt年月To
        '
        Me.txt年月To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月To.Location = New System.Drawing.Point(796, 112)
        Me.txt年月To.MaxLength = 8
        Me.txt年月To.Name = "txt年月To"
        Me.txt年月To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt年月To.NnsDecimal = 0
        Me.txt年月To.NnsDefault = ""
        Me.txt年月To.NnsErrValue = False
        Me.txt年月To.NnsExitCheck = True
        Me.txt年月To.NnsFormat = "0000/00"
        Me.txt年月To.NnsMaxByte = 8
        Me.txt年月To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt年月To.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt年月To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.年月
        Me.txt年月To.NnsMsg = "入力は 年月 です。"
        Me.txt年月To.NnsNextFocus = True
        Me.txt年月To.NnsOnlyChar = ""
        Me.txt年月To.NnsSelAll = True
        Me.txt年月To.Nnsﾏｲﾅｽ = False
        Me.txt年月To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月To.TabIndex = 4
        Me.txt年月To.Tag = "4"
        Me.txt年月To.Text = "12345678901234"
        Me.txt年月To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月To.Visible = False
        '
        'lbl年月NmTo
        '
        Me.lbl年月NmTo.AutoEllipsis = True
        Me.lbl年月NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月NmTo.Location = New System.Drawing.Point(760, 124)
        Me.lbl年月NmTo.Name = "lbl年月NmTo"
        Me.lbl年月NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月NmTo.TabIndex = 335
        Me.lbl年月NmTo.Text = "　"
        Me.lbl年月NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月NmTo.Visible = False
        '
        'gbox_chk_2
        '
        Me.gbox_chk_2.Controls.Add(Me.chk2_8)
        Me.gbox_chk_2.Controls.Add(Me.chk2_7)
        Me.gbox_chk_2.Controls.Add(Me.chk2_6)
        Me.gbox_chk_2.Controls.Add(Me.chk2_5)
        Me.gbox_chk_2.Controls.Add(Me.chk2_4)
        Me.gbox_chk_2.Controls.Add(Me.chk2_3)
        Me.gbox_chk_2.Controls.Add(Me.chk2_2)
        Me.gbox_chk_2.Controls.Add(Me.chk2_1)
        Me.gbox_chk_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbox_chk_2.Location = New System.Drawing.Point(448, 160)
        Me.gbox_chk_2.Name = "gbox_chk_2"
        Me.gbox_chk_2.Size = New System.Drawing.Size(380, 62)
        Me.gbox_chk_2.TabIndex = 32
        Me.gbox_chk_2.TabStop = False
        Me.gbox_chk_2.Tag = "0"
        Me.gbox_chk_2.Text = "GroupBox_CHK2"
        Me.gbox_chk_2.Visible = False
        '
        'chk2_8
        '
        Me.chk2_8.AutoSize = True
        Me.chk2_8.Location = New System.Drawing.Point(268, 20)
        Me.chk2_8.Name = "chk2_8"
        Me.chk2_8.Size = New System.Drawing.Size(137, 25)
        Me.chk2_8.TabIndex = 8
        Me.chk2_8.Tag = "0"
        Me.chk2_8.Text = "CheckBox5"
        Me.chk2_8.UseVisualStyleBackColor = True
        Me.chk2_8.Visible = False
        '
        'chk2_7
        '
        Me.chk2_7.AutoSize = True
        Me.chk2_7.Location = New System.Drawing.Point(244, 20)
        Me.chk2_7.Name = "chk2_7"
        Me.chk2_7.Size = New System.Drawing.Size(137, 25)
        Me.chk2_7.TabIndex = 7
        Me.chk2_7.Tag = "0"
        Me.chk2_7.Text = "CheckBox5"
        Me.chk2_7.UseVisualStyleBackColor = True
        Me.chk2_7.Visible = False
        '
        'chk2_6
        '
        Me.chk2_6.AutoSize = True
        Me.chk2_6.Location = New System.Drawing.Point(220, 20)
        Me.chk2_6.Name = "chk2_6"
        Me.chk2_6.Size = New System.Drawing.Size(137, 25)
        Me.chk2_6.TabIndex = 6
        Me.chk2_6.Tag = "0"
        Me.chk2_6.Text = "CheckBox5"
        Me.chk2_6.UseVisualStyleBackColor = True
        Me.chk2_6.Visible = False
        '
        'chk2_5
        '
        Me.chk2_5.AutoSize = True
        Me.chk2_5.Location = New System.Drawing.Point(192, 20)
        Me.chk2_5.Name = "chk2_5"
        Me.chk2_5.Size = New System.Drawing.Size(137, 25)
        Me.chk2_5.TabIndex = 5
        Me.chk2_5.Tag = "0"
        Me.chk2_5.Text = "CheckBox5"
        Me.chk2_5.UseVisualStyleBackColor = True
        Me.chk2_5.Visible = False
    End Sub

End Class
