Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentレジ品番カラーサイズ()
        '
        'txtレポートTo
        '
        txtレポートTo.Tag = "28"
        txtレポートTo.Text = "12345678901234"
        txtレポートTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtレポートTo.Visible = False
        '
        'lblレポートから
        '
        lblレポートから.BackColor = System.Drawing.Color.Transparent
        lblレポートから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblレポートから.Enabled = False
        lblレポートから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレポートから.Location = New System.Drawing.Point(764, 388)
        lblレポートから.Name = "lblレポートから"
        lblレポートから.Size = New System.Drawing.Size(30, 28)
        lblレポートから.TabIndex = 386
        lblレポートから.Text = "～～"
        lblレポートから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblレポートから.Visible = False
        '
        'lblレポート
        '
        lblレポート.BackColor = System.Drawing.Color.Transparent
        lblレポート.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblレポート.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレポート.Location = New System.Drawing.Point(692, 408)
        lblレポート.Name = "lblレポート"
        lblレポート.Size = New System.Drawing.Size(150, 28)
        lblレポート.TabIndex = 384
        lblレポート.Tag = "3"
        lblレポート.Text = "レポート:"
        lblレポート.TextAlign = System.Drawing.ContentAlignment.BottomRight
        lblレポート.Visible = False
        '
        'txtレポートFrom
        '
        txtレポートFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtレポートFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        txtレポートFrom.Location = New System.Drawing.Point(796, 380)
        txtレポートFrom.MaxLength = 9
        txtレポートFrom.Name = "txtレポートFrom"
        txtレポートFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txtレポートFrom.NnsDecimal = 0
        txtレポートFrom.NnsDefault = ""
        txtレポートFrom.NnsErrValue = False
        txtレポートFrom.NnsExitCheck = True
        txtレポートFrom.NnsFormat = "###0"
        txtレポートFrom.NnsMaxByte = 4
        txtレポートFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        txtレポートFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtレポートFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txtレポートFrom.NnsMsg = "入力桁数エラーです。"
        txtレポートFrom.NnsNextFocus = True
        txtレポートFrom.NnsOnlyChar = ""
        txtレポートFrom.NnsSelAll = True
        txtレポートFrom.Nnsﾏｲﾅｽ = False
        txtレポートFrom.Size = New System.Drawing.Size(183, 28)
        txtレポートFrom.TabIndex = 382
        txtレポートFrom.Tag = "27"
        txtレポートFrom.Text = "12345678901234"
        txtレポートFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtレポートFrom.Visible = False
        '
        'lblレポートNote
        '
        lblレポートNote.AutoEllipsis = True
        lblレポートNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        lblレポートNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレポートNote.ForeColor = System.Drawing.SystemColors.ControlText
        lblレポートNote.Location = New System.Drawing.Point(780, 396)
        lblレポートNote.Name = "lblレポートNote"
        lblレポートNote.Size = New System.Drawing.Size(436, 20)
        lblレポートNote.TabIndex = 385
        lblレポートNote.Text = "　"
        lblレポートNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblレポートNote.Visible = False
        '
        'txtレジTo
        '
        txtレジTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtレジTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        txtレジTo.Location = New System.Drawing.Point(808, 436)
        txtレジTo.MaxLength = 9
        txtレジTo.Name = "txtレジTo"
        txtレジTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txtレジTo.NnsDecimal = 0
        txtレジTo.NnsDefault = ""
        txtレジTo.NnsErrValue = False
        txtレジTo.NnsExitCheck = True
        txtレジTo.NnsFormat = "###0"
        txtレジTo.NnsMaxByte = 4
        txtレジTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        txtレジTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtレジTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txtレジTo.NnsMsg = "入力は 0-9999 です。"
        txtレジTo.NnsNextFocus = True
        txtレジTo.NnsOnlyChar = ""
        txtレジTo.NnsSelAll = True
        txtレジTo.Nnsﾏｲﾅｽ = False
        txtレジTo.Size = New System.Drawing.Size(183, 28)
        txtレジTo.TabIndex = 408
        txtレジTo.Tag = "30"
        txtレジTo.Text = "12345678901234"
        txtレジTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtレジTo.Visible = False
        '
        'lblレジから
        '
        lblレジから.BackColor = System.Drawing.Color.Transparent
        lblレジから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblレジから.Enabled = False
        lblレジから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレジから.Location = New System.Drawing.Point(768, 432)
        lblレジから.Name = "lblレジから"
        lblレジから.Size = New System.Drawing.Size(30, 28)
        lblレジから.TabIndex = 411
        lblレジから.Text = "～～"
        lblレジから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblレジから.Visible = False
        '
        'lblレジ
        '
        lblレジ.BackColor = System.Drawing.Color.Transparent
        lblレジ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblレジ.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレジ.Location = New System.Drawing.Point(648, 420)
        lblレジ.Name = "lblレジ"
        lblレジ.Size = New System.Drawing.Size(150, 28)
        lblレジ.TabIndex = 409
        lblレジ.Tag = "3"
        lblレジ.Text = "レジ番号:"
        lblレジ.TextAlign = System.Drawing.ContentAlignment.BottomRight
        lblレジ.Visible = False
        '
        'txtレジFrom
        '
        txtレジFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtレジFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        txtレジFrom.Location = New System.Drawing.Point(800, 420)
        txtレジFrom.MaxLength = 9
        txtレジFrom.Name = "txtレジFrom"
        txtレジFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txtレジFrom.NnsDecimal = 0
        txtレジFrom.NnsDefault = ""
        txtレジFrom.NnsErrValue = False
        txtレジFrom.NnsExitCheck = True
        txtレジFrom.NnsFormat = "###0"
        txtレジFrom.NnsMaxByte = 4
        txtレジFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        txtレジFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtレジFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txtレジFrom.NnsMsg = "入力は 0-9999 です。"
        txtレジFrom.NnsNextFocus = True
        txtレジFrom.NnsOnlyChar = ""
        txtレジFrom.NnsSelAll = True
        txtレジFrom.Nnsﾏｲﾅｽ = False
        txtレジFrom.Size = New System.Drawing.Size(183, 28)
        txtレジFrom.TabIndex = 407
        txtレジFrom.Tag = "29"
        txtレジFrom.Text = "12345678901234"
        txtレジFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtレジFrom.Visible = False
        '
        'lblレジNote
        '
        lblレジNote.AutoEllipsis = True
        lblレジNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        lblレジNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレジNote.ForeColor = System.Drawing.SystemColors.ControlText
        lblレジNote.Location = New System.Drawing.Point(768, 448)
        lblレジNote.Name = "lblレジNote"
        lblレジNote.Size = New System.Drawing.Size(436, 20)
        lblレジNote.TabIndex = 410
        lblレジNote.Text = "　"
        lblレジNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblレジNote.Visible = False
        '
        'rbn3_3
        '
        rbn3_3.Location = New System.Drawing.Point(92, 24)
        rbn3_3.Name = "rbn3_3"
        rbn3_3.Size = New System.Drawing.Size(136, 28)
        rbn3_3.TabIndex = 3
        rbn3_3.TabStop = True
        rbn3_3.Tag = "0"
        rbn3_3.Text = "RadioButton3"
        rbn3_3.UseVisualStyleBackColor = True
        rbn3_3.Visible = False
        '
        'rbn3_2
        '
        rbn3_2.Location = New System.Drawing.Point(52, 24)
        rbn3_2.Name = "rbn3_2"
        rbn3_2.Size = New System.Drawing.Size(136, 28)
        rbn3_2.TabIndex = 2
        rbn3_2.TabStop = True
        rbn3_2.Tag = "0"
        rbn3_2.Text = "RadioButton2"
        rbn3_2.UseVisualStyleBackColor = True
        rbn3_2.Visible = False
        '
        'rbn3_1
        '
        rbn3_1.Location = New System.Drawing.Point(12, 24)
        rbn3_1.Name = "rbn3_1"
        rbn3_1.Size = New System.Drawing.Size(136, 28)
        rbn3_1.TabIndex = 1
        rbn3_1.TabStop = True
        rbn3_1.Tag = "0"
        rbn3_1.Text = "RadioButton1"
        rbn3_1.UseVisualStyleBackColor = True
        rbn3_1.Visible = False
        '
        'rbn3_4
        '
        rbn3_4.Location = New System.Drawing.Point(144, 24)
        rbn3_4.Name = "rbn3_4"
        rbn3_4.Size = New System.Drawing.Size(136, 28)
        rbn3_4.TabIndex = 4
        rbn3_4.TabStop = True
        rbn3_4.Tag = "0"
        rbn3_4.Text = "RadioButton4"
        rbn3_4.UseVisualStyleBackColor = True
        rbn3_4.Visible = False
        '
        'rbn3_6
        '
        rbn3_6.Location = New System.Drawing.Point(216, 20)
        rbn3_6.Name = "rbn3_6"
        rbn3_6.Size = New System.Drawing.Size(136, 28)
        rbn3_6.TabIndex = 6
        rbn3_6.TabStop = True
        rbn3_6.Tag = "0"
        rbn3_6.Text = "RadioButton4"
        rbn3_6.UseVisualStyleBackColor = True
        rbn3_6.Visible = False
        '
        'gbox_rbn_3
        '
        gbox_rbn_3.Controls.Add(rbn3_8)
        gbox_rbn_3.Controls.Add(rbn3_7)
        gbox_rbn_3.Controls.Add(rbn3_6)
        gbox_rbn_3.Controls.Add(rbn3_5)
        gbox_rbn_3.Controls.Add(rbn3_4)
        gbox_rbn_3.Controls.Add(rbn3_3)
        gbox_rbn_3.Controls.Add(rbn3_2)
        gbox_rbn_3.Controls.Add(rbn3_1)
        gbox_rbn_3.Controls.Add(mcl_NotUse)
        gbox_rbn_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        gbox_rbn_3.Location = New System.Drawing.Point(448, 224)
        gbox_rbn_3.Name = "gbox_rbn_3"
        gbox_rbn_3.Size = New System.Drawing.Size(316, 62)
        gbox_rbn_3.TabIndex = 35
        gbox_rbn_3.TabStop = False
        gbox_rbn_3.Tag = "0"
        gbox_rbn_3.Text = "GroupBox_rbn2"
        gbox_rbn_3.Visible = False
        '
        'rbn3_8
        '
        rbn3_8.Location = New System.Drawing.Point(276, 20)
        rbn3_8.Name = "rbn3_8"
        rbn3_8.Size = New System.Drawing.Size(136, 28)
        rbn3_8.TabIndex = 8
        rbn3_8.TabStop = True
        rbn3_8.Tag = "0"
        rbn3_8.Text = "RadioButton4"
        rbn3_8.UseVisualStyleBackColor = True
        rbn3_8.Visible = False
        '
        'rbn3_7
        '
        rbn3_7.Location = New System.Drawing.Point(248, 20)
        rbn3_7.Name = "rbn3_7"
        rbn3_7.Size = New System.Drawing.Size(136, 28)
        rbn3_7.TabIndex = 7
        rbn3_7.TabStop = True
        rbn3_7.Tag = "0"
        rbn3_7.Text = "RadioButton4"
        rbn3_7.UseVisualStyleBackColor = True
        rbn3_7.Visible = False
        '
        'rbn3_5
        '
        rbn3_5.Location = New System.Drawing.Point(180, 20)
        rbn3_5.Name = "rbn3_5"
        rbn3_5.Size = New System.Drawing.Size(136, 28)
        rbn3_5.TabIndex = 5
        rbn3_5.TabStop = True
        rbn3_5.Tag = "0"
        rbn3_5.Text = "RadioButton4"
        rbn3_5.UseVisualStyleBackColor = True
        rbn3_5.Visible = False
        '
        'lblレジNmTo
        '
        lblレジNmTo.AutoEllipsis = True
        lblレジNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lblレジNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblレジNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレジNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        lblレジNmTo.Location = New System.Drawing.Point(788, 440)
        lblレジNmTo.Name = "lblレジNmTo"
        lblレジNmTo.Size = New System.Drawing.Size(202, 20)
        lblレジNmTo.TabIndex = 415
        lblレジNmTo.Text = "　"
        lblレジNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblレジNmTo.Visible = False
        '
        'lblレジNmFrom
        '
        lblレジNmFrom.AutoEllipsis = True
        lblレジNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lblレジNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblレジNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblレジNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        lblレジNmFrom.Location = New System.Drawing.Point(808, 428)
        lblレジNmFrom.Name = "lblレジNmFrom"
        lblレジNmFrom.Size = New System.Drawing.Size(202, 20)
        lblレジNmFrom.TabIndex = 414
        lblレジNmFrom.Text = "　"
        lblレジNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblレジNmFrom.Visible = False
        '
        'cboレジTo
        '
        cboレジTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cboレジTo.FormattingEnabled = True
        cboレジTo.IntegralHeight = False
        cboレジTo.Location = New System.Drawing.Point(980, 448)
        cboレジTo.Name = "cboレジTo"
        cboレジTo.Size = New System.Drawing.Size(20, 28)
        cboレジTo.TabIndex = 412
        cboレジTo.TabStop = False
        cboレジTo.Tag = "22"
        cboレジTo.Visible = False
        '
        'cboレジFrom
        '
        cboレジFrom.DropDownWidth = 19
        cboレジFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cboレジFrom.FormattingEnabled = True
        cboレジFrom.IntegralHeight = False
        cboレジFrom.Location = New System.Drawing.Point(980, 432)
        cboレジFrom.Name = "cboレジFrom"
        cboレジFrom.Size = New System.Drawing.Size(20, 28)
        cboレジFrom.TabIndex = 413
        cboレジFrom.TabStop = False
        cboレジFrom.Tag = "21"
        cboレジFrom.Visible = False
        '
        'lbl品番NmTo
        '
        lbl品番NmTo.AutoEllipsis = True
        lbl品番NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbl品番NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl品番NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl品番NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        lbl品番NmTo.Location = New System.Drawing.Point(220, 428)
        lbl品番NmTo.Name = "lbl品番NmTo"
        lbl品番NmTo.Size = New System.Drawing.Size(202, 20)
        lbl品番NmTo.TabIndex = 424
        lbl品番NmTo.Text = "　"
        lbl品番NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lbl品番NmTo.Visible = False
        '
        'lbl品番NmFrom
        '
        lbl品番NmFrom.AutoEllipsis = True
        lbl品番NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbl品番NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl品番NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl品番NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        lbl品番NmFrom.Location = New System.Drawing.Point(212, 420)
        lbl品番NmFrom.Name = "lbl品番NmFrom"
        lbl品番NmFrom.Size = New System.Drawing.Size(202, 20)
        lbl品番NmFrom.TabIndex = 423
        lbl品番NmFrom.Text = "　"
        lbl品番NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lbl品番NmFrom.Visible = False
        '
        'cbo品番To
        '
        cbo品番To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cbo品番To.FormattingEnabled = True
        cbo品番To.IntegralHeight = False
        cbo品番To.Location = New System.Drawing.Point(60, 428)
        cbo品番To.Name = "cbo品番To"
        cbo品番To.Size = New System.Drawing.Size(20, 28)
        cbo品番To.TabIndex = 421
        cbo品番To.TabStop = False
        cbo品番To.Tag = "22"
        cbo品番To.Visible = False
        '
        'cbo品番From
        '
        cbo品番From.DropDownWidth = 19
        cbo品番From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cbo品番From.FormattingEnabled = True
        cbo品番From.IntegralHeight = False
        cbo品番From.Location = New System.Drawing.Point(72, 416)
        cbo品番From.Name = "cbo品番From"
        cbo品番From.Size = New System.Drawing.Size(20, 28)
        cbo品番From.TabIndex = 422
        cbo品番From.TabStop = False
        cbo品番From.Tag = "21"
        cbo品番From.Visible = False
        '
        'txt品番to
        '
        txt品番to.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txt品番to.ImeMode = System.Windows.Forms.ImeMode.Disable
        txt品番to.Location = New System.Drawing.Point(196, 428)
        txt品番to.MaxLength = 9
        txt品番to.Name = "txt品番to"
        txt品番to.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txt品番to.NnsDecimal = 0
        txt品番to.NnsDefault = ""
        txt品番to.NnsErrValue = False
        txt品番to.NnsExitCheck = True
        txt品番to.NnsFormat = ""
        txt品番to.NnsMaxByte = 15
        txt品番to.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        txt品番to.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txt品番to.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.なし
        txt品番to.NnsMsg = ""
        txt品番to.NnsNextFocus = True
        txt品番to.NnsOnlyChar = ""
        txt品番to.NnsSelAll = True
        txt品番to.Nnsﾏｲﾅｽ = False
        txt品番to.Size = New System.Drawing.Size(183, 28)
        txt品番to.TabIndex = 417
        txt品番to.Tag = "32"
        txt品番to.Text = "12345678901234"
        txt品番to.Visible = False
        '
        'lbl品番から
        '
        lbl品番から.BackColor = System.Drawing.Color.Transparent
        lbl品番から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl品番から.Enabled = False
        lbl品番から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl品番から.Location = New System.Drawing.Point(44, 424)
        lbl品番から.Name = "lbl品番から"
        lbl品番から.Size = New System.Drawing.Size(30, 28)
        lbl品番から.TabIndex = 420
        lbl品番から.Text = "～～"
        lbl品番から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lbl品番から.Visible = False
        '
        'lbl品番
        '
        lbl品番.BackColor = System.Drawing.Color.Transparent
        lbl品番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl品番.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl品番.Location = New System.Drawing.Point(36, 420)
        lbl品番.Name = "lbl品番"
        lbl品番.Size = New System.Drawing.Size(150, 28)
        lbl品番.TabIndex = 418
        lbl品番.Tag = "3"
        lbl品番.Text = "品番:"
        lbl品番.TextAlign = System.Drawing.ContentAlignment.BottomRight
        lbl品番.Visible = False
        '
        'txt品番From
        '
        txt品番From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txt品番From.ImeMode = System.Windows.Forms.ImeMode.Disable
        txt品番From.Location = New System.Drawing.Point(188, 416)
        txt品番From.MaxLength = 9
        txt品番From.Name = "txt品番From"
        txt品番From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txt品番From.NnsDecimal = 0
        txt品番From.NnsDefault = ""
        txt品番From.NnsErrValue = False
        txt品番From.NnsExitCheck = True
        txt品番From.NnsFormat = "###0"
        txt品番From.NnsMaxByte = 15
        txt品番From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        txt品番From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txt品番From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.なし
        txt品番From.NnsMsg = ""
        txt品番From.NnsNextFocus = True
        txt品番From.NnsOnlyChar = ""
        txt品番From.NnsSelAll = True
        txt品番From.Nnsﾏｲﾅｽ = False
        txt品番From.Size = New System.Drawing.Size(183, 28)
        txt品番From.TabIndex = 416
        txt品番From.Tag = "31"
        txt品番From.Text = "12345678901234"
        txt品番From.Visible = False
        '
        'lbl品番Note
        '
        lbl品番Note.AutoEllipsis = True
        lbl品番Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        lbl品番Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl品番Note.ForeColor = System.Drawing.SystemColors.ControlText
        lbl品番Note.Location = New System.Drawing.Point(120, 424)
        lbl品番Note.Name = "lbl品番Note"
        lbl品番Note.Size = New System.Drawing.Size(436, 20)
        lbl品番Note.TabIndex = 419
        lbl品番Note.Text = "　"
        lbl品番Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lbl品番Note.Visible = False
        '
        'lblカラーNmTo
        '
        lblカラーNmTo.AutoEllipsis = True
        lblカラーNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lblカラーNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblカラーNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblカラーNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        lblカラーNmTo.Location = New System.Drawing.Point(208, 456)
        lblカラーNmTo.Name = "lblカラーNmTo"
        lblカラーNmTo.Size = New System.Drawing.Size(202, 20)
        lblカラーNmTo.TabIndex = 433
        lblカラーNmTo.Text = "　"
        lblカラーNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblカラーNmTo.Visible = False
        '
        'lblカラーNmFrom
        '
        lblカラーNmFrom.AutoEllipsis = True
        lblカラーNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lblカラーNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblカラーNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblカラーNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        lblカラーNmFrom.Location = New System.Drawing.Point(208, 468)
        lblカラーNmFrom.Name = "lblカラーNmFrom"
        lblカラーNmFrom.Size = New System.Drawing.Size(202, 20)
        lblカラーNmFrom.TabIndex = 432
        lblカラーNmFrom.Text = "　"
        lblカラーNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblカラーNmFrom.Visible = False
        '
        'cboカラーto
        '
        cboカラーto.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cboカラーto.FormattingEnabled = True
        cboカラーto.IntegralHeight = False
        cboカラーto.Location = New System.Drawing.Point(8, 456)
        cboカラーto.Name = "cboカラーto"
        cboカラーto.Size = New System.Drawing.Size(20, 28)
        cboカラーto.TabIndex = 430
        cboカラーto.TabStop = False
        cboカラーto.Tag = "22"
        cboカラーto.Visible = False
        '
        'cboカラーFrom
        '
        cboカラーFrom.DropDownWidth = 19
        cboカラーFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cboカラーFrom.FormattingEnabled = True
        cboカラーFrom.IntegralHeight = False
        cboカラーFrom.Location = New System.Drawing.Point(36, 460)
        cboカラーFrom.Name = "cboカラーFrom"
        cboカラーFrom.Size = New System.Drawing.Size(20, 28)
        cboカラーFrom.TabIndex = 431
        cboカラーFrom.TabStop = False
        cboカラーFrom.Tag = "21"
        cboカラーFrom.Visible = False
        '
        'txtカラーTo
        '
        txtカラーTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtカラーTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        txtカラーTo.Location = New System.Drawing.Point(192, 460)
        txtカラーTo.MaxLength = 9
        txtカラーTo.Name = "txtカラーTo"
        txtカラーTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txtカラーTo.NnsDecimal = 0
        txtカラーTo.NnsDefault = ""
        txtカラーTo.NnsErrValue = False
        txtカラーTo.NnsExitCheck = True
        txtカラーTo.NnsFormat = "###0"
        txtカラーTo.NnsMaxByte = 4
        txtカラーTo.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        txtカラーTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtカラーTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txtカラーTo.NnsMsg = "入力は 0-999 です。"
        txtカラーTo.NnsNextFocus = True
        txtカラーTo.NnsOnlyChar = ""
        txtカラーTo.NnsSelAll = True
        txtカラーTo.Nnsﾏｲﾅｽ = False
        txtカラーTo.Size = New System.Drawing.Size(183, 28)
        txtカラーTo.TabIndex = 426
        txtカラーTo.Tag = "34"
        txtカラーTo.Text = "12345678901234"
        txtカラーTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtカラーTo.Visible = False
        '
        'lblカラーから
        '
        lblカラーから.BackColor = System.Drawing.Color.Transparent
        lblカラーから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblカラーから.Enabled = False
        lblカラーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblカラーから.Location = New System.Drawing.Point(48, 464)
        lblカラーから.Name = "lblカラーから"
        lblカラーから.Size = New System.Drawing.Size(30, 28)
        lblカラーから.TabIndex = 429
        lblカラーから.Text = "～～"
        lblカラーから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblカラーから.Visible = False
        '
        'lblカラー
        '
        lblカラー.BackColor = System.Drawing.Color.Transparent
        lblカラー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblカラー.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblカラー.Location = New System.Drawing.Point(40, 456)
        lblカラー.Name = "lblカラー"
        lblカラー.Size = New System.Drawing.Size(150, 28)
        lblカラー.TabIndex = 427
        lblカラー.Tag = "3"
        lblカラー.Text = "カラー:"
        lblカラー.TextAlign = System.Drawing.ContentAlignment.BottomRight
        lblカラー.Visible = False
        '
        'txtカラーFrom
        '
        txtカラーFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtカラーFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        txtカラーFrom.Location = New System.Drawing.Point(188, 452)
        txtカラーFrom.MaxLength = 9
        txtカラーFrom.Name = "txtカラーFrom"
        txtカラーFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txtカラーFrom.NnsDecimal = 0
        txtカラーFrom.NnsDefault = ""
        txtカラーFrom.NnsErrValue = False
        txtカラーFrom.NnsExitCheck = True
        txtカラーFrom.NnsFormat = "###0"
        txtカラーFrom.NnsMaxByte = 4
        txtカラーFrom.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        txtカラーFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtカラーFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txtカラーFrom.NnsMsg = "入力は 0-999 です。"
        txtカラーFrom.NnsNextFocus = True
        txtカラーFrom.NnsOnlyChar = ""
        txtカラーFrom.NnsSelAll = True
        txtカラーFrom.Nnsﾏｲﾅｽ = False
        txtカラーFrom.Size = New System.Drawing.Size(183, 28)
        txtカラーFrom.TabIndex = 425
        txtカラーFrom.Tag = "33"
        txtカラーFrom.Text = "12345678901234"
        txtカラーFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtカラーFrom.Visible = False
        '
        'lblカラーnote
        '
        lblカラーnote.AutoEllipsis = True
        lblカラーnote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        lblカラーnote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblカラーnote.ForeColor = System.Drawing.SystemColors.ControlText
        lblカラーnote.Location = New System.Drawing.Point(120, 464)
        lblカラーnote.Name = "lblカラーnote"
        lblカラーnote.Size = New System.Drawing.Size(436, 20)
        lblカラーnote.TabIndex = 428
        lblカラーnote.Text = "　"
        lblカラーnote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblカラーnote.Visible = False
        '
        'lblサイズNmTo
        '
        lblサイズNmTo.AutoEllipsis = True
        lblサイズNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lblサイズNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblサイズNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblサイズNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        lblサイズNmTo.Location = New System.Drawing.Point(204, 504)
        lblサイズNmTo.Name = "lblサイズNmTo"
        lblサイズNmTo.Size = New System.Drawing.Size(202, 20)
        lblサイズNmTo.TabIndex = 441
        lblサイズNmTo.Text = "　"
        lblサイズNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblサイズNmTo.Visible = False
        '
        'cboサイズTo
        '
        cboサイズTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cboサイズTo.FormattingEnabled = True
        cboサイズTo.IntegralHeight = False
        cboサイズTo.Location = New System.Drawing.Point(24, 492)
        cboサイズTo.Name = "cboサイズTo"
        cboサイズTo.Size = New System.Drawing.Size(20, 28)
        cboサイズTo.TabIndex = 439
        cboサイズTo.TabStop = False
        cboサイズTo.Tag = "22"
        cboサイズTo.Visible = False
        '
        'cboサイズFrom
        '
        cboサイズFrom.DropDownWidth = 19
        cboサイズFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cboサイズFrom.FormattingEnabled = True
        cboサイズFrom.IntegralHeight = False
        cboサイズFrom.Location = New System.Drawing.Point(4, 492)
        cboサイズFrom.Name = "cboサイズFrom"
        cboサイズFrom.Size = New System.Drawing.Size(20, 28)
        cboサイズFrom.TabIndex = 440
        cboサイズFrom.TabStop = False
        cboサイズFrom.Tag = "21"
        cboサイズFrom.Visible = False
        '
        'txtサイズTo
        '
        txtサイズTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtサイズTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        txtサイズTo.Location = New System.Drawing.Point(200, 496)
        txtサイズTo.MaxLength = 9
        txtサイズTo.Name = "txtサイズTo"
        txtサイズTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txtサイズTo.NnsDecimal = 0
        txtサイズTo.NnsDefault = ""
        txtサイズTo.NnsErrValue = False
        txtサイズTo.NnsExitCheck = True
        txtサイズTo.NnsFormat = "###0"
        txtサイズTo.NnsMaxByte = 2
        txtサイズTo.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        txtサイズTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtサイズTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txtサイズTo.NnsMsg = "入力は 0-99 です。"
        txtサイズTo.NnsNextFocus = True
        txtサイズTo.NnsOnlyChar = ""
        txtサイズTo.NnsSelAll = True
        txtサイズTo.Nnsﾏｲﾅｽ = False
        txtサイズTo.Size = New System.Drawing.Size(183, 28)
        txtサイズTo.TabIndex = 435
        txtサイズTo.Tag = "36"
        txtサイズTo.Text = "12345678901234"
        txtサイズTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtサイズTo.Visible = False
        '
        'lblサイズから
        '
        lblサイズから.BackColor = System.Drawing.Color.Transparent
        lblサイズから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblサイズから.Enabled = False
        lblサイズから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblサイズから.Location = New System.Drawing.Point(52, 500)
        lblサイズから.Name = "lblサイズから"
        lblサイズから.Size = New System.Drawing.Size(30, 28)
        lblサイズから.TabIndex = 438
        lblサイズから.Text = "～～"
        lblサイズから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lblサイズから.Visible = False
        '
        'lblサイズ
        '
        lblサイズ.BackColor = System.Drawing.Color.Transparent
        lblサイズ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblサイズ.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblサイズ.Location = New System.Drawing.Point(44, 492)
        lblサイズ.Name = "lblサイズ"
        lblサイズ.Size = New System.Drawing.Size(150, 28)
        lblサイズ.TabIndex = 436
        lblサイズ.Tag = "3"
        lblサイズ.Text = "サイズ:"
        lblサイズ.TextAlign = System.Drawing.ContentAlignment.BottomRight
        lblサイズ.Visible = False
        '
        'txtサイズFrom
        '
        txtサイズFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtサイズFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        txtサイズFrom.Location = New System.Drawing.Point(196, 488)
        txtサイズFrom.MaxLength = 9
        txtサイズFrom.Name = "txtサイズFrom"
        txtサイズFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txtサイズFrom.NnsDecimal = 0
        txtサイズFrom.NnsDefault = ""
        txtサイズFrom.NnsErrValue = False
        txtサイズFrom.NnsExitCheck = True
        txtサイズFrom.NnsFormat = "###0"
        txtサイズFrom.NnsMaxByte = 3
        txtサイズFrom.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        txtサイズFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtサイズFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txtサイズFrom.NnsMsg = "入力は 0-99 です。"
        txtサイズFrom.NnsNextFocus = True
        txtサイズFrom.NnsOnlyChar = ""
        txtサイズFrom.NnsSelAll = True
        txtサイズFrom.Nnsﾏｲﾅｽ = False
        txtサイズFrom.Size = New System.Drawing.Size(183, 28)
        txtサイズFrom.TabIndex = 434
        txtサイズFrom.Tag = "35"
        txtサイズFrom.Text = "12345678901234"
        txtサイズFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txtサイズFrom.Visible = False
        '
        'lblサイズNote
        '
        lblサイズNote.AutoEllipsis = True
        lblサイズNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        lblサイズNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblサイズNote.ForeColor = System.Drawing.SystemColors.ControlText
        lblサイズNote.Location = New System.Drawing.Point(124, 500)
        lblサイズNote.Name = "lblサイズNote"
        lblサイズNote.Size = New System.Drawing.Size(436, 20)
        lblサイズNote.TabIndex = 437
        lblサイズNote.Text = "　"
        lblサイズNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblサイズNote.Visible = False
        '
        'lblサイズNmFrom
        '
        lblサイズNmFrom.AutoEllipsis = True
        lblサイズNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lblサイズNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblサイズNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblサイズNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        lblサイズNmFrom.Location = New System.Drawing.Point(208, 492)
        lblサイズNmFrom.Name = "lblサイズNmFrom"
        lblサイズNmFrom.Size = New System.Drawing.Size(202, 20)
        lblサイズNmFrom.TabIndex = 442
        lblサイズNmFrom.Text = "　"
        lblサイズNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lblサイズNmFrom.Visible = False
        '
        'lbl季節NmTo
        '
        lbl季節NmTo.AutoEllipsis = True
        lbl季節NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbl季節NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl季節NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl季節NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        lbl季節NmTo.Location = New System.Drawing.Point(808, 488)
        lbl季節NmTo.Name = "lbl季節NmTo"
        lbl季節NmTo.Size = New System.Drawing.Size(202, 20)
        lbl季節NmTo.TabIndex = 451
        lbl季節NmTo.Text = "　"
        lbl季節NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lbl季節NmTo.Visible = False
        '
        'lbl季節NmFrom
        '
        lbl季節NmFrom.AutoEllipsis = True
        lbl季節NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        lbl季節NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl季節NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl季節NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        lbl季節NmFrom.Location = New System.Drawing.Point(808, 468)
        lbl季節NmFrom.Name = "lbl季節NmFrom"
        lbl季節NmFrom.Size = New System.Drawing.Size(202, 20)
        lbl季節NmFrom.TabIndex = 450
        lbl季節NmFrom.Text = "　"
        lbl季節NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        lbl季節NmFrom.Visible = False
        '
        'cbo季節To
        '
        cbo季節To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cbo季節To.FormattingEnabled = True
        cbo季節To.IntegralHeight = False
        cbo季節To.Location = New System.Drawing.Point(952, 492)
        cbo季節To.Name = "cbo季節To"
        cbo季節To.Size = New System.Drawing.Size(20, 28)
        cbo季節To.TabIndex = 448
        cbo季節To.TabStop = False
        cbo季節To.Tag = "22"
        cbo季節To.Visible = False
        '
        'cbo季節From
        '
        cbo季節From.DropDownWidth = 19
        cbo季節From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        cbo季節From.FormattingEnabled = True
        cbo季節From.IntegralHeight = False
        cbo季節From.Location = New System.Drawing.Point(964, 480)
        cbo季節From.Name = "cbo季節From"
        cbo季節From.Size = New System.Drawing.Size(20, 28)
        cbo季節From.TabIndex = 449
        cbo季節From.TabStop = False
        cbo季節From.Tag = "21"
        cbo季節From.Visible = False
        '
        'txt季節To
        '
        txt季節To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txt季節To.ImeMode = System.Windows.Forms.ImeMode.Disable
        txt季節To.Location = New System.Drawing.Point(784, 476)
        txt季節To.MaxLength = 9
        txt季節To.Name = "txt季節To"
        txt季節To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        txt季節To.NnsDecimal = 0
        txt季節To.NnsDefault = ""
        txt季節To.NnsErrValue = False
        txt季節To.NnsExitCheck = True
        txt季節To.NnsFormat = "###0"
        txt季節To.NnsMaxByte = 1
        txt季節To.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        txt季節To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        txt季節To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角英数
        txt季節To.NnsMsg = "入力は 0-9 です。"
        txt季節To.NnsNextFocus = True
        txt季節To.NnsOnlyChar = ""
        txt季節To.NnsSelAll = True
        txt季節To.Nnsﾏｲﾅｽ = False
        txt季節To.Size = New System.Drawing.Size(183, 28)
        txt季節To.TabIndex = 444
        txt季節To.Tag = "38"
        txt季節To.Text = "12345678901234"
        txt季節To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        txt季節To.Visible = False
        '
        'lbl季節から
        '
        lbl季節から.BackColor = System.Drawing.Color.Transparent
        lbl季節から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbl季節から.Enabled = False
        lbl季節から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lbl季節から.Location = New System.Drawing.Point(764, 464)
        lbl季節から.Name = "lbl季節から"
        lbl季節から.Size = New System.Drawing.Size(30, 28)
        lbl季節から.TabIndex = 447
        lbl季節から.Text = "～～"
        lbl季節から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

    End Sub

End Class
