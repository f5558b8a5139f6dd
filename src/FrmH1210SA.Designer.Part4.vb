Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txt予約売価
        '
        Me.txt予約売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt予約売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt予約売価.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt予約売価.NnsNextFocus = True
        Me.txt予約売価.NnsOnlyChar = ""
        Me.txt予約売価.NnsSelAll = True
        Me.txt予約売価.Nnsﾏｲﾅｽ = False
        Me.txt予約売価.Size = New System.Drawing.Size(121, 22)
        Me.txt予約売価.TabIndex = 116
        Me.txt予約売価.TabStop = False
        Me.txt予約売価.Tag = "14"
        Me.txt予約売価.Text = " "
        Me.txt予約売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl予約売価
        '
        Me.lbl予約売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl予約売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl予約売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl予約売価.Location = New System.Drawing.Point(737, 85)
        Me.lbl予約売価.Name = "lbl予約売価"
        Me.lbl予約売価.Size = New System.Drawing.Size(130, 22)
        Me.lbl予約売価.TabIndex = 117
        Me.lbl予約売価.Text = " "
        Me.lbl予約売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt劇物指定
        '
        Me.txt劇物指定.AcceptsReturn = True
        Me.txt劇物指定.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt劇物指定.HideSelection = False
        Me.txt劇物指定.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt劇物指定.Location = New System.Drawing.Point(866, 60)
        Me.txt劇物指定.MaxLength = 1
        Me.txt劇物指定.Name = "txt劇物指定"
        Me.txt劇物指定.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt劇物指定.NnsDecimal = 0
        Me.txt劇物指定.NnsDefault = ""
        Me.txt劇物指定.NnsErrValue = False
        Me.txt劇物指定.NnsExitCheck = True
        Me.txt劇物指定.NnsFormat = "0"
        Me.txt劇物指定.NnsMaxByte = 1
        Me.txt劇物指定.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt劇物指定.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt劇物指定.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt劇物指定.NnsMsg = "入力は 0-9 です。"
        Me.txt劇物指定.NnsNextFocus = True
        Me.txt劇物指定.NnsOnlyChar = ""
        Me.txt劇物指定.NnsSelAll = True
        Me.txt劇物指定.Nnsﾏｲﾅｽ = False
        Me.txt劇物指定.Size = New System.Drawing.Size(22, 22)
        Me.txt劇物指定.TabIndex = 115
        Me.txt劇物指定.TabStop = False
        Me.txt劇物指定.Tag = "14"
        Me.txt劇物指定.Text = " "
        Me.txt劇物指定.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl劇物指定
        '
        Me.lbl劇物指定.BackColor = System.Drawing.Color.Transparent
        Me.lbl劇物指定.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl劇物指定.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl劇物指定.Location = New System.Drawing.Point(737, 60)
        Me.lbl劇物指定.Name = "lbl劇物指定"
        Me.lbl劇物指定.Size = New System.Drawing.Size(130, 22)
        Me.lbl劇物指定.TabIndex = 114
        Me.lbl劇物指定.Text = " "
        Me.lbl劇物指定.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt肥料番号
        '
        Me.txt肥料番号.AcceptsReturn = True
        Me.txt肥料番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt肥料番号.HideSelection = False
        Me.txt肥料番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt肥料番号.Location = New System.Drawing.Point(866, 35)
        Me.txt肥料番号.MaxLength = 3
        Me.txt肥料番号.Name = "txt肥料番号"
        Me.txt肥料番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt肥料番号.NnsDecimal = 0
        Me.txt肥料番号.NnsDefault = "0"
        Me.txt肥料番号.NnsErrValue = False
        Me.txt肥料番号.NnsExitCheck = True
        Me.txt肥料番号.NnsFormat = "0"
        Me.txt肥料番号.NnsMaxByte = 3
        Me.txt肥料番号.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt肥料番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt肥料番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt肥料番号.NnsMsg = "入力は 0-999 です。"
        Me.txt肥料番号.NnsNextFocus = True
        Me.txt肥料番号.NnsOnlyChar = ""
        Me.txt肥料番号.NnsSelAll = True
        Me.txt肥料番号.Nnsﾏｲﾅｽ = False
        Me.txt肥料番号.Size = New System.Drawing.Size(38, 22)
        Me.txt肥料番号.TabIndex = 113
        Me.txt肥料番号.TabStop = False
        Me.txt肥料番号.Tag = "14"
        Me.txt肥料番号.Text = " "
        Me.txt肥料番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl肥料番号
        '
        Me.lbl肥料番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl肥料番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl肥料番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl肥料番号.Location = New System.Drawing.Point(737, 35)
        Me.lbl肥料番号.Name = "lbl肥料番号"
        Me.lbl肥料番号.Size = New System.Drawing.Size(130, 22)
        Me.lbl肥料番号.TabIndex = 112
        Me.lbl肥料番号.Text = " "
        Me.lbl肥料番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl免税区分名
        '
        Me.lbl免税区分名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl免税区分名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl免税区分名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl免税区分名.Location = New System.Drawing.Point(610, 260)
        Me.lbl免税区分名.Name = "lbl免税区分名"
        Me.lbl免税区分名.Size = New System.Drawing.Size(120, 22)
        Me.lbl免税区分名.TabIndex = 111
        Me.lbl免税区分名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl免税区分名.Visible = False
        '
        'txt免税区分
        '
        Me.txt免税区分.AcceptsReturn = True
        Me.txt免税区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt免税区分.HideSelection = False
        Me.txt免税区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt免税区分.Location = New System.Drawing.Point(568, 260)
        Me.txt免税区分.MaxLength = 1
        Me.txt免税区分.Name = "txt免税区分"
        Me.txt免税区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt免税区分.NnsDecimal = 0
        Me.txt免税区分.NnsDefault = "0"
        Me.txt免税区分.NnsErrValue = False
        Me.txt免税区分.NnsExitCheck = True
        Me.txt免税区分.NnsFormat = ""
        Me.txt免税区分.NnsMaxByte = 1
        Me.txt免税区分.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt免税区分.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt免税区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt免税区分.NnsMsg = "入力は 0-9 です。"
        Me.txt免税区分.NnsNextFocus = True
        Me.txt免税区分.NnsOnlyChar = ""
        Me.txt免税区分.NnsSelAll = True
        Me.txt免税区分.Nnsﾏｲﾅｽ = False
        Me.txt免税区分.Size = New System.Drawing.Size(40, 22)
        Me.txt免税区分.TabIndex = 110
        Me.txt免税区分.Tag = "2"
        Me.txt免税区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt免税区分.Visible = False
        '
        'lbl免税区分
        '
        Me.lbl免税区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl免税区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl免税区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl免税区分.Location = New System.Drawing.Point(440, 260)
        Me.lbl免税区分.Name = "lbl免税区分"
        Me.lbl免税区分.Size = New System.Drawing.Size(130, 22)
        Me.lbl免税区分.TabIndex = 109
        Me.lbl免税区分.Text = "免税区分:"
        Me.lbl免税区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl免税区分.Visible = False
        '
        'txt売上値引
        '
        Me.txt売上値引.AcceptsReturn = True
        Me.txt売上値引.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上値引.HideSelection = False
        Me.txt売上値引.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt売上値引.Location = New System.Drawing.Point(171, 260)
        Me.txt売上値引.MaxLength = 3
        Me.txt売上値引.Name = "txt売上値引"
        Me.txt売上値引.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt売上値引.NnsDecimal = 0
        Me.txt売上値引.NnsDefault = "0"
        Me.txt売上値引.NnsErrValue = False
        Me.txt売上値引.NnsExitCheck = True
        Me.txt売上値引.NnsFormat = ""
        Me.txt売上値引.NnsMaxByte = 3
        Me.txt売上値引.NnsMaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txt売上値引.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上値引.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt売上値引.NnsMsg = "入力は 0-100 です。"
        Me.txt売上値引.NnsNextFocus = True
        Me.txt売上値引.NnsOnlyChar = ""
        Me.txt売上値引.NnsSelAll = True
        Me.txt売上値引.Nnsﾏｲﾅｽ = False
        Me.txt売上値引.Size = New System.Drawing.Size(43, 22)
        Me.txt売上値引.TabIndex = 108
        Me.txt売上値引.Tag = "13"
        Me.txt売上値引.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl売上値引
        '
        Me.lbl売上値引.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上値引.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上値引.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上値引.Location = New System.Drawing.Point(42, 260)
        Me.lbl売上値引.Name = "lbl売上値引"
        Me.lbl売上値引.Size = New System.Drawing.Size(130, 22)
        Me.lbl売上値引.TabIndex = 107
        Me.lbl売上値引.Text = "売上値引率:"
        Me.lbl売上値引.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtメーカー名
        '
        Me.txtメーカー名.AcceptsReturn = True
        Me.txtメーカー名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカー名.HideSelection = False
        Me.txtメーカー名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtメーカー名.Location = New System.Drawing.Point(251, 160)
        Me.txtメーカー名.MaxLength = 30
        Me.txtメーカー名.Name = "txtメーカー名"
        Me.txtメーカー名.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txtメーカー名.NnsDecimal = 0
        Me.txtメーカー名.NnsDefault = ""
        Me.txtメーカー名.NnsErrValue = False
        Me.txtメーカー名.NnsExitCheck = True
        Me.txtメーカー名.NnsFormat = ""
        Me.txtメーカー名.NnsMaxByte = 30
        Me.txtメーカー名.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカー名.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカー名.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ZENKAKU
        Me.txtメーカー名.NnsMsg = "入力は全角20文字以内です。"
        Me.txtメーカー名.NnsNextFocus = True
        Me.txtメーカー名.NnsOnlyChar = ""
        Me.txtメーカー名.NnsSelAll = True
        Me.txtメーカー名.Nnsﾏｲﾅｽ = False
        Me.txtメーカー名.Size = New System.Drawing.Size(176, 22)
        Me.txtメーカー名.TabIndex = 9
        Me.txtメーカー名.Tag = "0"
        '
        'txtOpen1
        '
        Me.txtOpen1.AcceptsReturn = True
        Me.txtOpen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOpen1.HideSelection = False
        Me.txtOpen1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtOpen1.Location = New System.Drawing.Point(171, 210)
        Me.txtOpen1.Name = "txtOpen1"
        Me.txtOpen1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txtOpen1.NnsDecimal = 0
        Me.txtOpen1.NnsDefault = "0"
        Me.txtOpen1.NnsErrValue = False
        Me.txtOpen1.NnsExitCheck = True
        Me.txtOpen1.NnsFormat = ""
        Me.txtOpen1.NnsMaxByte = 10
        Me.txtOpen1.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtOpen1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOpen1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ZENKAKU
        Me.txtOpen1.NnsMsg = "入力は 10文字 です。"
        Me.txtOpen1.NnsNextFocus = True
        Me.txtOpen1.NnsOnlyChar = ""
        Me.txtOpen1.NnsSelAll = True
        Me.txtOpen1.Nnsﾏｲﾅｽ = False
        Me.txtOpen1.Size = New System.Drawing.Size(116, 22)
        Me.txtOpen1.TabIndex = 88
        Me.txtOpen1.Tag = "13"
        '
        'lblOpen1
        '
        Me.lblOpen1.BackColor = System.Drawing.Color.Transparent
        Me.lblOpen1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOpen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOpen1.Location = New System.Drawing.Point(42, 210)
        Me.lblOpen1.Name = "lblOpen1"
        Me.lblOpen1.Size = New System.Drawing.Size(130, 22)
        Me.lblOpen1.TabIndex = 87
        Me.lblOpen1.Text = "オープン:"
        Me.lblOpen1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtレポート
        '
        Me.txtレポート.AcceptsReturn = True
        Me.txtレポート.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレポート.HideSelection = False
        Me.txtレポート.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtレポート.Location = New System.Drawing.Point(568, 235)
        Me.txtレポート.MaxLength = 4
        Me.txtレポート.Name = "txtレポート"
        Me.txtレポート.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txtレポート.NnsDecimal = 0
        Me.txtレポート.NnsDefault = "0"
        Me.txtレポート.NnsErrValue = False
        Me.txtレポート.NnsExitCheck = True
        Me.txtレポート.NnsFormat = ""
        Me.txtレポート.NnsMaxByte = 4
        Me.txtレポート.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレポート.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレポート.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txtレポート.NnsMsg = "入力は 0-9999 です。"
        Me.txtレポート.NnsNextFocus = True
        Me.txtレポート.NnsOnlyChar = ""
        Me.txtレポート.NnsSelAll = True
        Me.txtレポート.Nnsﾏｲﾅｽ = False
        Me.txtレポート.Size = New System.Drawing.Size(40, 22)
        Me.txtレポート.TabIndex = 86
        Me.txtレポート.Tag = "11"
        Me.txtレポート.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt規格
        '
        Me.txt規格.AcceptsReturn = True
        Me.txt規格.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt規格.HideSelection = False
        Me.txt規格.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt規格.Location = New System.Drawing.Point(171, 85)
        Me.txt規格.MaxLength = 40
        Me.txt規格.Name = "txt規格"
        Me.txt規格.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt規格.NnsDecimal = 0
        Me.txt規格.NnsDefault = ""
        Me.txt規格.NnsErrValue = False
        Me.txt規格.NnsExitCheck = True
        Me.txt規格.NnsFormat = ""
        Me.txt規格.NnsMaxByte = 16
        Me.txt規格.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt規格.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt規格.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.KANA
        Me.txt規格.NnsMsg = "入力は半角16文字以内です。"
        Me.txt規格.NnsNextFocus = True
        Me.txt規格.NnsOnlyChar = ""
        Me.txt規格.NnsSelAll = True
        Me.txt規格.Nnsﾏｲﾅｽ = False
        Me.txt規格.Size = New System.Drawing.Size(260, 22)
        Me.txt規格.TabIndex = 84
        Me.txt規格.Tag = "8"
        '
        'lbl規格
        '
        Me.lbl規格.BackColor = System.Drawing.Color.Transparent
        Me.lbl規格.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl規格.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl規格.Location = New System.Drawing.Point(42, 85)
        Me.lbl規格.Name = "lbl規格"
        Me.lbl規格.Size = New System.Drawing.Size(130, 22)
        Me.lbl規格.TabIndex = 83
        Me.lbl規格.Text = "規格:"
        Me.lbl規格.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl担当者名
        '
        Me.lbl担当者名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl担当者名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者名.Location = New System.Drawing.Point(615, 210)
        Me.lbl担当者名.Name = "lbl担当者名"
        Me.lbl担当者名.Size = New System.Drawing.Size(117, 22)
        Me.lbl担当者名.TabIndex = 0
        Me.lbl担当者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt担当者
        '
        Me.txt担当者.AcceptsReturn = True
        Me.txt担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者.HideSelection = False
        Me.txt担当者.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt担当者.Location = New System.Drawing.Point(568, 210)
        Me.txt担当者.MaxLength = 5
        Me.txt担当者.Name = "txt担当者"
        Me.txt担当者.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt担当者.NnsDecimal = 0
        Me.txt担当者.NnsDefault = "0"
        Me.txt担当者.NnsErrValue = False
        Me.txt担当者.NnsExitCheck = True
        Me.txt担当者.NnsFormat = ""
        Me.txt担当者.NnsMaxByte = 5
        Me.txt担当者.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当者.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt担当者.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当者.NnsNextFocus = True
        Me.txt担当者.NnsOnlyChar = ""
        Me.txt担当者.NnsSelAll = True
        Me.txt担当者.Nnsﾏｲﾅｽ = False
        Me.txt担当者.Size = New System.Drawing.Size(46, 22)
        Me.txt担当者.TabIndex = 22
        Me.txt担当者.Tag = "26"
        Me.txt担当者.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl担当者
        '
        Me.lbl担当者.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者.Location = New System.Drawing.Point(440, 210)
        Me.lbl担当者.Name = "lbl担当者"
        Me.lbl担当者.Size = New System.Drawing.Size(130, 22)
        Me.lbl担当者.TabIndex = 82
        Me.lbl担当者.Text = "担当者:"
        Me.lbl担当者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblセット物区分コメント
        '
        Me.lblセット物区分コメント.BackColor = System.Drawing.Color.Transparent
        Me.lblセット物区分コメント.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblセット物区分コメント.ForeColor = System.Drawing.Color.Gray
        Me.lblセット物区分コメント.Location = New System.Drawing.Point(583, 135)
        Me.lblセット物区分コメント.Name = "lblセット物区分コメント"
        Me.lblセット物区分コメント.Size = New System.Drawing.Size(159, 22)
        Me.lblセット物区分コメント.TabIndex = 0
        Me.lblセット物区分コメント.Text = "0-通常　1-ｾｯﾄ物"
        Me.lblセット物区分コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl委託区分コメント
        '
        Me.lbl委託区分コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl委託区分コメント.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託区分コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl委託区分コメント.Location = New System.Drawing.Point(583, 110)
        Me.lbl委託区分コメント.Name = "lbl委託区分コメント"
        Me.lbl委託区分コメント.Size = New System.Drawing.Size(159, 22)
        Me.lbl委託区分コメント.TabIndex = 0
        Me.lbl委託区分コメント.Text = "0-委託以外　1-委託"
        Me.lbl委託区分コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税区分仕入コメント
        '
        Me.lbl税区分仕入コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl税区分仕入コメント.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税区分仕入コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl税区分仕入コメント.Location = New System.Drawing.Point(583, 85)
        Me.lbl税区分仕入コメント.Name = "lbl税区分仕入コメント"
        Me.lbl税区分仕入コメント.Size = New System.Drawing.Size(159, 22)
        Me.lbl税区分仕入コメント.TabIndex = 0
        Me.lbl税区分仕入コメント.Text = "0-外税　1-内税　2-非課税"
        Me.lbl税区分仕入コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税区分売上コメント
        '
        Me.lbl税区分売上コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl税区分売上コメント.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税区分売上コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl税区分売上コメント.Location = New System.Drawing.Point(583, 60)
        Me.lbl税区分売上コメント.Name = "lbl税区分売上コメント"
        Me.lbl税区分売上コメント.Size = New System.Drawing.Size(159, 22)
        Me.lbl税区分売上コメント.TabIndex = 0
        Me.lbl税区分売上コメント.Text = "0-外税　1-内税　2-非課税"
        Me.lbl税区分売上コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblミックスマッチ名
        '
        Me.lblミックスマッチ名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblミックスマッチ名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblミックスマッチ名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblミックスマッチ名.Location = New System.Drawing.Point(599, 185)
        Me.lblミックスマッチ名.Name = "lblミックスマッチ名"
        Me.lblミックスマッチ名.Size = New System.Drawing.Size(135, 22)
        Me.lblミックスマッチ名.TabIndex = 71
        Me.lblミックスマッチ名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt棚番号
        '
        Me.txt棚番号.AcceptsReturn = True
        Me.txt棚番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt棚番号.HideSelection = False
        Me.txt棚番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt棚番号.Location = New System.Drawing.Point(568, 160)
        Me.txt棚番号.MaxLength = 8
        Me.txt棚番号.Name = "txt棚番号"
        Me.txt棚番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt棚番号.NnsDecimal = 0
        Me.txt棚番号.NnsDefault = "0"
        Me.txt棚番号.NnsErrValue = False
        Me.txt棚番号.NnsExitCheck = True
        Me.txt棚番号.NnsFormat = ""
        Me.txt棚番号.NnsMaxByte = 8
        Me.txt棚番号.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt棚番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt棚番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt棚番号.NnsMsg = "入力は 0-99999999 です。"
        Me.txt棚番号.NnsNextFocus = True
        Me.txt棚番号.NnsOnlyChar = ""
        Me.txt棚番号.NnsSelAll = True
        Me.txt棚番号.Nnsﾏｲﾅｽ = False
        Me.txt棚番号.Size = New System.Drawing.Size(70, 22)
        Me.txt棚番号.TabIndex = 15
        Me.txt棚番号.Tag = "20"
        Me.txt棚番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtミックスマッチ
        '
        Me.txtミックスマッチ.AcceptsReturn = True
        Me.txtミックスマッチ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtミックスマッチ.HideSelection = False
        Me.txtミックスマッチ.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtミックスマッチ.Location = New System.Drawing.Point(568, 185)
        Me.txtミックスマッチ.MaxLength = 3
        Me.txtミックスマッチ.Name = "txtミックスマッチ"
        Me.txtミックスマッチ.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txtミックスマッチ.NnsDecimal = 0
        Me.txtミックスマッチ.NnsDefault = "0"
        Me.txtミックスマッチ.NnsErrValue = False
        Me.txtミックスマッチ.NnsExitCheck = True
        Me.txtミックスマッチ.NnsFormat = ""
        Me.txtミックスマッチ.NnsMaxByte = 3
        Me.txtミックスマッチ.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtミックスマッチ.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtミックスマッチ.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txtミックスマッチ.NnsMsg = "入力は 0-999 です。"
        Me.txtミックスマッチ.NnsNextFocus = True
        Me.txtミックスマッチ.NnsOnlyChar = ""
        Me.txtミックスマッチ.NnsSelAll = True
        Me.txtミックスマッチ.Nnsﾏｲﾅｽ = False
        Me.txtミックスマッチ.Size = New System.Drawing.Size(30, 22)
        Me.txtミックスマッチ.TabIndex = 14
        Me.txtミックスマッチ.Tag = "19"
        Me.txtミックスマッチ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtセット物区分
        '
        Me.txtセット物区分.AcceptsReturn = True
        Me.txtセット物区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtセット物区分.HideSelection = False
        Me.txtセット物区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtセット物区分.Location = New System.Drawing.Point(568, 135)
        Me.txtセット物区分.MaxLength = 1
        Me.txtセット物区分.Name = "txtセット物区分"
        Me.txtセット物区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txtセット物区分.NnsDecimal = 0
        Me.txtセット物区分.NnsDefault = "0"
        Me.txtセット物区分.NnsErrValue = False
        Me.txtセット物区分.NnsExitCheck = True
        Me.txtセット物区分.NnsFormat = ""
        Me.txtセット物区分.NnsMaxByte = 1
        Me.txtセット物区分.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtセット物区分.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtセット物区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txtセット物区分.NnsMsg = "入力は 0,1 です。"
        Me.txtセット物区分.NnsNextFocus = True
        Me.txtセット物区分.NnsOnlyChar = ""
        Me.txtセット物区分.NnsSelAll = True
        Me.txtセット物区分.Nnsﾏｲﾅｽ = False
        Me.txtセット物区分.Size = New System.Drawing.Size(14, 22)
        Me.txtセット物区分.TabIndex = 13
        Me.txtセット物区分.Tag = "18"
        Me.txtセット物区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt委託区分
        '
        Me.txt委託区分.AcceptsReturn = True
        Me.txt委託区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt委託区分.HideSelection = False
        Me.txt委託区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt委託区分.Location = New System.Drawing.Point(568, 110)
        Me.txt委託区分.MaxLength = 1
        Me.txt委託区分.Name = "txt委託区分"
        Me.txt委託区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt委託区分.NnsDecimal = 0
        Me.txt委託区分.NnsDefault = "0"
        Me.txt委託区分.NnsErrValue = False
        Me.txt委託区分.NnsExitCheck = True
        Me.txt委託区分.NnsFormat = ""
        Me.txt委託区分.NnsMaxByte = 1
        Me.txt委託区分.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt委託区分.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt委託区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt委託区分.NnsMsg = "入力は 0,1 です。"
        Me.txt委託区分.NnsNextFocus = True
        Me.txt委託区分.NnsOnlyChar = ""
        Me.txt委託区分.NnsSelAll = True
        Me.txt委託区分.Nnsﾏｲﾅｽ = False
        Me.txt委託区分.Size = New System.Drawing.Size(14, 22)
        Me.txt委託区分.TabIndex = 12
        Me.txt委託区分.Tag = "17"
        Me.txt委託区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税区分仕入
        '
        Me.txt税区分仕入.AcceptsReturn = True
        Me.txt税区分仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税区分仕入.HideSelection = False
        Me.txt税区分仕入.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税区分仕入.Location = New System.Drawing.Point(568, 85)
        Me.txt税区分仕入.MaxLength = 1
        Me.txt税区分仕入.Name = "txt税区分仕入"
        Me.txt税区分仕入.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt税区分仕入.NnsDecimal = 0
        Me.txt税区分仕入.NnsDefault = "0"
        Me.txt税区分仕入.NnsErrValue = False
        Me.txt税区分仕入.NnsExitCheck = True
        Me.txt税区分仕入.NnsFormat = ""
        Me.txt税区分仕入.NnsMaxByte = 1
        Me.txt税区分仕入.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt税区分仕入.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税区分仕入.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt税区分仕入.NnsMsg = "入力は 0,1,2 です。"
        Me.txt税区分仕入.NnsNextFocus = True
        Me.txt税区分仕入.NnsOnlyChar = "0129"
        Me.txt税区分仕入.NnsSelAll = True
        Me.txt税区分仕入.Nnsﾏｲﾅｽ = False
        Me.txt税区分仕入.Size = New System.Drawing.Size(14, 22)
        Me.txt税区分仕入.TabIndex = 11
        Me.txt税区分仕入.Tag = "16"
        Me.txt税区分仕入.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税区分売上
        '
        Me.txt税区分売上.AcceptsReturn = True
        Me.txt税区分売上.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税区分売上.HideSelection = False
        Me.txt税区分売上.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税区分売上.Location = New System.Drawing.Point(568, 60)
        Me.txt税区分売上.MaxLength = 1
        Me.txt税区分売上.Name = "txt税区分売上"
        Me.txt税区分売上.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt税区分売上.NnsDecimal = 0
        Me.txt税区分売上.NnsDefault = "0"
        Me.txt税区分売上.NnsErrValue = False
        Me.txt税区分売上.NnsExitCheck = True
        Me.txt税区分売上.NnsFormat = ""
        Me.txt税区分売上.NnsMaxByte = 1
        Me.txt税区分売上.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt税区分売上.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税区分売上.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt税区分売上.NnsMsg = "入力は 0,1,2 です。"
        Me.txt税区分売上.NnsNextFocus = True
        Me.txt税区分売上.NnsOnlyChar = "0129"
        Me.txt税区分売上.NnsSelAll = True
        Me.txt税区分売上.Nnsﾏｲﾅｽ = False
        Me.txt税区分売上.Size = New System.Drawing.Size(14, 22)
        Me.txt税区分売上.TabIndex = 10
        Me.txt税区分売上.Tag = "15"
        Me.txt税区分売上.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl部門名
        '
        Me.lbl部門名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門名.Location = New System.Drawing.Point(212, 135)
        Me.lbl部門名.Name = "lbl部門名"
        Me.lbl部門名.Size = New System.Drawing.Size(216, 22)
        Me.lbl部門名.TabIndex = 63
        Me.lbl部門名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblクラス名
        '
        Me.lblクラス名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblクラス名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラス名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラス名.Location = New System.Drawing.Point(212, 110)
        Me.lblクラス名.Name = "lblクラス名"
        Me.lblクラス名.Size = New System.Drawing.Size(216, 22)
        Me.lblクラス名.TabIndex = 62
        Me.lblクラス名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt移動平均原価
        '
        Me.txt移動平均原価.AcceptsReturn = True
        Me.txt移動平均原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt移動平均原価.HideSelection = False
        Me.txt移動平均原価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt移動平均原価.Location = New System.Drawing.Point(866, 260)
        Me.txt移動平均原価.Name = "txt移動平均原価"
        Me.txt移動平均原価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt移動平均原価.NnsDecimal = 0
        Me.txt移動平均原価.NnsDefault = ""
        Me.txt移動平均原価.NnsErrValue = False
        Me.txt移動平均原価.NnsExitCheck = True
        Me.txt移動平均原価.NnsFormat = "#,##0.00"
        Me.txt移動平均原価.NnsMaxByte = 11
        Me.txt移動平均原価.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt移動平均原価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt移動平均原価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt移動平均原価.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt移動平均原価.NnsNextFocus = True
        Me.txt移動平均原価.NnsOnlyChar = ""
        Me.txt移動平均原価.NnsSelAll = True
        Me.txt移動平均原価.Nnsﾏｲﾅｽ = False
        Me.txt移動平均原価.Size = New System.Drawing.Size(121, 22)
        Me.txt移動平均原価.TabIndex = 0
        Me.txt移動平均原価.TabStop = False
        Me.txt移動平均原価.Tag = "14"
        Me.txt移動平均原価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt定価
        '
        Me.txt定価.AcceptsReturn = True
        Me.txt定価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt定価.HideSelection = False
        Me.txt定価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt定価.Location = New System.Drawing.Point(171, 185)
        Me.txt定価.Name = "txt定価"
        Me.txt定価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt定価.NnsDecimal = 0
        Me.txt定価.NnsDefault = "0"
        Me.txt定価.NnsErrValue = False
        Me.txt定価.NnsExitCheck = True
        Me.txt定価.NnsFormat = "#,##0"
        Me.txt定価.NnsMaxByte = 9
        Me.txt定価.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt定価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt定価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt定価.NnsMsg = "入力は 0-999999999 です。"
        Me.txt定価.NnsNextFocus = True
        Me.txt定価.NnsOnlyChar = ""
        Me.txt定価.NnsSelAll = True
        Me.txt定価.Nnsﾏｲﾅｽ = False
        Me.txt定価.Size = New System.Drawing.Size(116, 22)
        Me.txt定価.TabIndex = 9
        Me.txt定価.Tag = "13"
        Me.txt定価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtメーカー
        '
        Me.txtメーカー.AcceptsReturn = True
        Me.txtメーカー.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカー.HideSelection = False
        Me.txtメーカー.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtメーカー.Location = New System.Drawing.Point(171, 160)
        Me.txtメーカー.MaxLength = 9
        Me.txtメーカー.Name = "txtメーカー"
        Me.txtメーカー.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txtメーカー.NnsDecimal = 0
        Me.txtメーカー.NnsDefault = "0"
        Me.txtメーカー.NnsErrValue = False
        Me.txtメーカー.NnsExitCheck = True
        Me.txtメーカー.NnsFormat = ""
        Me.txtメーカー.NnsMaxByte = 9
        Me.txtメーカー.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtメーカー.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカー.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txtメーカー.NnsMsg = "入力は 0-9999 です。"
        Me.txtメーカー.NnsNextFocus = True
        Me.txtメーカー.NnsOnlyChar = ""
        Me.txtメーカー.NnsSelAll = True
        Me.txtメーカー.Nnsﾏｲﾅｽ = False
        Me.txtメーカー.Size = New System.Drawing.Size(79, 22)
        Me.txtメーカー.TabIndex = 8
        Me.txtメーカー.Tag = "12"
        Me.txtメーカー.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt部門
        '
        Me.txt部門.AcceptsReturn = True
        Me.txt部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門.HideSelection = False
        Me.txt部門.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt部門.Location = New System.Drawing.Point(171, 135)
        Me.txt部門.MaxLength = 4
        Me.txt部門.Name = "txt部門"
        Me.txt部門.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.Hiragana
        Me.txt部門.NnsDecimal = 0
        Me.txt部門.NnsDefault = "0"
        Me.txt部門.NnsErrValue = False
        Me.txt部門.NnsExitCheck = True
        Me.txt部門.NnsFormat = ""
        Me.txt部門.NnsMaxByte = 4
        Me.txt部門.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt部門.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.TENKEY
        Me.txt部門.NnsMsg = "入力は 0-9999 です。"
        Me.txt部門.NnsNextFocus = True
        Me.txt部門.NnsOnlyChar = ""
        Me.txt部門.NnsSelAll = True
        Me.txt部門.Nnsﾏｲﾅｽ = False
        Me.txt部門.Size = New System.Drawing.Size(40, 22)
        Me.txt部門.TabIndex = 7
        Me.txt部門.Tag = "11"
        Me.txt部門.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtクラス
        '
        Me.txtクラス.AcceptsReturn = True
        Me.txtクラス.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
