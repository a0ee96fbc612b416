Partial Class mFrmプリント範囲
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用したまま変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl店舗 = New System.Windows.Forms.Label()
        Me.lbl大分類 = New System.Windows.Forms.Label()
        Me.lbl分類 = New System.Windows.Forms.Label()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lbl処理区分 = New System.Windows.Forms.Label()
        Me.txt分類From = New NnsTextBox.NnsTextBox()
        Me.txt大分類From = New NnsTextBox.NnsTextBox()
        Me.txt店舗From = New NnsTextBox.NnsTextBox()
        Me.lbl部門 = New System.Windows.Forms.Label()
        Me.txt部門From = New NnsTextBox.NnsTextBox()
        Me.txt日付From = New NnsTextBox.NnsTextBox()
        Me.lbl日付 = New System.Windows.Forms.Label()
        Me.txt部門To = New NnsTextBox.NnsTextBox()
        Me.txt分類To = New NnsTextBox.NnsTextBox()
        Me.txt大分類To = New NnsTextBox.NnsTextBox()
        Me.txt店舗To = New NnsTextBox.NnsTextBox()
        Me.lbl部門から = New System.Windows.Forms.Label()
        Me.lbl分類から = New System.Windows.Forms.Label()
        Me.lbl大分類から = New System.Windows.Forms.Label()
        Me.lbl店舗から = New System.Windows.Forms.Label()
        Me.lbl日付NmFrom = New System.Windows.Forms.Label()
        Me.lbl店舗NmFrom = New System.Windows.Forms.Label()
        Me.lbl大分類NmFrom = New System.Windows.Forms.Label()
        Me.lbl分類NmFrom = New System.Windows.Forms.Label()
        Me.lbl部門NmFrom = New System.Windows.Forms.Label()
        Me.lbl部門NmTo = New System.Windows.Forms.Label()
        Me.lbl分類NmTo = New System.Windows.Forms.Label()
        Me.lbl大分類NmTo = New System.Windows.Forms.Label()
        Me.lbl店舗NmTo = New System.Windows.Forms.Label()
        Me.gbox_chk_1 = New System.Windows.Forms.GroupBox()
        Me.chk1_8 = New System.Windows.Forms.CheckBox()
        Me.chk1_7 = New System.Windows.Forms.CheckBox()
        Me.chk1_6 = New System.Windows.Forms.CheckBox()
        Me.chk1_5 = New System.Windows.Forms.CheckBox()
        Me.chk1_4 = New System.Windows.Forms.CheckBox()
        Me.chk1_3 = New System.Windows.Forms.CheckBox()
        Me.chk1_2 = New System.Windows.Forms.CheckBox()
        Me.chk1_1 = New System.Windows.Forms.CheckBox()
        Me.cbo部門From = New System.Windows.Forms.ComboBox()
        Me.cbo分類From = New System.Windows.Forms.ComboBox()
        Me.cbo大分類From = New System.Windows.Forms.ComboBox()
        Me.cbo店舗From = New System.Windows.Forms.ComboBox()
        Me.cbo部門To = New System.Windows.Forms.ComboBox()
        Me.cbo分類To = New System.Windows.Forms.ComboBox()
        Me.cbo大分類To = New System.Windows.Forms.ComboBox()
        Me.cbo店舗To = New System.Windows.Forms.ComboBox()
        Me.cbo日付From = New System.Windows.Forms.ComboBox()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.lbl店舗Note = New System.Windows.Forms.Label()
        Me.lbl日付Note = New System.Windows.Forms.Label()
        Me.lbl大分類Note = New System.Windows.Forms.Label()
        Me.lbl分類Note = New System.Windows.Forms.Label()
        Me.lbl部門Note = New System.Windows.Forms.Label()
        Me.txt日付To = New NnsTextBox.NnsTextBox()
        Me.mcl_NotUse = New System.Windows.Forms.MonthCalendar()
        Me.lbl仕入先Note = New System.Windows.Forms.Label()
        Me.lbl仕入先NmTo = New System.Windows.Forms.Label()
        Me.lbl仕入先NmFrom = New System.Windows.Forms.Label()
        Me.lbl仕入先から = New System.Windows.Forms.Label()
        Me.txt仕入先To = New NnsTextBox.NnsTextBox()
        Me.lbl仕入先 = New System.Windows.Forms.Label()
        Me.txt仕入先From = New NnsTextBox.NnsTextBox()
        Me.cbo仕入先from = New System.Windows.Forms.ComboBox()
        Me.cbo仕入先To = New System.Windows.Forms.ComboBox()
        Me.lblメーカーNote = New System.Windows.Forms.Label()
        Me.lblメーカーNmTo = New System.Windows.Forms.Label()
        Me.lblメーカーNmFrom = New System.Windows.Forms.Label()
        Me.lblメーカーから = New System.Windows.Forms.Label()
        Me.txtメーカーTo = New NnsTextBox.NnsTextBox()
        Me.lblメーカー = New System.Windows.Forms.Label()
        Me.txtメーカーFrom = New NnsTextBox.NnsTextBox()
        Me.cboメーカーFrom = New System.Windows.Forms.ComboBox()
        Me.cboメーカーTo = New System.Windows.Forms.ComboBox()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.gbox_rbn_1 = New System.Windows.Forms.GroupBox()
        Me.rbn1_8 = New System.Windows.Forms.RadioButton()
        Me.rbn1_7 = New System.Windows.Forms.RadioButton()
        Me.rbn1_6 = New System.Windows.Forms.RadioButton()
        Me.rbn1_5 = New System.Windows.Forms.RadioButton()
        Me.rbn1_4 = New System.Windows.Forms.RadioButton()
        Me.rbn1_3 = New System.Windows.Forms.RadioButton()
        Me.rbn1_2 = New System.Windows.Forms.RadioButton()
        Me.rbn1_1 = New System.Windows.Forms.RadioButton()
        Me.lbl日付から = New System.Windows.Forms.Label()
        Me.cbo日付To = New System.Windows.Forms.ComboBox()
        Me.lbl日付NmTo = New System.Windows.Forms.Label()
        Me.lbl年月NmFrom = New System.Windows.Forms.Label()
        Me.lbl年月 = New System.Windows.Forms.Label()
        Me.txt年月From = New NnsTextBox.NnsTextBox()
        Me.lbl年月Note = New System.Windows.Forms.Label()
        Me.cbo年月From = New System.Windows.Forms.ComboBox()
        Me.lbl年月から = New System.Windows.Forms.Label()
        Me.cbo年月To = New System.Windows.Forms.ComboBox()
        Me.txt年月To = New NnsTextBox.NnsTextBox()
        Me.lbl年月NmTo = New System.Windows.Forms.Label()
        Me.gbox_chk_2 = New System.Windows.Forms.GroupBox()
        Me.chk2_8 = New System.Windows.Forms.CheckBox()
        Me.chk2_7 = New System.Windows.Forms.CheckBox()
        Me.chk2_6 = New System.Windows.Forms.CheckBox()
        Me.chk2_5 = New System.Windows.Forms.CheckBox()
        Me.chk2_4 = New System.Windows.Forms.CheckBox()
        Me.chk2_3 = New System.Windows.Forms.CheckBox()
        Me.chk2_2 = New System.Windows.Forms.CheckBox()
        Me.chk2_1 = New System.Windows.Forms.CheckBox()
        Me.gbox_rbn_2 = New System.Windows.Forms.GroupBox()
        Me.rbn2_8 = New System.Windows.Forms.RadioButton()
        Me.rbn2_7 = New System.Windows.Forms.RadioButton()
        Me.rbn2_6 = New System.Windows.Forms.RadioButton()
        Me.rbn2_5 = New System.Windows.Forms.RadioButton()
        Me.rbn2_4 = New System.Windows.Forms.RadioButton()
        Me.rbn2_3 = New System.Windows.Forms.RadioButton()
        Me.rbn2_2 = New System.Windows.Forms.RadioButton()
        Me.rbn2_1 = New System.Windows.Forms.RadioButton()
        Me.txt商品To = New NnsTextBox.NnsTextBox()
        Me.lbl商品NmTo = New System.Windows.Forms.Label()
        Me.lbl商品から = New System.Windows.Forms.Label()
        Me.lbl商品NmFrom = New System.Windows.Forms.Label()
        Me.lbl商品 = New System.Windows.Forms.Label()
        Me.txt商品From = New NnsTextBox.NnsTextBox()
        Me.lbl商品Note = New System.Windows.Forms.Label()
        Me.cbo商品To = New System.Windows.Forms.ComboBox()
        Me.txt得意先To = New NnsTextBox.NnsTextBox()
        Me.lbl得意先NmTo = New System.Windows.Forms.Label()
        Me.lbl得意先から = New System.Windows.Forms.Label()
        Me.lbl得意先NmFrom = New System.Windows.Forms.Label()
        Me.lbl得意先 = New System.Windows.Forms.Label()
        Me.txt得意先From = New NnsTextBox.NnsTextBox()
        Me.lbl得意先Note = New System.Windows.Forms.Label()
        Me.cbo得意先to = New System.Windows.Forms.ComboBox()
        Me.cbo得意先From = New System.Windows.Forms.ComboBox()
        Me.txt担当者To = New NnsTextBox.NnsTextBox()
        Me.lbl担当者NmTo = New System.Windows.Forms.Label()
        Me.lbl担当者から = New System.Windows.Forms.Label()
        Me.lbl担当者NmFrom = New System.Windows.Forms.Label()
        Me.lbl担当者 = New System.Windows.Forms.Label()
        Me.txt担当者From = New NnsTextBox.NnsTextBox()
        Me.lbl担当者Note = New System.Windows.Forms.Label()
        Me.cbo担当者To = New System.Windows.Forms.ComboBox()
        Me.cbo担当者From = New System.Windows.Forms.ComboBox()
        Me.txtクラスTo = New NnsTextBox.NnsTextBox()
        Me.lblクラスNmTo = New System.Windows.Forms.Label()
        Me.lblクラスから = New System.Windows.Forms.Label()
        Me.lblクラスNmFrom = New System.Windows.Forms.Label()
        Me.lblクラス = New System.Windows.Forms.Label()
        Me.txtクラスFrom = New NnsTextBox.NnsTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboクラスTo = New System.Windows.Forms.ComboBox()
        Me.cboクラスFrom = New System.Windows.Forms.ComboBox()
        Me.txt委託To = New NnsTextBox.NnsTextBox()
        Me.lbl委託から = New System.Windows.Forms.Label()
        Me.lbl委託 = New System.Windows.Forms.Label()
        Me.txt委託From = New NnsTextBox.NnsTextBox()
        Me.lbl委託Note = New System.Windows.Forms.Label()
        Me.lblクラスNote = New System.Windows.Forms.Label()
        Me.txtレポートTo = New NnsTextBox.NnsTextBox()
        Me.lblレポートから = New System.Windows.Forms.Label()
        Me.lblレポート = New System.Windows.Forms.Label()
        Me.txtレポートFrom = New NnsTextBox.NnsTextBox()
        Me.lblレポートNote = New System.Windows.Forms.Label()
        Me.txtレジTo = New NnsTextBox.NnsTextBox()
        Me.lblレジから = New System.Windows.Forms.Label()
        Me.lblレジ = New System.Windows.Forms.Label()
        Me.txtレジFrom = New NnsTextBox.NnsTextBox()
        Me.lblレジNote = New System.Windows.Forms.Label()
        Me.rbn3_3 = New System.Windows.Forms.RadioButton()
        Me.rbn3_2 = New System.Windows.Forms.RadioButton()
        Me.rbn3_1 = New System.Windows.Forms.RadioButton()
        Me.rbn3_4 = New System.Windows.Forms.RadioButton()
        Me.rbn3_6 = New System.Windows.Forms.RadioButton()
        Me.gbox_rbn_3 = New System.Windows.Forms.GroupBox()
        Me.rbn3_8 = New System.Windows.Forms.RadioButton()
        Me.rbn3_7 = New System.Windows.Forms.RadioButton()
        Me.rbn3_5 = New System.Windows.Forms.RadioButton()
        Me.lblレジNmTo = New System.Windows.Forms.Label()
        Me.lblレジNmFrom = New System.Windows.Forms.Label()
        Me.cboレジTo = New System.Windows.Forms.ComboBox()
        Me.cboレジFrom = New System.Windows.Forms.ComboBox()
        Me.lbl品番NmTo = New System.Windows.Forms.Label()
        Me.lbl品番NmFrom = New System.Windows.Forms.Label()
        Me.cbo品番To = New System.Windows.Forms.ComboBox()
        Me.cbo品番From = New System.Windows.Forms.ComboBox()
        Me.txt品番to = New NnsTextBox.NnsTextBox()
        Me.lbl品番から = New System.Windows.Forms.Label()
        Me.lbl品番 = New System.Windows.Forms.Label()
        Me.txt品番From = New NnsTextBox.NnsTextBox()
        Me.lbl品番Note = New System.Windows.Forms.Label()
        Me.lblカラーNmTo = New System.Windows.Forms.Label()
        Me.lblカラーNmFrom = New System.Windows.Forms.Label()
        Me.cboカラーto = New System.Windows.Forms.ComboBox()
        Me.cboカラーFrom = New System.Windows.Forms.ComboBox()
        Me.txtカラーTo = New NnsTextBox.NnsTextBox()
        Me.lblカラーから = New System.Windows.Forms.Label()
        Me.lblカラー = New System.Windows.Forms.Label()
        Me.txtカラーFrom = New NnsTextBox.NnsTextBox()
        Me.lblカラーnote = New System.Windows.Forms.Label()
        Me.lblサイズNmTo = New System.Windows.Forms.Label()
        Me.cboサイズTo = New System.Windows.Forms.ComboBox()
        Me.cboサイズFrom = New System.Windows.Forms.ComboBox()
        Me.txtサイズTo = New NnsTextBox.NnsTextBox()
        Me.lblサイズから = New System.Windows.Forms.Label()
        Me.lblサイズ = New System.Windows.Forms.Label()
        Me.txtサイズFrom = New NnsTextBox.NnsTextBox()
        Me.lblサイズNote = New System.Windows.Forms.Label()
        Me.lblサイズNmFrom = New System.Windows.Forms.Label()
        Me.lbl季節NmTo = New System.Windows.Forms.Label()
        Me.lbl季節NmFrom = New System.Windows.Forms.Label()
        Me.cbo季節To = New System.Windows.Forms.ComboBox()
        Me.cbo季節From = New System.Windows.Forms.ComboBox()
        Me.txt季節To = New NnsTextBox.NnsTextBox()
        Me.lbl季節から = New System.Windows.Forms.Label()
        Me.lbl季節 = New System.Windows.Forms.Label()
        Me.txt季節From = New NnsTextBox.NnsTextBox()
        Me.lbl季節note = New System.Windows.Forms.Label()
        Me.cbo年月日To = New System.Windows.Forms.ComboBox()
        Me.lbl年月日NmFrom = New System.Windows.Forms.Label()
        Me.lbl年月日 = New System.Windows.Forms.Label()
        Me.txt年月日To = New NnsTextBox.NnsTextBox()
        Me.cbo年月日From = New System.Windows.Forms.ComboBox()
        Me.lbl年月日から = New System.Windows.Forms.Label()
        Me.txt年月日From = New NnsTextBox.NnsTextBox()
        Me.lbl年月日note = New System.Windows.Forms.Label()
        Me.lbl年月日NmTo = New System.Windows.Forms.Label()
        Me.cbo年月日２To = New System.Windows.Forms.ComboBox()
        Me.lbl年月日２ = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.lbl年月日２から = New System.Windows.Forms.Label()
        Me.txt年月日２From = New NnsTextBox.NnsTextBox()
        Me.lbl年月日２NmTo = New System.Windows.Forms.Label()
        Me.lbl年月日２NmFrom = New System.Windows.Forms.Label()
        Me.txt年月日２To = New NnsTextBox.NnsTextBox()
        Me.lbl年月日２Note = New System.Windows.Forms.Label()
        Me.cbo年月日２From = New System.Windows.Forms.ComboBox()
        Me.cbo年月日３From = New System.Windows.Forms.ComboBox()
        Me.txt年月日３From = New NnsTextBox.NnsTextBox()
        Me.lbl年月日３NmFrom = New System.Windows.Forms.Label()
        Me.cbo年月日３To = New System.Windows.Forms.ComboBox()
        Me.lbl年月日３ = New System.Windows.Forms.Label()
        Me.lbl年月日３から = New System.Windows.Forms.Label()
        Me.lbl年月日３NmTo = New System.Windows.Forms.Label()
        Me.lbl年月日３Note = New System.Windows.Forms.Label()
        Me.txt年月日３To = New NnsTextBox.NnsTextBox()
        Me.txt年月日４To = New NnsTextBox.NnsTextBox()
        Me.cbo年月日４From = New System.Windows.Forms.ComboBox()
        Me.txt年月日４From = New NnsTextBox.NnsTextBox()
        Me.lbl年月日４NmFrom = New System.Windows.Forms.Label()
        Me.cbo年月日４To = New System.Windows.Forms.ComboBox()
        Me.lbl年月日４ = New System.Windows.Forms.Label()
        Me.lbl年月日４から = New System.Windows.Forms.Label()
        Me.lbl年月日４NmTo = New System.Windows.Forms.Label()
        Me.lbl年月日４Note = New System.Windows.Forms.Label()
        Me.txt季節Free = New NnsTextBox.NnsTextBox()
        Me.txt店舗Free = New NnsTextBox.NnsTextBox()
        Me.txt部門Free = New NnsTextBox.NnsTextBox()
        Me.txt仕入先Free = New NnsTextBox.NnsTextBox()
        Me.txtメーカーFree = New NnsTextBox.NnsTextBox()
        Me.lbl年月日５Note = New System.Windows.Forms.Label()
        Me.txt年月日５To = New NnsTextBox.NnsTextBox()
        Me.txt年月日５From = New NnsTextBox.NnsTextBox()
        Me.cbo年月日５From = New System.Windows.Forms.ComboBox()
        Me.cbo年月日５To = New System.Windows.Forms.ComboBox()
        Me.lbl年月日５NmTo = New System.Windows.Forms.Label()
        Me.lbl年月日５NmFrom = New System.Windows.Forms.Label()
        Me.lbl年月日５ = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl年月日５から = New System.Windows.Forms.Label()
        Me.Cbo商品From = New System.Windows.Forms.ComboBox()
        Me.txtカラー名称To = New NnsTextBox.NnsTextBox()
        Me.lblカラー名称から = New System.Windows.Forms.Label()
        Me.lblカラー名称 = New System.Windows.Forms.Label()
        Me.txtカラー名称From = New NnsTextBox.NnsTextBox()
        Me.txtサイズ名称To = New NnsTextBox.NnsTextBox()
        Me.lblサイズ名称から = New System.Windows.Forms.Label()
        Me.lblサイズ名称 = New System.Windows.Forms.Label()
        Me.txtサイズ名称From = New NnsTextBox.NnsTextBox()
        Me.lblカラー名称Note = New System.Windows.Forms.Label()
        Me.lblサイズ名称Note = New System.Windows.Forms.Label()
        Me.cbo店舗１To = New System.Windows.Forms.ComboBox()
        Me.lbl店舗１NmTo = New System.Windows.Forms.Label()
        Me.lbl店舗１NmFrom = New System.Windows.Forms.Label()
        Me.lbl店舗１から = New System.Windows.Forms.Label()
        Me.txt店舗１From = New NnsTextBox.NnsTextBox()
        Me.lbl店舗１ = New System.Windows.Forms.Label()
        Me.txt店舗１To = New NnsTextBox.NnsTextBox()
        Me.cbo店舗１from = New System.Windows.Forms.ComboBox()
        Me.lbl店舗１Note = New System.Windows.Forms.Label()
        Me.txt店舗１Free = New NnsTextBox.NnsTextBox()
        Me.cboテンダーTo = New System.Windows.Forms.ComboBox()
        Me.lblテンダーNmFrom = New System.Windows.Forms.Label()
        Me.lblテンダーNmTo = New System.Windows.Forms.Label()
        Me.lblテンダーから = New System.Windows.Forms.Label()
        Me.txtテンダーTo = New NnsTextBox.NnsTextBox()
        Me.lblテンダー = New System.Windows.Forms.Label()
        Me.txtテンダーFrom = New NnsTextBox.NnsTextBox()
        Me.cboテンダーFrom = New System.Windows.Forms.ComboBox()
        Me.lblテンダーNote = New System.Windows.Forms.Label()
        Me.txt得意先Free = New NnsTextBox.NnsTextBox()
        Me.lbl会社名称 = New System.Windows.Forms.Label()
        Me.gbox_chk_1.SuspendLayout()
        Me.gbox_rbn_1.SuspendLayout()
        Me.gbox_chk_2.SuspendLayout()
        Me.gbox_rbn_2.SuspendLayout()
        Me.gbox_rbn_3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl店舗
        '
        Me.lbl店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗.Location = New System.Drawing.Point(36, 96)
        Me.lbl店舗.Name = "lbl店舗"
        Me.lbl店舗.Size = New System.Drawing.Size(150, 28)
        Me.lbl店舗.TabIndex = 0
        Me.lbl店舗.Text = "店舗:"
        Me.lbl店舗.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl店舗.Visible = False
        '
        'lbl大分類
        '
        Me.lbl大分類.BackColor = System.Drawing.Color.Transparent
        Me.lbl大分類.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類.Location = New System.Drawing.Point(32, 188)
        Me.lbl大分類.Name = "lbl大分類"
        Me.lbl大分類.Size = New System.Drawing.Size(150, 28)
        Me.lbl大分類.TabIndex = 0
        Me.lbl大分類.Tag = "5"
        Me.lbl大分類.Text = "大分類:"
        Me.lbl大分類.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl大分類.Visible = False
        '
        'lbl分類
        '
        Me.lbl分類.BackColor = System.Drawing.Color.Transparent
        Me.lbl分類.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類.Location = New System.Drawing.Point(32, 232)
        Me.lbl分類.Name = "lbl分類"
        Me.lbl分類.Size = New System.Drawing.Size(150, 28)
        Me.lbl分類.TabIndex = 0
        Me.lbl分類.Tag = "9"
        Me.lbl分類.Text = "分類:"
        Me.lbl分類.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl分類.Visible = False
        '
        'CntFP
        '
        Me.CntFP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CntFP.Location = New System.Drawing.Point(0, 612)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 104)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(4, 68)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(253, 20)
        Me.lbl処理区分.TabIndex = 0
        Me.lbl処理区分.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txt分類From
        '
        Me.txt分類From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt分類From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt分類From.Location = New System.Drawing.Point(184, 232)
        Me.txt分類From.MaxLength = 4
        Me.txt分類From.Name = "txt分類From"
        Me.txt分類From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt分類From.NnsDecimal = 0
        Me.txt分類From.NnsDefault = ""
        Me.txt分類From.NnsErrValue = False
        Me.txt分類From.NnsExitCheck = True
        Me.txt分類From.NnsFormat = "###0"
        Me.txt分類From.NnsMaxByte = 4
        Me.txt分類From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt分類From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt分類From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt分類From.NnsMsg = "入力は 0-9999 です。"
        Me.txt分類From.NnsNextFocus = True
        Me.txt分類From.NnsOnlyChar = ""
        Me.txt分類From.NnsSelAll = True
        Me.txt分類From.Nnsﾏｲﾅｽ = False
        Me.txt分類From.Size = New System.Drawing.Size(183, 28)
        Me.txt分類From.TabIndex = 9
        Me.txt分類From.Tag = "9"
        Me.txt分類From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt分類From.Visible = False
        '
        'txt大分類From
        '
        Me.txt大分類From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt大分類From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt大分類From.Location = New System.Drawing.Point(184, 188)
        Me.txt大分類From.MaxLength = 4
        Me.txt大分類From.Name = "txt大分類From"
        Me.txt大分類From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt大分類From.NnsDecimal = 0
        Me.txt大分類From.NnsDefault = ""
        Me.txt大分類From.NnsErrValue = False
        Me.txt大分類From.NnsExitCheck = True
        Me.txt大分類From.NnsFormat = "###0"
        Me.txt大分類From.NnsMaxByte = 4
        Me.txt大分類From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt大分類From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt大分類From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt大分類From.NnsMsg = "入力は 0-9999 です。"
        Me.txt大分類From.NnsNextFocus = True
        Me.txt大分類From.NnsOnlyChar = ""
        Me.txt大分類From.NnsSelAll = True
        Me.txt大分類From.Nnsﾏｲﾅｽ = False
        Me.txt大分類From.Size = New System.Drawing.Size(183, 28)
        Me.txt大分類From.TabIndex = 7
        Me.txt大分類From.Tag = "7"
        Me.txt大分類From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt大分類From.Visible = False
        '
        'txt店舗From
        '
        Me.txt店舗From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗From.Location = New System.Drawing.Point(184, 96)
        Me.txt店舗From.MaxLength = 5
        Me.txt店舗From.Name = "txt店舗From"
        Me.txt店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt店舗From.NnsDecimal = 0
        Me.txt店舗From.NnsDefault = ""
        Me.txt店舗From.NnsErrValue = False
        Me.txt店舗From.NnsExitCheck = True
        Me.txt店舗From.NnsFormat = "####0"
        Me.txt店舗From.NnsMaxByte = 5
        Me.txt店舗From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt店舗From.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗From.NnsNextFocus = True
        Me.txt店舗From.NnsOnlyChar = ""
        Me.txt店舗From.NnsSelAll = True
        Me.txt店舗From.Nnsﾏｲﾅｽ = False
        Me.txt店舗From.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗From.TabIndex = 1
        Me.txt店舗From.Tag = "1"
        Me.txt店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗From.Visible = False
        '
        'lbl部門
        '
        Me.lbl部門.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門.Location = New System.Drawing.Point(28, 280)
        Me.lbl部門.Name = "lbl部門"
        Me.lbl部門.Size = New System.Drawing.Size(150, 28)
        Me.lbl部門.TabIndex = 8
        Me.lbl部門.Tag = "11"
        Me.lbl部門.Text = "部門:"
        Me.lbl部門.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl部門.Visible = False
        '
        'txt部門From
        '
        Me.txt部門From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt部門From.Location = New System.Drawing.Point(180, 280)
        Me.txt部門From.MaxLength = 4
        Me.txt部門From.Name = "txt部門From"
        Me.txt部門From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt部門From.NnsDecimal = 0
        Me.txt部門From.NnsDefault = ""
        Me.txt部門From.NnsErrValue = False
        Me.txt部門From.NnsExitCheck = True
        Me.txt部門From.NnsFormat = "###0"
        Me.txt部門From.NnsMaxByte = 4
        Me.txt部門From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt部門From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt部門From.NnsMsg = "入力は 0-9999 です。"
        Me.txt部門From.NnsNextFocus = True
        Me.txt部門From.NnsOnlyChar = ""
        Me.txt部門From.NnsSelAll = True
        Me.txt部門From.Nnsﾏｲﾅｽ = False
        Me.txt部門From.Size = New System.Drawing.Size(183, 28)
        Me.txt部門From.TabIndex = 11
        Me.txt部門From.Tag = "11"
        Me.txt部門From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt部門From.Visible = False
        '
        'txt日付From
        '
        Me.txt日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt日付From.Location = New System.Drawing.Point(204, 130)
        Me.txt日付From.MaxLength = 8
        Me.txt日付From.Name = "txt日付From"
        Me.txt日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt日付From.NnsDecimal = 0
        Me.txt日付From.NnsDefault = ""
        Me.txt日付From.NnsErrValue = False
        Me.txt日付From.NnsExitCheck = True
        Me.txt日付From.NnsFormat = "0000/00/00"
        Me.txt日付From.NnsMaxByte = 8
        Me.txt日付From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt日付From.NnsMsg = "入力は 日付 です。"
        Me.txt日付From.NnsNextFocus = True
        Me.txt日付From.NnsOnlyChar = ""
        Me.txt日付From.NnsSelAll = True
        Me.txt日付From.Nnsﾏｲﾅｽ = False
        Me.txt日付From.Size = New System.Drawing.Size(183, 28)
        Me.txt日付From.TabIndex = 5
        Me.txt日付From.Tag = "5"
        Me.txt日付From.Text = "12345678901234"
        Me.txt日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt日付From.Visible = False
        '
        'lbl日付
        '
        Me.lbl日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付.Location = New System.Drawing.Point(36, 144)
        Me.lbl日付.Name = "lbl日付"
        Me.lbl日付.Size = New System.Drawing.Size(150, 28)
        Me.lbl日付.TabIndex = 56
        Me.lbl日付.Tag = "3"
        Me.lbl日付.Text = "日付:"
        Me.lbl日付.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl日付.Visible = False
        '
        'txt部門To
        '
        Me.txt部門To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt部門To.Location = New System.Drawing.Point(208, 292)
        Me.txt部門To.MaxLength = 5
        Me.txt部門To.Name = "txt部門To"
        Me.txt部門To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt部門To.NnsDecimal = 0
        Me.txt部門To.NnsDefault = ""
        Me.txt部門To.NnsErrValue = False
        Me.txt部門To.NnsExitCheck = True
        Me.txt部門To.NnsFormat = "###0"
        Me.txt部門To.NnsMaxByte = 4
        Me.txt部門To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt部門To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt部門To.NnsMsg = "入力は 0-9999 です。"
        Me.txt部門To.NnsNextFocus = True
        Me.txt部門To.NnsOnlyChar = ""
        Me.txt部門To.NnsSelAll = True
        Me.txt部門To.Nnsﾏｲﾅｽ = False
        Me.txt部門To.Size = New System.Drawing.Size(183, 28)
        Me.txt部門To.TabIndex = 12
        Me.txt部門To.Tag = "12"
        Me.txt部門To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt部門To.Visible = False
        '
        'txt分類To
        '
        Me.txt分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt分類To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt分類To.Location = New System.Drawing.Point(208, 244)
        Me.txt分類To.MaxLength = 4
        Me.txt分類To.Name = "txt分類To"
        Me.txt分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt分類To.NnsDecimal = 0
        Me.txt分類To.NnsDefault = ""
        Me.txt分類To.NnsErrValue = False
        Me.txt分類To.NnsExitCheck = True
        Me.txt分類To.NnsFormat = "###0"
        Me.txt分類To.NnsMaxByte = 4
        Me.txt分類To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt分類To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt分類To.NnsNextFocus = True
        Me.txt分類To.NnsOnlyChar = ""
        Me.txt分類To.NnsSelAll = True
        Me.txt分類To.Nnsﾏｲﾅｽ = False
        Me.txt分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt分類To.TabIndex = 10
        Me.txt分類To.Tag = "10"
        Me.txt分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt分類To.Visible = False
        '
        'txt大分類To
        '
        Me.txt大分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt大分類To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt大分類To.Location = New System.Drawing.Point(204, 196)
        Me.txt大分類To.MaxLength = 5
        Me.txt大分類To.Name = "txt大分類To"
        Me.txt大分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt大分類To.NnsDecimal = 0
        Me.txt大分類To.NnsDefault = ""
        Me.txt大分類To.NnsErrValue = False
        Me.txt大分類To.NnsExitCheck = True
        Me.txt大分類To.NnsFormat = "###0"
        Me.txt大分類To.NnsMaxByte = 4
        Me.txt大分類To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt大分類To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt大分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt大分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt大分類To.NnsNextFocus = True
        Me.txt大分類To.NnsOnlyChar = ""
        Me.txt大分類To.NnsSelAll = True
        Me.txt大分類To.Nnsﾏｲﾅｽ = False
        Me.txt大分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt大分類To.TabIndex = 8
        Me.txt大分類To.Tag = "8"
        Me.txt大分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt大分類To.Visible = False
        '
        'txt店舗To
        '
        Me.txt店舗To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗To.Location = New System.Drawing.Point(208, 104)
        Me.txt店舗To.MaxLength = 5
        Me.txt店舗To.Name = "txt店舗To"
        Me.txt店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.なし
        Me.txt店舗To.NnsDecimal = 0
        Me.txt店舗To.NnsDefault = ""
        Me.txt店舗To.NnsErrValue = False
        Me.txt店舗To.NnsExitCheck = True
        Me.txt店舗To.NnsFormat = "####0"
        Me.txt店舗To.NnsMaxByte = 5
        Me.txt店舗To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt店舗To.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗To.NnsNextFocus = True
        Me.txt店舗To.NnsOnlyChar = ""
        Me.txt店舗To.NnsSelAll = True
        Me.txt店舗To.Nnsﾏｲﾅｽ = False
        Me.txt店舗To.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗To.TabIndex = 2
        Me.txt店舗To.Tag = "2"
        Me.txt店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗To.Visible = False
        '
        'lbl部門から
        '
        Me.lbl部門から.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門から.Enabled = False
        Me.lbl部門から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門から.Location = New System.Drawing.Point(32, 280)
        Me.lbl部門から.Name = "lbl部門から"
        Me.lbl部門から.Size = New System.Drawing.Size(30, 28)
        Me.lbl部門から.TabIndex = 88
        Me.lbl部門から.Text = "～"
        Me.lbl部門から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl部門から.Visible = False
        '
        'lbl分類から
        '
        Me.lbl分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl分類から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類から.Enabled = False
        Me.lbl分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類から.Location = New System.Drawing.Point(20, 232)
        Me.lbl分類から.Name = "lbl分類から"
        Me.lbl分類から.Size = New System.Drawing.Size(30, 28)
        Me.lbl分類から.TabIndex = 85
        Me.lbl分類から.Text = "～"
        Me.lbl分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl分類から.Visible = False
        '
        'lbl大分類から
        '
        Me.lbl大分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl大分類から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類から.Enabled = False
        Me.lbl大分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類から.Location = New System.Drawing.Point(24, 188)
        Me.lbl大分類から.Name = "lbl大分類から"
        Me.lbl大分類から.Size = New System.Drawing.Size(30, 28)
        Me.lbl大分類から.TabIndex = 84
        Me.lbl大分類から.Text = "～"
        Me.lbl大分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl大分類から.Visible = False
        '
        'lbl店舗から
        '
        Me.lbl店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗から.Enabled = False
        Me.lbl店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗から.Location = New System.Drawing.Point(388, 96)
        Me.lbl店舗から.Name = "lbl店舗から"
        Me.lbl店舗から.Size = New System.Drawing.Size(30, 28)
        Me.lbl店舗から.TabIndex = 87
        Me.lbl店舗から.Text = "～～"
        Me.lbl店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗から.Visible = False
        '
        'lbl日付NmFrom
        '
        Me.lbl日付NmFrom.AutoEllipsis = True
        Me.lbl日付NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl日付NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付NmFrom.Location = New System.Drawing.Point(184, 144)
        Me.lbl日付NmFrom.Name = "lbl日付NmFrom"
        Me.lbl日付NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl日付NmFrom.TabIndex = 148
        Me.lbl日付NmFrom.Text = "　"
        Me.lbl日付NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl日付NmFrom.Visible = False
        '
        'lbl店舗NmFrom
        '
        Me.lbl店舗NmFrom.AutoEllipsis = True
        Me.lbl店舗NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmFrom.Location = New System.Drawing.Point(192, 116)
        Me.lbl店舗NmFrom.Name = "lbl店舗NmFrom"
        Me.lbl店舗NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl店舗NmFrom.TabIndex = 150
        Me.lbl店舗NmFrom.Text = "　"
        Me.lbl店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗NmFrom.Visible = False
        '
        'lbl大分類NmFrom
        '
        Me.lbl大分類NmFrom.AutoEllipsis = True
        Me.lbl大分類NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl大分類NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類NmFrom.Location = New System.Drawing.Point(184, 208)
        Me.lbl大分類NmFrom.Name = "lbl大分類NmFrom"
        Me.lbl大分類NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl大分類NmFrom.TabIndex = 151
        Me.lbl大分類NmFrom.Text = "　"
        Me.lbl大分類NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl大分類NmFrom.Visible = False
        '
        'lbl分類NmFrom
        '
        Me.lbl分類NmFrom.AutoEllipsis = True
        Me.lbl分類NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl分類NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類NmFrom.Location = New System.Drawing.Point(184, 256)
        Me.lbl分類NmFrom.Name = "lbl分類NmFrom"
        Me.lbl分類NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl分類NmFrom.TabIndex = 152
        Me.lbl分類NmFrom.Text = "　"
        Me.lbl分類NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl分類NmFrom.Visible = False
        '
        'lbl部門NmFrom
        '
        Me.lbl部門NmFrom.AutoEllipsis = True
        Me.lbl部門NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門NmFrom.Location = New System.Drawing.Point(180, 308)
        Me.lbl部門NmFrom.Name = "lbl部門NmFrom"
        Me.lbl部門NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl部門NmFrom.TabIndex = 153
        Me.lbl部門NmFrom.Text = "　"
        Me.lbl部門NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl部門NmFrom.Visible = False
        '
        'lbl部門NmTo
        '
        Me.lbl部門NmTo.AutoEllipsis = True
        Me.lbl部門NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門NmTo.Location = New System.Drawing.Point(208, 300)
        Me.lbl部門NmTo.Name = "lbl部門NmTo"
        Me.lbl部門NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl部門NmTo.TabIndex = 163
        Me.lbl部門NmTo.Text = "　"
        Me.lbl部門NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl部門NmTo.Visible = False
        '
        'lbl分類NmTo
        '
        Me.lbl分類NmTo.AutoEllipsis = True
        Me.lbl分類NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl分類NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類NmTo.Location = New System.Drawing.Point(208, 252)
        Me.lbl分類NmTo.Name = "lbl分類NmTo"
        Me.lbl分類NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl分類NmTo.TabIndex = 162
        Me.lbl分類NmTo.Text = "　"
        Me.lbl分類NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl分類NmTo.Visible = False
        '
        'lbl大分類NmTo
        '
        Me.lbl大分類NmTo.AutoEllipsis = True
        Me.lbl大分類NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl大分類NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類NmTo.Location = New System.Drawing.Point(204, 204)
        Me.lbl大分類NmTo.Name = "lbl大分類NmTo"
        Me.lbl大分類NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl大分類NmTo.TabIndex = 161
        Me.lbl大分類NmTo.Text = "　"
        Me.lbl大分類NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl大分類NmTo.Visible = False
        '
        'lbl店舗NmTo
        '
        Me.lbl店舗NmTo.AutoEllipsis = True
        Me.lbl店舗NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmTo.Location = New System.Drawing.Point(224, 108)
        Me.lbl店舗NmTo.Name = "lbl店舗NmTo"
        Me.lbl店舗NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl店舗NmTo.TabIndex = 160
        Me.lbl店舗NmTo.Text = "　"
        Me.lbl店舗NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗NmTo.Visible = False
        '
        'gbox_chk_1
        '
        Me.gbox_chk_1.Controls.Add(Me.chk1_8)
        Me.gbox_chk_1.Controls.Add(Me.chk1_7)
        Me.gbox_chk_1.Controls.Add(Me.chk1_6)
        Me.gbox_chk_1.Controls.Add(Me.chk1_5)
        Me.gbox_chk_1.Controls.Add(Me.chk1_4)
        Me.gbox_chk_1.Controls.Add(Me.chk1_3)
        Me.gbox_chk_1.Controls.Add(Me.chk1_2)
        Me.gbox_chk_1.Controls.Add(Me.chk1_1)
        Me.gbox_chk_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbox_chk_1.Location = New System.Drawing.Point(448, 96)
        Me.gbox_chk_1.Name = "gbox_chk_1"
        Me.gbox_chk_1.Size = New System.Drawing.Size(344, 62)
        Me.gbox_chk_1.TabIndex = 31
        Me.gbox_chk_1.TabStop = False
        Me.gbox_chk_1.Tag = "0"
        Me.gbox_chk_1.Text = "GroupBox_CHK1"
        Me.gbox_chk_1.Visible = False
        '
        'chk1_8
        '
        Me.chk1_8.AutoSize = True
        Me.chk1_8.Location = New System.Drawing.Point(268, 20)
        Me.chk1_8.Name = "chk1_8"
        Me.chk1_8.Size = New System.Drawing.Size(137, 25)
        Me.chk1_8.TabIndex = 8
        Me.chk1_8.Tag = "0"
        Me.chk1_8.Text = "CheckBox5"
        Me.chk1_8.UseVisualStyleBackColor = True
        Me.chk1_8.Visible = False
        '
        'chk1_7
        '
        Me.chk1_7.AutoSize = True
        Me.chk1_7.Location = New System.Drawing.Point(244, 20)
        Me.chk1_7.Name = "chk1_7"
        Me.chk1_7.Size = New System.Drawing.Size(137, 25)
        Me.chk1_7.TabIndex = 7
        Me.chk1_7.Tag = "0"
        Me.chk1_7.Text = "CheckBox5"
        Me.chk1_7.UseVisualStyleBackColor = True
        Me.chk1_7.Visible = False
        '
        'chk1_6
        '
        Me.chk1_6.AutoSize = True
        Me.chk1_6.Location = New System.Drawing.Point(224, 20)
        Me.chk1_6.Name = "chk1_6"
        Me.chk1_6.Size = New System.Drawing.Size(137, 25)
        Me.chk1_6.TabIndex = 6
        Me.chk1_6.Tag = "0"
        Me.chk1_6.Text = "CheckBox5"
        Me.chk1_6.UseVisualStyleBackColor = True
        Me.chk1_6.Visible = False
        '
        'chk1_5
        '
        Me.chk1_5.AutoSize = True
        Me.chk1_5.Location = New System.Drawing.Point(192, 20)
        Me.chk1_5.Name = "chk1_5"
        Me.chk1_5.Size = New System.Drawing.Size(137, 25)
        Me.chk1_5.TabIndex = 5
        Me.chk1_5.Tag = "0"
        Me.chk1_5.Text = "CheckBox5"
        Me.chk1_5.UseVisualStyleBackColor = True
        Me.chk1_5.Visible = False
        '
        'chk1_4
        '
        Me.chk1_4.AutoSize = True
        Me.chk1_4.Location = New System.Drawing.Point(156, 20)
        Me.chk1_4.Name = "chk1_4"
        Me.chk1_4.Size = New System.Drawing.Size(137, 25)
        Me.chk1_4.TabIndex = 4
        Me.chk1_4.Tag = "0"
        Me.chk1_4.Text = "CheckBox4"
        Me.chk1_4.UseVisualStyleBackColor = True
        Me.chk1_4.Visible = False
        '
        'chk1_3
        '
        Me.chk1_3.AutoSize = True
        Me.chk1_3.Location = New System.Drawing.Point(96, 20)
        Me.chk1_3.Name = "chk1_3"
        Me.chk1_3.Size = New System.Drawing.Size(137, 25)
        Me.chk1_3.TabIndex = 3
        Me.chk1_3.Tag = "0"
        Me.chk1_3.Text = "CheckBox3"
        InitializeComponent仕入先メーカー年月()
        InitializeComponent商品得意先担当者()
        InitializeComponentレジ品番カラーサイズ()
        InitializeComponent季節年月日()
        InitializeComponent名称店舗１テンダー()
        InitializeComponentコントロール追加()
    End Sub
End Class
