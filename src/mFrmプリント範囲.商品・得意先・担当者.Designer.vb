Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OracleClient
Partial Public Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent商品得意先担当者()
        '
        'chk2_4
        '
        Me.chk2_4.AutoSize = True
        Me.chk2_4.Location = New System.Drawing.Point(156, 20)
        Me.chk2_4.Name = "chk2_4"
        Me.chk2_4.Size = New System.Drawing.Size(137, 25)
        Me.chk2_4.TabIndex = 4
        Me.chk2_4.Tag = "0"
        Me.chk2_4.Text = "CheckBox4"
        Me.chk2_4.UseVisualStyleBackColor = True
        Me.chk2_4.Visible = False
        '
        'chk2_3
        '
        Me.chk2_3.AutoSize = True
        Me.chk2_3.Location = New System.Drawing.Point(96, 20)
        Me.chk2_3.Name = "chk2_3"
        Me.chk2_3.Size = New System.Drawing.Size(137, 25)
        Me.chk2_3.TabIndex = 3
        Me.chk2_3.Tag = "0"
        Me.chk2_3.Text = "CheckBox3"
        Me.chk2_3.UseVisualStyleBackColor = True
        Me.chk2_3.Visible = False
        '
        'chk2_2
        '
        Me.chk2_2.AutoSize = True
        Me.chk2_2.Location = New System.Drawing.Point(44, 20)
        Me.chk2_2.Name = "chk2_2"
        Me.chk2_2.Size = New System.Drawing.Size(137, 25)
        Me.chk2_2.TabIndex = 2
        Me.chk2_2.Tag = "0"
        Me.chk2_2.Text = "CheckBox2"
        Me.chk2_2.UseVisualStyleBackColor = True
        Me.chk2_2.Visible = False
        '
        'chk2_1
        '
        Me.chk2_1.AutoSize = True
        Me.chk2_1.Location = New System.Drawing.Point(20, 20)
        Me.chk2_1.Name = "chk2_1"
        Me.chk2_1.Size = New System.Drawing.Size(137, 25)
        Me.chk2_1.TabIndex = 1
        Me.chk2_1.Tag = "0"
        Me.chk2_1.Text = "CheckBox1"
        Me.chk2_1.UseVisualStyleBackColor = True
        Me.chk2_1.Visible = False
        '
        'gbox_rbn_2
        '
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_8)
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_7)
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_6)
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_5)
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_4)
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_3)
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_2)
        Me.gbox_rbn_2.Controls.Add(Me.rbn2_1)
        Me.gbox_rbn_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbox_rbn_2.Location = New System.Drawing.Point(448, 352)
        Me.gbox_rbn_2.Name = "gbox_rbn_2"
        Me.gbox_rbn_2.Size = New System.Drawing.Size(396, 62)
        Me.gbox_rbn_2.TabIndex = 34
        Me.gbox_rbn_2.TabStop = False
        Me.gbox_rbn_2.Tag = "0"
        Me.gbox_rbn_2.Text = "GroupBox_rbn2"
        Me.gbox_rbn_2.Visible = False
        '
        'rbn2_8
        '
        Me.rbn2_8.Location = New System.Drawing.Point(284, 20)
        Me.rbn2_8.Name = "rbn2_8"
        Me.rbn2_8.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_8.TabIndex = 8
        Me.rbn2_8.TabStop = True
        Me.rbn2_8.Tag = "0"
        Me.rbn2_8.Text = "RadioButton4"
        Me.rbn2_8.UseVisualStyleBackColor = True
        Me.rbn2_8.Visible = False
        '
        'rbn2_7
        '
        Me.rbn2_7.Location = New System.Drawing.Point(236, 44)
        Me.rbn2_7.Name = "rbn2_7"
        Me.rbn2_7.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_7.TabIndex = 7
        Me.rbn2_7.TabStop = True
        Me.rbn2_7.Tag = "0"
        Me.rbn2_7.Text = "RadioButton4"
        Me.rbn2_7.UseVisualStyleBackColor = True
        Me.rbn2_7.Visible = False
        '
        'rbn2_6
        '
        Me.rbn2_6.Location = New System.Drawing.Point(208, 44)
        Me.rbn2_6.Name = "rbn2_6"
        Me.rbn2_6.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_6.TabIndex = 6
        Me.rbn2_6.TabStop = True
        Me.rbn2_6.Tag = "0"
        Me.rbn2_6.Text = "RadioButton4"
        Me.rbn2_6.UseVisualStyleBackColor = True
        Me.rbn2_6.Visible = False
        '
        'rbn2_5
        '
        Me.rbn2_5.Location = New System.Drawing.Point(152, 36)
        Me.rbn2_5.Name = "rbn2_5"
        Me.rbn2_5.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_5.TabIndex = 5
        Me.rbn2_5.TabStop = True
        Me.rbn2_5.Tag = "0"
        Me.rbn2_5.Text = "RadioButton4"
        Me.rbn2_5.UseVisualStyleBackColor = True
        Me.rbn2_5.Visible = False
        '
        'rbn2_4
        '
        Me.rbn2_4.Location = New System.Drawing.Point(136, 28)
        Me.rbn2_4.Name = "rbn2_4"
        Me.rbn2_4.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_4.TabIndex = 4
        Me.rbn2_4.TabStop = True
        Me.rbn2_4.Tag = "0"
        Me.rbn2_4.Text = "RadioButton4"
        Me.rbn2_4.UseVisualStyleBackColor = True
        Me.rbn2_4.Visible = False
        '
        'rbn2_3
        '
        Me.rbn2_3.Location = New System.Drawing.Point(92, 24)
        Me.rbn2_3.Name = "rbn2_3"
        Me.rbn2_3.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_3.TabIndex = 3
        Me.rbn2_3.TabStop = True
        Me.rbn2_3.Tag = "0"
        Me.rbn2_3.Text = "RadioButton3"
        Me.rbn2_3.UseVisualStyleBackColor = True
        Me.rbn2_3.Visible = False
        '
        'rbn2_2
        '
        Me.rbn2_2.Location = New System.Drawing.Point(44, 28)
        Me.rbn2_2.Name = "rbn2_2"
        Me.rbn2_2.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_2.TabIndex = 2
        Me.rbn2_2.TabStop = True
        Me.rbn2_2.Tag = "0"
        Me.rbn2_2.Text = "RadioButton2"
        Me.rbn2_2.UseVisualStyleBackColor = True
        Me.rbn2_2.Visible = False
        '
        'rbn2_1
        '
        Me.rbn2_1.Location = New System.Drawing.Point(8, 28)
        Me.rbn2_1.Name = "rbn2_1"
        Me.rbn2_1.Size = New System.Drawing.Size(136, 28)
        Me.rbn2_1.TabIndex = 1
        Me.rbn2_1.TabStop = True
        Me.rbn2_1.Tag = "0"
        Me.rbn2_1.Text = "RadioButton1"
        Me.rbn2_1.UseVisualStyleBackColor = True
        Me.rbn2_1.Visible = False
        '
        'txt商品To
        '
        Me.txt商品To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt商品To.Location = New System.Drawing.Point(800, 156)
        Me.txt商品To.MaxLength = 9
        Me.txt商品To.Name = "txt商品To"
        Me.txt商品To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt商品To.NnsDecimal = CType(0, Byte)
        Me.txt商品To.NnsDefault = ""
        Me.txt商品To.NnsErrValue = False
        Me.txt商品To.NnsExitCheck = True
        Me.txt商品To.NnsFormat = "############0"
        Me.txt商品To.NnsMaxByte = 13
        Me.txt商品To.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt商品To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt商品To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt商品To.NnsNextFocus = True
        Me.txt商品To.NnsOnlyChar = ""
        Me.txt商品To.NnsSelAll = True
        Me.txt商品To.Nnsﾏｲﾅｽ = False
        Me.txt商品To.Size = New System.Drawing.Size(183, 28)
        Me.txt商品To.TabIndex = 18
        Me.txt商品To.Tag = "18"
        Me.txt商品To.Text = "12345678901234"
        Me.txt商品To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt商品To.Visible = False
        '
        'lbl商品NmTo
        '
        Me.lbl商品NmTo.AutoEllipsis = True
        Me.lbl商品NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl商品NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品NmTo.Location = New System.Drawing.Point(740, 172)
        Me.lbl商品NmTo.Name = "lbl商品NmTo"
        Me.lbl商品NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl商品NmTo.TabIndex = 345
        Me.lbl商品NmTo.Text = "　"
        Me.lbl商品NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl商品NmTo.Visible = False
        '
        'lbl商品から
        '
        Me.lbl商品から.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品から.Enabled = False
        Me.lbl商品から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品から.Location = New System.Drawing.Point(760, 156)
        Me.lbl商品から.Name = "lbl商品から"
        Me.lbl商品から.Size = New System.Drawing.Size(30, 28)
        Me.lbl商品から.TabIndex = 344
        Me.lbl商品から.Text = "～～"
        Me.lbl商品から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl商品から.Visible = False
        '
        'lbl商品NmFrom
        '
        Me.lbl商品NmFrom.AutoEllipsis = True
        Me.lbl商品NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl商品NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品NmFrom.Location = New System.Drawing.Point(800, 136)
        Me.lbl商品NmFrom.Name = "lbl商品NmFrom"
        Me.lbl商品NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl商品NmFrom.TabIndex = 342
        Me.lbl商品NmFrom.Text = "　"
        Me.lbl商品NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl商品NmFrom.Visible = False
        '
        'lbl商品
        '
        Me.lbl商品.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品.Location = New System.Drawing.Point(640, 148)
        Me.lbl商品.Name = "lbl商品"
        Me.lbl商品.Size = New System.Drawing.Size(150, 28)
        Me.lbl商品.TabIndex = 341
        Me.lbl商品.Tag = "3"
        Me.lbl商品.Text = "商品:"
        Me.lbl商品.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl商品.Visible = False
        '
        'txt商品From
        '
        Me.txt商品From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt商品From.Location = New System.Drawing.Point(792, 148)
        Me.txt商品From.MaxLength = 9
        Me.txt商品From.Name = "txt商品From"
        Me.txt商品From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt商品From.NnsDecimal = CType(0, Byte)
        Me.txt商品From.NnsDefault = ""
        Me.txt商品From.NnsErrValue = False
        Me.txt商品From.NnsExitCheck = True
        Me.txt商品From.NnsFormat = "############0"
        Me.txt商品From.NnsMaxByte = 13
        Me.txt商品From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt商品From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt商品From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt商品From.NnsNextFocus = True
        Me.txt商品From.NnsOnlyChar = ""
        Me.txt商品From.NnsSelAll = True
        Me.txt商品From.Nnsﾏｲﾅｽ = False
        Me.txt商品From.Size = New System.Drawing.Size(183, 28)
        Me.txt商品From.TabIndex = 17
        Me.txt商品From.Tag = "17"
        Me.txt商品From.Text = "12345678901234"
        Me.txt商品From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt商品From.Visible = False
        '
        'lbl商品Note
        '
        Me.lbl商品Note.AutoEllipsis = True
        Me.lbl商品Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl商品Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品Note.Location = New System.Drawing.Point(784, 176)
        Me.lbl商品Note.Name = "lbl商品Note"
        Me.lbl商品Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl商品Note.TabIndex = 343
        Me.lbl商品Note.Text = "　"
        Me.lbl商品Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl商品Note.Visible = False
        '
        'cbo商品To
        '
        Me.cbo商品To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo商品To.FormattingEnabled = True
        Me.cbo商品To.IntegralHeight = False
        Me.cbo商品To.Location = New System.Drawing.Point(948, 164)
        Me.cbo商品To.Name = "cbo商品To"
        Me.cbo商品To.Size = New System.Drawing.Size(20, 28)
        Me.cbo商品To.TabIndex = 337
        Me.cbo商品To.TabStop = False
        Me.cbo商品To.Tag = " "
        Me.cbo商品To.Visible = False
        '
        'txt得意先To
        '
        Me.txt得意先To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt得意先To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt得意先To.Location = New System.Drawing.Point(808, 212)
        Me.txt得意先To.MaxLength = 9
        Me.txt得意先To.Name = "txt得意先To"
        Me.txt得意先To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt得意先To.NnsDecimal = CType(0, Byte)
        Me.txt得意先To.NnsDefault = ""
        Me.txt得意先To.NnsErrValue = False
        Me.txt得意先To.NnsExitCheck = True
        Me.txt得意先To.NnsFormat = "############0"
        Me.txt得意先To.NnsMaxByte = 13
        Me.txt得意先To.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt得意先To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt得意先To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt得意先To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt得意先To.NnsNextFocus = True
        Me.txt得意先To.NnsOnlyChar = ""
        Me.txt得意先To.NnsSelAll = True
        Me.txt得意先To.Nnsﾏｲﾅｽ = False
        Me.txt得意先To.Size = New System.Drawing.Size(183, 28)
        Me.txt得意先To.TabIndex = 20
        Me.txt得意先To.Tag = "20"
        Me.txt得意先To.Text = "12345678901234"
        Me.txt得意先To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt得意先To.Visible = False
        '
        'lbl得意先NmTo
        '
        Me.lbl得意先NmTo.AutoEllipsis = True
        Me.lbl得意先NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl得意先NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl得意先NmTo.Location = New System.Drawing.Point(816, 216)
        Me.lbl得意先NmTo.Name = "lbl得意先NmTo"
        Me.lbl得意先NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl得意先NmTo.TabIndex = 354
        Me.lbl得意先NmTo.Text = "　"
        Me.lbl得意先NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl得意先NmTo.Visible = False
        '
        'lbl得意先から
        '
        Me.lbl得意先から.BackColor = System.Drawing.Color.Transparent
        Me.lbl得意先から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先から.Enabled = False
        Me.lbl得意先から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先から.Location = New System.Drawing.Point(760, 208)
        Me.lbl得意先から.Name = "lbl得意先から"
        Me.lbl得意先から.Size = New System.Drawing.Size(30, 28)
        Me.lbl得意先から.TabIndex = 353
        Me.lbl得意先から.Text = "～～"
        Me.lbl得意先から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl得意先から.Visible = False
        '
        'lbl得意先NmFrom
        '
        Me.lbl得意先NmFrom.AutoEllipsis = True
        Me.lbl得意先NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl得意先NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl得意先NmFrom.Location = New System.Drawing.Point(800, 204)
        Me.lbl得意先NmFrom.Name = "lbl得意先NmFrom"
        Me.lbl得意先NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl得意先NmFrom.TabIndex = 351
        Me.lbl得意先NmFrom.Text = "　"
        Me.lbl得意先NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl得意先NmFrom.Visible = False
        '
        'lbl得意先
        '
        Me.lbl得意先.BackColor = System.Drawing.Color.Transparent
        Me.lbl得意先.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先.Location = New System.Drawing.Point(644, 196)
        Me.lbl得意先.Name = "lbl得意先"
        Me.lbl得意先.Size = New System.Drawing.Size(150, 28)
        Me.lbl得意先.TabIndex = 350
        Me.lbl得意先.Tag = "3"
        Me.lbl得意先.Text = "得意先:"
        Me.lbl得意先.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl得意先.Visible = False
        '
        'txt得意先From
        '
        Me.txt得意先From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt得意先From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt得意先From.Location = New System.Drawing.Point(796, 196)
        Me.txt得意先From.MaxLength = 9
        Me.txt得意先From.Name = "txt得意先From"
        Me.txt得意先From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt得意先From.NnsDecimal = CType(0, Byte)
        Me.txt得意先From.NnsDefault = ""
        Me.txt得意先From.NnsErrValue = False
        Me.txt得意先From.NnsExitCheck = True
        Me.txt得意先From.NnsFormat = "############0"
        Me.txt得意先From.NnsMaxByte = 13
        Me.txt得意先From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt得意先From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt得意先From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt得意先From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt得意先From.NnsNextFocus = True
        Me.txt得意先From.NnsOnlyChar = ""
        Me.txt得意先From.NnsSelAll = True
        Me.txt得意先From.Nnsﾏｲﾅｽ = False
        Me.txt得意先From.Size = New System.Drawing.Size(183, 28)
        Me.txt得意先From.TabIndex = 19
        Me.txt得意先From.Tag = "19"
        Me.txt得意先From.Text = "12345678901234"
        Me.txt得意先From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt得意先From.Visible = False
        '
        'lbl得意先Note
        '
        Me.lbl得意先Note.AutoEllipsis = True
        Me.lbl得意先Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl得意先Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl得意先Note.Location = New System.Drawing.Point(784, 224)
        Me.lbl得意先Note.Name = "lbl得意先Note"
        Me.lbl得意先Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl得意先Note.TabIndex = 352
        Me.lbl得意先Note.Text = "　"
        Me.lbl得意先Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl得意先Note.Visible = False
        '
        'cbo得意先to
        '
        Me.cbo得意先to.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo得意先to.FormattingEnabled = True
        Me.cbo得意先to.IntegralHeight = False
        Me.cbo得意先to.Location = New System.Drawing.Point(996, 196)
        Me.cbo得意先to.Name = "cbo得意先to"
        Me.cbo得意先to.Size = New System.Drawing.Size(20, 28)
        Me.cbo得意先to.TabIndex = 346
        Me.cbo得意先to.TabStop = False
        Me.cbo得意先to.Tag = "20"
        Me.cbo得意先to.Visible = False
        '
        'cbo得意先From
        '
        Me.cbo得意先From.DropDownWidth = 19
        Me.cbo得意先From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo得意先From.FormattingEnabled = True
        Me.cbo得意先From.IntegralHeight = False
        Me.cbo得意先From.Location = New System.Drawing.Point(980, 196)
        Me.cbo得意先From.Name = "cbo得意先From"
        Me.cbo得意先From.Size = New System.Drawing.Size(20, 28)
        Me.cbo得意先From.TabIndex = 347
        Me.cbo得意先From.TabStop = False
        Me.cbo得意先From.Tag = "19"
        Me.cbo得意先From.Visible = False
        '
        'txt担当者To
        '
        Me.txt担当者To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt担当者To.Location = New System.Drawing.Point(804, 260)
        Me.txt担当者To.MaxLength = 9
        Me.txt担当者To.Name = "txt担当者To"
        Me.txt担当者To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt担当者To.NnsDecimal = CType(0, Byte)
        Me.txt担当者To.NnsDefault = ""
        Me.txt担当者To.NnsErrValue = False
        Me.txt担当者To.NnsExitCheck = True
        Me.txt担当者To.NnsFormat = "############0"
        Me.txt担当者To.NnsMaxByte = 5
        Me.txt担当者To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当者To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt担当者To.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当者To.NnsNextFocus = True
        Me.txt担当者To.NnsOnlyChar = ""
        Me.txt担当者To.NnsSelAll = True
        Me.txt担当者To.Nnsﾏｲﾅｽ = False
        Me.txt担当者To.Size = New System.Drawing.Size(183, 28)
        Me.txt担当者To.TabIndex = 22
        Me.txt担当者To.Tag = "22"
        Me.txt担当者To.Text = "12345678901234"
        Me.txt担当者To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当者To.Visible = False
        '
        'lbl担当者NmTo
        '
        Me.lbl担当者NmTo.AutoEllipsis = True
        Me.lbl担当者NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl担当者NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl担当者NmTo.Location = New System.Drawing.Point(776, 268)
        Me.lbl担当者NmTo.Name = "lbl担当者NmTo"
        Me.lbl担当者NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl担当者NmTo.TabIndex = 363
        Me.lbl担当者NmTo.Text = "　"
        Me.lbl担当者NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl担当者NmTo.Visible = False
        '
        'lbl担当者から
        '
        Me.lbl担当者から.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当者から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者から.Enabled = False
        Me.lbl担当者から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者から.Location = New System.Drawing.Point(764, 260)
        Me.lbl担当者から.Name = "lbl担当者から"
        Me.lbl担当者から.Size = New System.Drawing.Size(30, 28)
        Me.lbl担当者から.TabIndex = 362
        Me.lbl担当者から.Text = "～～"
        Me.lbl担当者から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl担当者から.Visible = False
        '
        'lbl担当者NmFrom
        '
        Me.lbl担当者NmFrom.AutoEllipsis = True
        Me.lbl担当者NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl担当者NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl担当者NmFrom.Location = New System.Drawing.Point(808, 252)
        Me.lbl担当者NmFrom.Name = "lbl担当者NmFrom"
        Me.lbl担当者NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl担当者NmFrom.TabIndex = 360
        Me.lbl担当者NmFrom.Text = "　"
        Me.lbl担当者NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl担当者NmFrom.Visible = False
        '
        'lbl担当者
        '
        Me.lbl担当者.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者.Location = New System.Drawing.Point(668, 272)
        Me.lbl担当者.Name = "lbl担当者"
        Me.lbl担当者.Size = New System.Drawing.Size(150, 28)
        Me.lbl担当者.TabIndex = 359
        Me.lbl担当者.Tag = "3"
        Me.lbl担当者.Text = "担当者:"
        Me.lbl担当者.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl担当者.Visible = False
        '
        'txt担当者From
        '
        Me.txt担当者From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt担当者From.Location = New System.Drawing.Point(796, 248)
        Me.txt担当者From.MaxLength = 9
        Me.txt担当者From.Name = "txt担当者From"
        Me.txt担当者From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt担当者From.NnsDecimal = CType(0, Byte)
        Me.txt担当者From.NnsDefault = ""
        Me.txt担当者From.NnsErrValue = False
        Me.txt担当者From.NnsExitCheck = True
        Me.txt担当者From.NnsFormat = "############0"
        Me.txt担当者From.NnsMaxByte = 5
        Me.txt担当者From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当者From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt担当者From.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当者From.NnsNextFocus = True
        Me.txt担当者From.NnsOnlyChar = ""
        Me.txt担当者From.NnsSelAll = True
        Me.txt担当者From.Nnsﾏｲﾅｽ = False
        Me.txt担当者From.Size = New System.Drawing.Size(183, 28)
        Me.txt担当者From.TabIndex = 21
        Me.txt担当者From.Tag = "21"
        Me.txt担当者From.Text = "12345678901234"
        Me.txt担当者From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当者From.Visible = False
        '
        'lbl担当者Note
        '
        Me.lbl担当者Note.AutoEllipsis = True
        Me.lbl担当者Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl担当者Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl担当者Note.Location = New System.Drawing.Point(784, 276)
        Me.lbl担当者Note.Name = "lbl担当者Note"
        Me.lbl担当者Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl担当者Note.TabIndex = 361
        Me.lbl担当者Note.Text = "　"
        Me.lbl担当者Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl担当者Note.Visible = False
        '
        'cbo担当者To
        '
        Me.cbo担当者To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo担当者To.FormattingEnabled = True
        Me.cbo担当者To.IntegralHeight = False
        Me.cbo担当者To.Location = New System.Drawing.Point(988, 260)
        Me.cbo担当者To.Name = "cbo担当者To"
        Me.cbo担当者To.Size = New System.Drawing.Size(20, 28)
        Me.cbo担当者To.TabIndex = 355
        Me.cbo担当者To.TabStop = False
        Me.cbo担当者To.Tag = "22"
        Me.cbo担当者To.Visible = False
        '
        'cbo担当者From
        '
        Me.cbo担当者From.DropDownWidth = 19
        Me.cbo担当者From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo担当者From.FormattingEnabled = True
        Me.cbo担当者From.IntegralHeight = False
        Me.cbo担当者From.Location = New System.Drawing.Point(980, 248)
        Me.cbo担当者From.Name = "cbo担当者From"
        Me.cbo担当者From.Size = New System.Drawing.Size(20, 28)
        Me.cbo担当者From.TabIndex = 356
        Me.cbo担当者From.TabStop = False
        Me.cbo担当者From.Tag = "21"
        Me.cbo担当者From.Visible = False
        '
        'txtクラスTo
        '
        Me.txtクラスTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtクラスTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtクラスTo.Location = New System.Drawing.Point(804, 312)
        Me.txtクラスTo.MaxLength = 9
        Me.txtクラスTo.Name = "txtクラスTo"
        Me.txtクラスTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtクラスTo.NnsDecimal = CType(0, Byte)
        Me.txtクラスTo.NnsDefault = ""
        Me.txtクラスTo.NnsErrValue = False
        Me.txtクラスTo.NnsExitCheck = True
        Me.txtクラスTo.NnsFormat = "###0"
        Me.txtクラスTo.NnsMaxByte = 4
        Me.txtクラスTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtクラスTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtクラスTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtクラスTo.NnsMsg = "入力は 0-9999 です。"
        Me.txtクラスTo.NnsNextFocus = True
        Me.txtクラスTo.NnsOnlyChar = ""
        Me.txtクラスTo.NnsSelAll = True
        Me.txtクラスTo.Nnsﾏｲﾅｽ = False
        Me.txtクラスTo.Size = New System.Drawing.Size(183, 28)
        Me.txtクラスTo.TabIndex = 365
        Me.txtクラスTo.Tag = "24"
        Me.txtクラスTo.Text = "12345678901234"
        Me.txtクラスTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtクラスTo.Visible = False
        '
        'lblクラスNmTo
        '
        Me.lblクラスNmTo.AutoEllipsis = True
        Me.lblクラスNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblクラスNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNmTo.Location = New System.Drawing.Point(816, 312)
        Me.lblクラスNmTo.Name = "lblクラスNmTo"
        Me.lblクラスNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblクラスNmTo.TabIndex = 372
        Me.lblクラスNmTo.Text = "　"
        Me.lblクラスNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblクラスNmTo.Visible = False
        '
        'lblクラスから
        '
        Me.lblクラスから.BackColor = System.Drawing.Color.Transparent
        Me.lblクラスから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスから.Enabled = False
        Me.lblクラスから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスから.Location = New System.Drawing.Point(772, 300)
        Me.lblクラスから.Name = "lblクラスから"
        Me.lblクラスから.Size = New System.Drawing.Size(30, 28)
        Me.lblクラスから.TabIndex = 371
        Me.lblクラスから.Text = "～～"
        Me.lblクラスから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblクラスから.Visible = False
        '
        'lblクラスNmFrom
        '
        Me.lblクラスNmFrom.AutoEllipsis = True
        Me.lblクラスNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblクラスNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNmFrom.Location = New System.Drawing.Point(812, 304)
        Me.lblクラスNmFrom.Name = "lblクラスNmFrom"
        Me.lblクラスNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblクラスNmFrom.TabIndex = 369
        Me.lblクラスNmFrom.Text = "　"
        Me.lblクラスNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblクラスNmFrom.Visible = False
        '
        'lblクラス
        '
        Me.lblクラス.BackColor = System.Drawing.Color.Transparent
        Me.lblクラス.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラス.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラス.Location = New System.Drawing.Point(484, 440)
        Me.lblクラス.Name = "lblクラス"
        Me.lblクラス.Size = New System.Drawing.Size(150, 28)
        Me.lblクラス.TabIndex = 368
        Me.lblクラス.Tag = "3"
        Me.lblクラス.Text = "クラス:"
        Me.lblクラス.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblクラス.Visible = False
        '
        'txtクラスFrom
        '
        Me.txtクラスFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtクラスFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtクラスFrom.Location = New System.Drawing.Point(808, 296)
        Me.txtクラスFrom.MaxLength = 9
        Me.txtクラスFrom.Name = "txtクラスFrom"
        Me.txtクラスFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtクラスFrom.NnsDecimal = CType(0, Byte)
        Me.txtクラスFrom.NnsDefault = ""
        Me.txtクラスFrom.NnsErrValue = False
        Me.txtクラスFrom.NnsExitCheck = True
        Me.txtクラスFrom.NnsFormat = "###0"
        Me.txtクラスFrom.NnsMaxByte = 4
        Me.txtクラスFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtクラスFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtクラスFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtクラスFrom.NnsMsg = "入力は 0-9999 です。"
        Me.txtクラスFrom.NnsNextFocus = True
        Me.txtクラスFrom.NnsOnlyChar = ""
        Me.txtクラスFrom.NnsSelAll = True
        Me.txtクラスFrom.Nnsﾏｲﾅｽ = False
        Me.txtクラスFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtクラスFrom.TabIndex = 364
        Me.txtクラスFrom.Tag = "23"
        Me.txtクラスFrom.Text = "12345678901234"
        Me.txtクラスFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtクラスFrom.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(784, 376)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(436, 28)
        Me.Label5.TabIndex = 370
        Me.Label5.Text = "　"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label5.Visible = False
        '
        'cboクラスTo
        '
        Me.cboクラスTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboクラスTo.FormattingEnabled = True
        Me.cboクラスTo.IntegralHeight = False
        Me.cboクラスTo.Location = New System.Drawing.Point(976, 316)
        Me.cboクラスTo.Name = "cboクラスTo"
        Me.cboクラスTo.Size = New System.Drawing.Size(20, 28)
        Me.cboクラスTo.TabIndex = 366
        Me.cboクラスTo.TabStop = False
        Me.cboクラスTo.Tag = "22"
        Me.cboクラスTo.Visible = False
        '
        'cboクラスFrom
        '
        Me.cboクラスFrom.DropDownWidth = 19
        Me.cboクラスFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboクラスFrom.FormattingEnabled = True
        Me.cboクラスFrom.IntegralHeight = False
        Me.cboクラスFrom.Location = New System.Drawing.Point(988, 300)
        Me.cboクラスFrom.Name = "cboクラスFrom"
        Me.cboクラスFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboクラスFrom.TabIndex = 367
        Me.cboクラスFrom.TabStop = False
        Me.cboクラスFrom.Tag = "21"
        Me.cboクラスFrom.Visible = False
        '
        'txt委託To
        '
        Me.txt委託To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt委託To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt委託To.Location = New System.Drawing.Point(820, 348)
        Me.txt委託To.MaxLength = 9
        Me.txt委託To.Name = "txt委託To"
        Me.txt委託To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt委託To.NnsDecimal = CType(0, Byte)
        Me.txt委託To.NnsDefault = ""
        Me.txt委託To.NnsErrValue = False
        Me.txt委託To.NnsExitCheck = True
        Me.txt委託To.NnsFormat = "0"
        Me.txt委託To.NnsMaxByte = 1
        Me.txt委託To.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt委託To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt委託To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt委託To.NnsMsg = "入力桁数エラーです。"
        Me.txt委託To.NnsNextFocus = True
        Me.txt委託To.NnsOnlyChar = ""
        Me.txt委託To.NnsSelAll = True
        Me.txt委託To.Nnsﾏｲﾅｽ = False
        Me.txt委託To.Size = New System.Drawing.Size(183, 28)
        Me.txt委託To.TabIndex = 374
        Me.txt委託To.Tag = "26"
        Me.txt委託To.Text = "12345678901234"
        Me.txt委託To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt委託To.Visible = False
        '
        'lbl委託から
        '
        Me.lbl委託から.BackColor = System.Drawing.Color.Transparent
        Me.lbl委託から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl委託から.Enabled = False
        Me.lbl委託から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託から.Location = New System.Drawing.Point(768, 348)
        Me.lbl委託から.Name = "lbl委託から"
        Me.lbl委託から.Size = New System.Drawing.Size(30, 28)
        Me.lbl委託から.TabIndex = 380
        Me.lbl委託から.Text = "～～"
        Me.lbl委託から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl委託から.Visible = False
        '
        'lbl委託
        '
        Me.lbl委託.BackColor = System.Drawing.Color.Transparent
        Me.lbl委託.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl委託.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託.Location = New System.Drawing.Point(652, 340)
        Me.lbl委託.Name = "lbl委託"
        Me.lbl委託.Size = New System.Drawing.Size(150, 28)
        Me.lbl委託.TabIndex = 377
        Me.lbl委託.Tag = "3"
        Me.lbl委託.Text = "委託:"
        Me.lbl委託.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl委託.Visible = False
        '
        'txt委託From
        '
        Me.txt委託From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt委託From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt委託From.Location = New System.Drawing.Point(804, 344)
        Me.txt委託From.MaxLength = 9
        Me.txt委託From.Name = "txt委託From"
        Me.txt委託From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt委託From.NnsDecimal = CType(0, Byte)
        Me.txt委託From.NnsDefault = ""
        Me.txt委託From.NnsErrValue = False
        Me.txt委託From.NnsExitCheck = True
        Me.txt委託From.NnsFormat = "0"
        Me.txt委託From.NnsMaxByte = 1
        Me.txt委託From.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt委託From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt委託From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt委託From.NnsMsg = "入力桁数エラーです。"
        Me.txt委託From.NnsNextFocus = True
        Me.txt委託From.NnsOnlyChar = ""
        Me.txt委託From.NnsSelAll = True
        Me.txt委託From.Nnsﾏｲﾅｽ = False
        Me.txt委託From.Size = New System.Drawing.Size(183, 28)
        Me.txt委託From.TabIndex = 373
        Me.txt委託From.Tag = "25"
        Me.txt委託From.Text = "12345678901234"
        Me.txt委託From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt委託From.Visible = False
        '
        'lbl委託Note
        '
        Me.lbl委託Note.AutoEllipsis = True
        Me.lbl委託Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl委託Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl委託Note.Location = New System.Drawing.Point(788, 360)
        Me.lbl委託Note.Name = "lbl委託Note"
        Me.lbl委託Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl委託Note.TabIndex = 379
        Me.lbl委託Note.Text = "　"
        Me.lbl委託Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl委託Note.Visible = False
        '
        'lblクラスNote
        '
        Me.lblクラスNote.AutoEllipsis = True
        Me.lblクラスNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblクラスNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNote.Location = New System.Drawing.Point(812, 324)
        Me.lblクラスNote.Name = "lblクラスNote"
        Me.lblクラスNote.Size = New System.Drawing.Size(436, 20)
        Me.lblクラスNote.TabIndex = 381
        Me.lblクラスNote.Text = "　"
        Me.lblクラスNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblクラスNote.Visible = False
        '
        'txtレポートTo
        '
        Me.txtレポートTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレポートTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtレポートTo.Location = New System.Drawing.Point(808, 388)
        Me.txtレポートTo.MaxLength = 9
        Me.txtレポートTo.Name = "txtレポートTo"
        Me.txtレポートTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txtレポートTo.NnsDecimal = CType(0, Byte)
        Me.txtレポートTo.NnsDefault = ""
        Me.txtレポートTo.NnsErrValue = False
        Me.txtレポートTo.NnsExitCheck = True
        Me.txtレポートTo.NnsFormat = "###0"
        Me.txtレポートTo.NnsMaxByte = 4
        Me.txtレポートTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレポートTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレポートTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtレポートTo.NnsMsg = "入力桁数エラーです。"
        Me.txtレポートTo.NnsNextFocus = True
        Me.txtレポートTo.NnsOnlyChar = ""
        Me.txtレポートTo.NnsSelAll = True
        Me.txtレポートTo.Nnsﾏｲﾅｽ = False
        Me.txtレポートTo.Size = New System.Drawing.Size(183, 28)
        Me.txtレポートTo.TabIndex = 383
    End Sub
#End Region
End Class
