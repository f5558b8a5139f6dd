Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'txt品番区分1
        '
        Me.txt品番区分1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt品番区分1.HideSelection = False
        Me.txt品番区分1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt品番区分1.Location = New System.Drawing.Point(838, 165)
        Me.txt品番区分1.MaxLength = 3
        Me.txt品番区分1.Name = "txt品番区分1"
        Me.txt品番区分1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt品番区分1.NnsDecimal = 0
        Me.txt品番区分1.NnsDefault = "0"
        Me.txt品番区分1.NnsErrValue = False
        Me.txt品番区分1.NnsExitCheck = True
        Me.txt品番区分1.NnsFormat = ""
        Me.txt品番区分1.NnsMaxByte = 3
        Me.txt品番区分1.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt品番区分1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt品番区分1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt品番区分1.NnsMsg = "入力は 0-999 です。"
        Me.txt品番区分1.NnsNextFocus = True
        Me.txt品番区分1.NnsOnlyChar = ""
        Me.txt品番区分1.NnsSelAll = True
        Me.txt品番区分1.Nnsﾏｲﾅｽ = False
        Me.txt品番区分1.Size = New System.Drawing.Size(34, 22)
        Me.txt品番区分1.TabIndex = 85
        Me.txt品番区分1.Tag = "72"
        Me.txt品番区分1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt企画コード6
        '
        Me.txt企画コード6.AcceptsReturn = True
        Me.txt企画コード6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt企画コード6.HideSelection = False
        Me.txt企画コード6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt企画コード6.Location = New System.Drawing.Point(497, 327)
        Me.txt企画コード6.MaxLength = 3
        Me.txt企画コード6.Name = "txt企画コード6"
        Me.txt企画コード6.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt企画コード6.NnsDecimal = 0
        Me.txt企画コード6.NnsDefault = "0"
        Me.txt企画コード6.NnsErrValue = False
        Me.txt企画コード6.NnsExitCheck = True
        Me.txt企画コード6.NnsFormat = ""
        Me.txt企画コード6.NnsMaxByte = 3
        Me.txt企画コード6.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt企画コード6.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt企画コード6.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt企画コード6.NnsMsg = "入力は 0-999 です。"
        Me.txt企画コード6.NnsNextFocus = True
        Me.txt企画コード6.NnsOnlyChar = ""
        Me.txt企画コード6.NnsSelAll = True
        Me.txt企画コード6.Nnsﾏｲﾅｽ = False
        Me.txt企画コード6.Size = New System.Drawing.Size(34, 22)
        Me.txt企画コード6.TabIndex = 84
        Me.txt企画コード6.Tag = "72"
        Me.txt企画コード6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt企画コード5
        '
        Me.txt企画コード5.AcceptsReturn = True
        Me.txt企画コード5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt企画コード5.HideSelection = False
        Me.txt企画コード5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt企画コード5.Location = New System.Drawing.Point(497, 295)
        Me.txt企画コード5.MaxLength = 3
        Me.txt企画コード5.Name = "txt企画コード5"
        Me.txt企画コード5.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt企画コード5.NnsDecimal = 0
        Me.txt企画コード5.NnsDefault = "0"
        Me.txt企画コード5.NnsErrValue = False
        Me.txt企画コード5.NnsExitCheck = True
        Me.txt企画コード5.NnsFormat = ""
        Me.txt企画コード5.NnsMaxByte = 3
        Me.txt企画コード5.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt企画コード5.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt企画コード5.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt企画コード5.NnsMsg = "入力は 0-999 です。"
        Me.txt企画コード5.NnsNextFocus = True
        Me.txt企画コード5.NnsOnlyChar = ""
        Me.txt企画コード5.NnsSelAll = True
        Me.txt企画コード5.Nnsﾏｲﾅｽ = False
        Me.txt企画コード5.Size = New System.Drawing.Size(34, 22)
        Me.txt企画コード5.TabIndex = 83
        Me.txt企画コード5.Tag = "72"
        Me.txt企画コード5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt企画コード4
        '
        Me.txt企画コード4.AcceptsReturn = True
        Me.txt企画コード4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt企画コード4.HideSelection = False
        Me.txt企画コード4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt企画コード4.Location = New System.Drawing.Point(497, 264)
        Me.txt企画コード4.MaxLength = 3
        Me.txt企画コード4.Name = "txt企画コード4"
        Me.txt企画コード4.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt企画コード4.NnsDecimal = 0
        Me.txt企画コード4.NnsDefault = "0"
        Me.txt企画コード4.NnsErrValue = False
        Me.txt企画コード4.NnsExitCheck = True
        Me.txt企画コード4.NnsFormat = ""
        Me.txt企画コード4.NnsMaxByte = 3
        Me.txt企画コード4.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt企画コード4.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt企画コード4.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt企画コード4.NnsMsg = "入力は 0-999 です。"
        Me.txt企画コード4.NnsNextFocus = True
        Me.txt企画コード4.NnsOnlyChar = ""
        Me.txt企画コード4.NnsSelAll = True
        Me.txt企画コード4.Nnsﾏｲﾅｽ = False
        Me.txt企画コード4.Size = New System.Drawing.Size(34, 22)
        Me.txt企画コード4.TabIndex = 82
        Me.txt企画コード4.Tag = "72"
        Me.txt企画コード4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt企画コード3
        '
        Me.txt企画コード3.AcceptsReturn = True
        Me.txt企画コード3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt企画コード3.HideSelection = False
        Me.txt企画コード3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt企画コード3.Location = New System.Drawing.Point(497, 232)
        Me.txt企画コード3.MaxLength = 3
        Me.txt企画コード3.Name = "txt企画コード3"
        Me.txt企画コード3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt企画コード3.NnsDecimal = 0
        Me.txt企画コード3.NnsDefault = "0"
        Me.txt企画コード3.NnsErrValue = False
        Me.txt企画コード3.NnsExitCheck = True
        Me.txt企画コード3.NnsFormat = ""
        Me.txt企画コード3.NnsMaxByte = 3
        Me.txt企画コード3.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt企画コード3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt企画コード3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt企画コード3.NnsMsg = "入力は 0-999 です。"
        Me.txt企画コード3.NnsNextFocus = True
        Me.txt企画コード3.NnsOnlyChar = ""
        Me.txt企画コード3.NnsSelAll = True
        Me.txt企画コード3.Nnsﾏｲﾅｽ = False
        Me.txt企画コード3.Size = New System.Drawing.Size(34, 22)
        Me.txt企画コード3.TabIndex = 81
        Me.txt企画コード3.Tag = "72"
        Me.txt企画コード3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt企画コード2
        '
        Me.txt企画コード2.AcceptsReturn = True
        Me.txt企画コード2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt企画コード2.HideSelection = False
        Me.txt企画コード2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt企画コード2.Location = New System.Drawing.Point(497, 201)
        Me.txt企画コード2.MaxLength = 3
        Me.txt企画コード2.Name = "txt企画コード2"
        Me.txt企画コード2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt企画コード2.NnsDecimal = 0
        Me.txt企画コード2.NnsDefault = "0"
        Me.txt企画コード2.NnsErrValue = False
        Me.txt企画コード2.NnsExitCheck = True
        Me.txt企画コード2.NnsFormat = ""
        Me.txt企画コード2.NnsMaxByte = 3
        Me.txt企画コード2.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt企画コード2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt企画コード2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt企画コード2.NnsMsg = "入力は 0-999 です。"
        Me.txt企画コード2.NnsNextFocus = True
        Me.txt企画コード2.NnsOnlyChar = ""
        Me.txt企画コード2.NnsSelAll = True
        Me.txt企画コード2.Nnsﾏｲﾅｽ = False
        Me.txt企画コード2.Size = New System.Drawing.Size(34, 22)
        Me.txt企画コード2.TabIndex = 80
        Me.txt企画コード2.Tag = "72"
        Me.txt企画コード2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt企画コード1
        '
        Me.txt企画コード1.AcceptsReturn = True
        Me.txt企画コード1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt企画コード1.HideSelection = False
        Me.txt企画コード1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt企画コード1.Location = New System.Drawing.Point(497, 168)
        Me.txt企画コード1.MaxLength = 3
        Me.txt企画コード1.Name = "txt企画コード1"
        Me.txt企画コード1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt企画コード1.NnsDecimal = 0
        Me.txt企画コード1.NnsDefault = "0"
        Me.txt企画コード1.NnsErrValue = False
        Me.txt企画コード1.NnsExitCheck = True
        Me.txt企画コード1.NnsFormat = ""
        Me.txt企画コード1.NnsMaxByte = 3
        Me.txt企画コード1.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt企画コード1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt企画コード1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt企画コード1.NnsMsg = "入力は 0-999 です。"
        Me.txt企画コード1.NnsNextFocus = True
        Me.txt企画コード1.NnsOnlyChar = ""
        Me.txt企画コード1.NnsSelAll = True
        Me.txt企画コード1.Nnsﾏｲﾅｽ = False
        Me.txt企画コード1.Size = New System.Drawing.Size(34, 22)
        Me.txt企画コード1.TabIndex = 79
        Me.txt企画コード1.Tag = "72"
        Me.txt企画コード1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl品番区分2
        '
        Me.lbl品番区分2.BackColor = System.Drawing.Color.Transparent
        Me.lbl品番区分2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番区分2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番区分2.Location = New System.Drawing.Point(680, 199)
        Me.lbl品番区分2.Name = "lbl品番区分2"
        Me.lbl品番区分2.Size = New System.Drawing.Size(152, 22)
        Me.lbl品番区分2.TabIndex = 78
        Me.lbl品番区分2.Text = "品番区分２:"
        Me.lbl品番区分2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl品番区分1
        '
        Me.lbl品番区分1.BackColor = System.Drawing.Color.Transparent
        Me.lbl品番区分1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番区分1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番区分1.Location = New System.Drawing.Point(680, 165)
        Me.lbl品番区分1.Name = "lbl品番区分1"
        Me.lbl品番区分1.Size = New System.Drawing.Size(152, 22)
        Me.lbl品番区分1.TabIndex = 77
        Me.lbl品番区分1.Text = "品番区分１:"
        Me.lbl品番区分1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl企画コード6
        '
        Me.lbl企画コード6.BackColor = System.Drawing.Color.Transparent
        Me.lbl企画コード6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード6.Location = New System.Drawing.Point(339, 326)
        Me.lbl企画コード6.Name = "lbl企画コード6"
        Me.lbl企画コード6.Size = New System.Drawing.Size(152, 22)
        Me.lbl企画コード6.TabIndex = 76
        Me.lbl企画コード6.Text = "企画コード６:"
        Me.lbl企画コード6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl企画コード5
        '
        Me.lbl企画コード5.BackColor = System.Drawing.Color.Transparent
        Me.lbl企画コード5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード5.Location = New System.Drawing.Point(339, 295)
        Me.lbl企画コード5.Name = "lbl企画コード5"
        Me.lbl企画コード5.Size = New System.Drawing.Size(152, 22)
        Me.lbl企画コード5.TabIndex = 75
        Me.lbl企画コード5.Text = "企画コード５:"
        Me.lbl企画コード5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl企画コード4
        '
        Me.lbl企画コード4.BackColor = System.Drawing.Color.Transparent
        Me.lbl企画コード4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード4.Location = New System.Drawing.Point(339, 264)
        Me.lbl企画コード4.Name = "lbl企画コード4"
        Me.lbl企画コード4.Size = New System.Drawing.Size(152, 22)
        Me.lbl企画コード4.TabIndex = 74
        Me.lbl企画コード4.Text = "企画コード４:"
        Me.lbl企画コード4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl企画コード3
        '
        Me.lbl企画コード3.BackColor = System.Drawing.Color.Transparent
        Me.lbl企画コード3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード3.Location = New System.Drawing.Point(339, 232)
        Me.lbl企画コード3.Name = "lbl企画コード3"
        Me.lbl企画コード3.Size = New System.Drawing.Size(152, 22)
        Me.lbl企画コード3.TabIndex = 73
        Me.lbl企画コード3.Text = "企画コード３:"
        Me.lbl企画コード3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl企画コード2
        '
        Me.lbl企画コード2.BackColor = System.Drawing.Color.Transparent
        Me.lbl企画コード2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード2.Location = New System.Drawing.Point(339, 200)
        Me.lbl企画コード2.Name = "lbl企画コード2"
        Me.lbl企画コード2.Size = New System.Drawing.Size(152, 22)
        Me.lbl企画コード2.TabIndex = 72
        Me.lbl企画コード2.Text = "企画コード２:"
        Me.lbl企画コード2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl企画コード1
        '
        Me.lbl企画コード1.BackColor = System.Drawing.Color.Transparent
        Me.lbl企画コード1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード1.Location = New System.Drawing.Point(339, 167)
        Me.lbl企画コード1.Name = "lbl企画コード1"
        Me.lbl企画コード1.Size = New System.Drawing.Size(152, 22)
        Me.lbl企画コード1.TabIndex = 71
        Me.lbl企画コード1.Text = "企画コード１:"
        Me.lbl企画コード1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtプレス検品金額
        '
        Me.txtプレス検品金額.AcceptsReturn = True
        Me.txtプレス検品金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtプレス検品金額.HideSelection = False
        Me.txtプレス検品金額.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtプレス検品金額.Location = New System.Drawing.Point(626, 348)
        Me.txtプレス検品金額.MaxLength = 16
        Me.txtプレス検品金額.Name = "txtプレス検品金額"
        Me.txtプレス検品金額.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txtプレス検品金額.NnsDecimal = 0
        Me.txtプレス検品金額.NnsDefault = "0"
        Me.txtプレス検品金額.NnsErrValue = False
        Me.txtプレス検品金額.NnsExitCheck = True
        Me.txtプレス検品金額.NnsFormat = "#,##0"
        Me.txtプレス検品金額.NnsMaxByte = 9
        Me.txtプレス検品金額.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtプレス検品金額.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtプレス検品金額.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtプレス検品金額.NnsMsg = "入力は 0-999999999 です。"
        Me.txtプレス検品金額.NnsNextFocus = True
        Me.txtプレス検品金額.NnsOnlyChar = ""
        Me.txtプレス検品金額.NnsSelAll = True
        Me.txtプレス検品金額.Nnsﾏｲﾅｽ = False
        Me.txtプレス検品金額.Size = New System.Drawing.Size(126, 22)
        Me.txtプレス検品金額.TabIndex = 70
        Me.txtプレス検品金額.Tag = "75"
        Me.txtプレス検品金額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblプレス検品金額
        '
        Me.lblプレス検品金額.BackColor = System.Drawing.Color.Transparent
        Me.lblプレス検品金額.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblプレス検品金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblプレス検品金額.Location = New System.Drawing.Point(468, 347)
        Me.lblプレス検品金額.Name = "lblプレス検品金額"
        Me.lblプレス検品金額.Size = New System.Drawing.Size(152, 22)
        Me.lblプレス検品金額.TabIndex = 69
        Me.lblプレス検品金額.Text = "プレス検品金額:"
        Me.lblプレス検品金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt部門名その他
        '
        Me.txt部門名その他.AcceptsReturn = True
        Me.txt部門名その他.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt部門名その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門名その他.HideSelection = False
        Me.txt部門名その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt部門名その他.Location = New System.Drawing.Point(649, 16)
        Me.txt部門名その他.MaxLength = 40
        Me.txt部門名その他.Name = "txt部門名その他"
        Me.txt部門名その他.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt部門名その他.NnsDecimal = 0
        Me.txt部門名その他.NnsDefault = ""
        Me.txt部門名その他.NnsErrValue = False
        Me.txt部門名その他.NnsExitCheck = True
        Me.txt部門名その他.NnsFormat = ""
        Me.txt部門名その他.NnsMaxByte = 40
        Me.txt部門名その他.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門名その他.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門名その他.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全て
        Me.txt部門名その他.NnsMsg = "入力は全角20文字以内です。"
        Me.txt部門名その他.NnsNextFocus = True
        Me.txt部門名その他.NnsOnlyChar = ""
        Me.txt部門名その他.NnsSelAll = True
        Me.txt部門名その他.Nnsﾏｲﾅｽ = False
        Me.txt部門名その他.Size = New System.Drawing.Size(216, 22)
        Me.txt部門名その他.TabIndex = 0
        Me.txt部門名その他.TabStop = False
        Me.txt部門名その他.Tag = "66"
        '
        'txt商品名その他
        '
        Me.txt商品名その他.AcceptsReturn = True
        Me.txt商品名その他.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt商品名その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品名その他.HideSelection = False
        Me.txt商品名その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt商品名その他.Location = New System.Drawing.Point(213, 16)
        Me.txt商品名その他.MaxLength = 40
        Me.txt商品名その他.Name = "txt商品名その他"
        Me.txt商品名その他.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt商品名その他.NnsDecimal = 0
        Me.txt商品名その他.NnsDefault = ""
        Me.txt商品名その他.NnsErrValue = False
        Me.txt商品名その他.NnsExitCheck = True
        Me.txt商品名その他.NnsFormat = ""
        Me.txt商品名その他.NnsMaxByte = 40
        Me.txt商品名その他.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品名その他.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品名その他.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.全て
        Me.txt商品名その他.NnsMsg = "入力は全角20文字以内です。"
        Me.txt商品名その他.NnsNextFocus = True
        Me.txt商品名その他.NnsOnlyChar = ""
        Me.txt商品名その他.NnsSelAll = True
        Me.txt商品名その他.Nnsﾏｲﾅｽ = False
        Me.txt商品名その他.Size = New System.Drawing.Size(260, 22)
        Me.txt商品名その他.TabIndex = 0
        Me.txt商品名その他.TabStop = False
        Me.txt商品名その他.Tag = "65"
        '
        'lbl値引対象２コメント
        '
        Me.lbl値引対象２コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl値引対象２コメント.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl値引対象２コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl値引対象２コメント.Location = New System.Drawing.Point(517, 103)
        Me.lbl値引対象２コメント.Name = "lbl値引対象２コメント"
        Me.lbl値引対象２コメント.Size = New System.Drawing.Size(157, 22)
        Me.lbl値引対象２コメント.TabIndex = 0
        Me.lbl値引対象２コメント.Text = "0-ポイント対象外　1-デフォルト"
        Me.lbl値引対象２コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt顧客販売単価3
        '
        Me.txt顧客販売単価3.AcceptsReturn = True
        Me.txt顧客販売単価3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客販売単価3.HideSelection = False
        Me.txt顧客販売単価3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客販売単価3.Location = New System.Drawing.Point(838, 130)
        Me.txt顧客販売単価3.MaxLength = 16
        Me.txt顧客販売単価3.Name = "txt顧客販売単価3"
        Me.txt顧客販売単価3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt顧客販売単価3.NnsDecimal = 2
        Me.txt顧客販売単価3.NnsDefault = "0"
        Me.txt顧客販売単価3.NnsErrValue = False
        Me.txt顧客販売単価3.NnsExitCheck = True
        Me.txt顧客販売単価3.NnsFormat = "#,##0.00"
        Me.txt顧客販売単価3.NnsMaxByte = 11
        Me.txt顧客販売単価3.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt顧客販売単価3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客販売単価3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt顧客販売単価3.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt顧客販売単価3.NnsNextFocus = True
        Me.txt顧客販売単価3.NnsOnlyChar = ""
        Me.txt顧客販売単価3.NnsSelAll = True
        Me.txt顧客販売単価3.Nnsﾏｲﾅｽ = False
        Me.txt顧客販売単価3.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客販売単価3.TabIndex = 62
        Me.txt顧客販売単価3.Tag = "75"
        Me.txt顧客販売単価3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt顧客販売単価2
        '
        Me.txt顧客販売単価2.AcceptsReturn = True
        Me.txt顧客販売単価2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客販売単価2.HideSelection = False
        Me.txt顧客販売単価2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客販売単価2.Location = New System.Drawing.Point(838, 102)
        Me.txt顧客販売単価2.MaxLength = 16
        Me.txt顧客販売単価2.Name = "txt顧客販売単価2"
        Me.txt顧客販売単価2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt顧客販売単価2.NnsDecimal = 2
        Me.txt顧客販売単価2.NnsDefault = "0"
        Me.txt顧客販売単価2.NnsErrValue = False
        Me.txt顧客販売単価2.NnsExitCheck = True
        Me.txt顧客販売単価2.NnsFormat = "#,##0.00"
        Me.txt顧客販売単価2.NnsMaxByte = 11
        Me.txt顧客販売単価2.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt顧客販売単価2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客販売単価2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt顧客販売単価2.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt顧客販売単価2.NnsNextFocus = True
        Me.txt顧客販売単価2.NnsOnlyChar = ""
        Me.txt顧客販売単価2.NnsSelAll = True
        Me.txt顧客販売単価2.Nnsﾏｲﾅｽ = False
        Me.txt顧客販売単価2.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客販売単価2.TabIndex = 61
        Me.txt顧客販売単価2.Tag = "74"
        Me.txt顧客販売単価2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt顧客販売単価1
        '
        Me.txt顧客販売単価1.AcceptsReturn = True
        Me.txt顧客販売単価1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客販売単価1.HideSelection = False
        Me.txt顧客販売単価1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客販売単価1.Location = New System.Drawing.Point(838, 72)
        Me.txt顧客販売単価1.MaxLength = 16
        Me.txt顧客販売単価1.Name = "txt顧客販売単価1"
        Me.txt顧客販売単価1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt顧客販売単価1.NnsDecimal = 2
        Me.txt顧客販売単価1.NnsDefault = "0"
        Me.txt顧客販売単価1.NnsErrValue = False
        Me.txt顧客販売単価1.NnsExitCheck = True
        Me.txt顧客販売単価1.NnsFormat = "#,##0.00"
        Me.txt顧客販売単価1.NnsMaxByte = 11
        Me.txt顧客販売単価1.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt顧客販売単価1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客販売単価1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt顧客販売単価1.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt顧客販売単価1.NnsNextFocus = True
        Me.txt顧客販売単価1.NnsOnlyChar = ""
        Me.txt顧客販売単価1.NnsSelAll = True
        Me.txt顧客販売単価1.Nnsﾏｲﾅｽ = False
        Me.txt顧客販売単価1.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客販売単価1.TabIndex = 60
        Me.txt顧客販売単価1.Tag = "73"
        Me.txt顧客販売単価1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtポイント倍数
        '
        Me.txtポイント倍数.AcceptsReturn = True
        Me.txtポイント倍数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtポイント倍数.HideSelection = False
        Me.txtポイント倍数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtポイント倍数.Location = New System.Drawing.Point(497, 134)
        Me.txtポイント倍数.MaxLength = 2
        Me.txtポイント倍数.Name = "txtポイント倍数"
        Me.txtポイント倍数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txtポイント倍数.NnsDecimal = 0
        Me.txtポイント倍数.NnsDefault = "0"
        Me.txtポイント倍数.NnsErrValue = False
        Me.txtポイント倍数.NnsExitCheck = True
        Me.txtポイント倍数.NnsFormat = ""
        Me.txtポイント倍数.NnsMaxByte = 2
        Me.txtポイント倍数.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtポイント倍数.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtポイント倍数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txtポイント倍数.NnsMsg = "入力は 0-99 です。"
        Me.txtポイント倍数.NnsNextFocus = True
        Me.txtポイント倍数.NnsOnlyChar = ""
        Me.txtポイント倍数.NnsSelAll = True
        Me.txtポイント倍数.Nnsﾏｲﾅｽ = False
        Me.txtポイント倍数.Size = New System.Drawing.Size(34, 22)
        Me.txtポイント倍数.TabIndex = 59
        Me.txtポイント倍数.Tag = "72"
        Me.txtポイント倍数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt値引対象２
        '
        Me.txt値引対象２.AcceptsReturn = True
        Me.txt値引対象２.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt値引対象２.HideSelection = False
        Me.txt値引対象２.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt値引対象２.Location = New System.Drawing.Point(497, 103)
        Me.txt値引対象２.MaxLength = 1
        Me.txt値引対象２.Name = "txt値引対象２"
        Me.txt値引対象２.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt値引対象２.NnsDecimal = 0
        Me.txt値引対象２.NnsDefault = "0"
        Me.txt値引対象２.NnsErrValue = False
        Me.txt値引対象２.NnsExitCheck = True
        Me.txt値引対象２.NnsFormat = ""
        Me.txt値引対象２.NnsMaxByte = 1
        Me.txt値引対象２.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt値引対象２.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt値引対象２.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt値引対象２.NnsMsg = "入力は 0-1 です。"
        Me.txt値引対象２.NnsNextFocus = True
        Me.txt値引対象２.NnsOnlyChar = ""
        Me.txt値引対象２.NnsSelAll = True
        Me.txt値引対象２.Nnsﾏｲﾅｽ = False
        Me.txt値引対象２.Size = New System.Drawing.Size(14, 22)
        Me.txt値引対象２.TabIndex = 58
        Me.txt値引対象２.Tag = "71"
        Me.txt値引対象２.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt値引対象１
        '
        Me.txt値引対象１.AcceptsReturn = True
        Me.txt値引対象１.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt値引対象１.HideSelection = False
        Me.txt値引対象１.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt値引対象１.Location = New System.Drawing.Point(497, 72)
        Me.txt値引対象１.MaxLength = 1
        Me.txt値引対象１.Name = "txt値引対象１"
        Me.txt値引対象１.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt値引対象１.NnsDecimal = 0
        Me.txt値引対象１.NnsDefault = "0"
        Me.txt値引対象１.NnsErrValue = False
        Me.txt値引対象１.NnsExitCheck = True
        Me.txt値引対象１.NnsFormat = ""
        Me.txt値引対象１.NnsMaxByte = 1
        Me.txt値引対象１.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt値引対象１.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt値引対象１.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角のみ
        Me.txt値引対象１.NnsMsg = "入力は 0-9 です。"
        Me.txt値引対象１.NnsNextFocus = True
        Me.txt値引対象１.NnsOnlyChar = ""
        Me.txt値引対象１.NnsSelAll = True
        Me.txt値引対象１.Nnsﾏｲﾅｽ = False
        Me.txt値引対象１.Size = New System.Drawing.Size(14, 22)
        Me.txt値引対象１.TabIndex = 57
        Me.txt値引対象１.Tag = "70"
        Me.txt値引対象１.Text = "0"
        Me.txt値引対象１.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl顧客販売単価３
        '
        Me.lbl顧客販売単価３.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客販売単価３.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客販売単価３.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客販売単価３.Location = New System.Drawing.Point(680, 134)
        Me.lbl顧客販売単価３.Name = "lbl顧客販売単価３"
        Me.lbl顧客販売単価３.Size = New System.Drawing.Size(152, 22)
        Me.lbl顧客販売単価３.TabIndex = 0
        Me.lbl顧客販売単価３.Text = "顧客販売単価③:"
        Me.lbl顧客販売単価３.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl顧客販売単価２
        '
        Me.lbl顧客販売単価２.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客販売単価２.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客販売単価２.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客販売単価２.Location = New System.Drawing.Point(680, 103)
        Me.lbl顧客販売単価２.Name = "lbl顧客販売単価２"
        Me.lbl顧客販売単価２.Size = New System.Drawing.Size(152, 22)
        Me.lbl顧客販売単価２.TabIndex = 0
        Me.lbl顧客販売単価２.Text = "顧客販売単価②:"
        Me.lbl顧客販売単価２.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl顧客販売単価１
        '
        Me.lbl顧客販売単価１.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客販売単価１.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客販売単価１.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客販売単価１.Location = New System.Drawing.Point(680, 72)
        Me.lbl顧客販売単価１.Name = "lbl顧客販売単価１"
        Me.lbl顧客販売単価１.Size = New System.Drawing.Size(152, 22)
        Me.lbl顧客販売単価１.TabIndex = 0
        Me.lbl顧客販売単価１.Text = "顧客販売単価①:"
        Me.lbl顧客販売単価１.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblポイント倍数
        '
        Me.lblポイント倍数.BackColor = System.Drawing.Color.Transparent
        Me.lblポイント倍数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblポイント倍数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblポイント倍数.Location = New System.Drawing.Point(339, 135)
        Me.lblポイント倍数.Name = "lblポイント倍数"
        Me.lblポイント倍数.Size = New System.Drawing.Size(152, 22)
        Me.lblポイント倍数.TabIndex = 0
        Me.lblポイント倍数.Text = "ポイント倍数:"
        Me.lblポイント倍数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl値引対象２
        '
        Me.lbl値引対象２.BackColor = System.Drawing.Color.Transparent
        Me.lbl値引対象２.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl値引対象２.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl値引対象２.Location = New System.Drawing.Point(339, 104)
        Me.lbl値引対象２.Name = "lbl値引対象２"
        Me.lbl値引対象２.Size = New System.Drawing.Size(152, 22)
        Me.lbl値引対象２.TabIndex = 0
        Me.lbl値引対象２.Text = "値引対象②:"
        Me.lbl値引対象２.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl値引対象１
        '
        Me.lbl値引対象１.BackColor = System.Drawing.Color.Transparent
        Me.lbl値引対象１.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl値引対象１.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl値引対象１.Location = New System.Drawing.Point(339, 73)
        Me.lbl値引対象１.Name = "lbl値引対象１"
        Me.lbl値引対象１.Size = New System.Drawing.Size(152, 22)
        Me.lbl値引対象１.TabIndex = 0
        Me.lbl値引対象１.Text = "値引対象①:"
        Me.lbl値引対象１.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl部門名その他
        '
        Me.lbl部門名その他.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門名その他.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門名その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門名その他.Location = New System.Drawing.Point(477, 16)
        Me.lbl部門名その他.Name = "lbl部門名その他"
        Me.lbl部門名その他.Size = New System.Drawing.Size(152, 22)
        Me.lbl部門名その他.TabIndex = 0
        Me.lbl部門名その他.Text = "部門名:"
        Me.lbl部門名その他.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl商品名その他
        '
        Me.lbl商品名その他.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品名その他.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品名その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品名その他.Location = New System.Drawing.Point(41, 16)
        Me.lbl商品名その他.Name = "lbl商品名その他"
        Me.lbl商品名その他.Size = New System.Drawing.Size(152, 22)
        Me.lbl商品名その他.TabIndex = 0
        Me.lbl商品名その他.Text = "商品名:"
        Me.lbl商品名その他.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tab顧客売価
        '
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価10)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価9)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価8)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価7)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価6)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価5)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価4)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価3)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価2)
        Me.Tab顧客売価.Controls.Add(Me.lbl顧客売価1)
        Me.Tab顧客売価.Controls.Add(Me.lblTAXOn)
        Me.Tab顧客売価.Controls.Add(Me.lblTaxOFF)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価3S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価4S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価5S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価6S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価7S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価8S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価9S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価10S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価2S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価1S)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価3)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価4)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価5)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価6)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価7)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価8)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価9)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価10)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価2)
        Me.Tab顧客売価.Controls.Add(Me.txt顧客売価1)
        Me.Tab顧客売価.Location = New System.Drawing.Point(4, 26)
        Me.Tab顧客売価.Name = "Tab顧客売価"
        Me.Tab顧客売価.Size = New System.Drawing.Size(1007, 412)
        Me.Tab顧客売価.TabIndex = 4
        Me.Tab顧客売価.Text = "顧客売価"
        Me.Tab顧客売価.UseVisualStyleBackColor = True
        '
        'lbl顧客売価10
        '
        Me.lbl顧客売価10.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価10.Location = New System.Drawing.Point(68, 296)
        Me.lbl顧客売価10.Name = "lbl顧客売価10"
        Me.lbl顧客売価10.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価10.TabIndex = 92
        Me.lbl顧客売価10.Text = "顧客販売価格"
        Me.lbl顧客売価10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価10.Visible = False
        '
        'lbl顧客売価9
        '
        Me.lbl顧客売価9.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価9.Location = New System.Drawing.Point(68, 272)
        Me.lbl顧客売価9.Name = "lbl顧客売価9"
        Me.lbl顧客売価9.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価9.TabIndex = 91
        Me.lbl顧客売価9.Text = "顧客販売価格"
        Me.lbl顧客売価9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価9.Visible = False
        '
        'lbl顧客売価8
        '
        Me.lbl顧客売価8.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価8.Location = New System.Drawing.Point(68, 248)
        Me.lbl顧客売価8.Name = "lbl顧客売価8"
        Me.lbl顧客売価8.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価8.TabIndex = 90
        Me.lbl顧客売価8.Text = "顧客販売価格"
        Me.lbl顧客売価8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価8.Visible = False
        '
        'lbl顧客売価7
        '
        Me.lbl顧客売価7.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
