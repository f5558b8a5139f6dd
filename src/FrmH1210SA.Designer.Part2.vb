Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txt税抜売単価2_0
        '
        Me.txt税抜売単価2_0.MaxLength = 16
        Me.txt税抜売単価2_0.Name = "txt税抜売単価2_0"
        Me.txt税抜売単価2_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt税抜売単価2_0.NnsDecimal = 0
        Me.txt税抜売単価2_0.NnsDefault = "0"
        Me.txt税抜売単価2_0.NnsErrValue = False
        Me.txt税抜売単価2_0.NnsExitCheck = True
        Me.txt税抜売単価2_0.NnsFormat = "#,##0"
        Me.txt税抜売単価2_0.NnsMaxByte = 9
        Me.txt税抜売単価2_0.NnsMaxValue = CType(999999999, Long)
        Me.txt税抜売単価2_0.NnsMinValue = CType(0, Long)
        Me.txt税抜売単価2_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt税抜売単価2_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売単価2_0.NnsNextFocus = True
        Me.txt税抜売単価2_0.NnsOnlyChar = ""
        Me.txt税抜売単価2_0.NnsSelAll = True
        Me.txt税抜売単価2_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜売単価2_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜売単価2_0.TabIndex = 70
        Me.txt税抜売単価2_0.Tag = "42"
        Me.txt税抜売単価2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売単価3_0
        '
        Me.txt税込売単価3_0.AcceptsReturn = True
        Me.txt税込売単価3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売単価3_0.HideSelection = False
        Me.txt税込売単価3_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売単価3_0.Location = New System.Drawing.Point(440, 94)
        Me.txt税込売単価3_0.MaxLength = 16
        Me.txt税込売単価3_0.Name = "txt税込売単価3_0"
        Me.txt税込売単価3_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt税込売単価3_0.NnsDecimal = 0
        Me.txt税込売単価3_0.NnsDefault = "0"
        Me.txt税込売単価3_0.NnsErrValue = False
        Me.txt税込売単価3_0.NnsExitCheck = True
        Me.txt税込売単価3_0.NnsFormat = "#,##0"
        Me.txt税込売単価3_0.NnsMaxByte = 9
        Me.txt税込売単価3_0.NnsMaxValue = CType(999999999, Long)
        Me.txt税込売単価3_0.NnsMinValue = CType(0, Long)
        Me.txt税込売単価3_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt税込売単価3_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税込売単価3_0.NnsNextFocus = True
        Me.txt税込売単価3_0.NnsOnlyChar = ""
        Me.txt税込売単価3_0.NnsSelAll = True
        Me.txt税込売単価3_0.Nnsﾏｲﾅｽ = False
        Me.txt税込売単価3_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込売単価3_0.TabIndex = 76
        Me.txt税込売単価3_0.Tag = "48"
        Me.txt税込売単価3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売単価2_0
        '
        Me.txt税込売単価2_0.AcceptsReturn = True
        Me.txt税込売単価2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売単価2_0.HideSelection = False
        Me.txt税込売単価2_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売単価2_0.Location = New System.Drawing.Point(440, 71)
        Me.txt税込売単価2_0.MaxLength = 16
        Me.txt税込売単価2_0.Name = "txt税込売単価2_0"
        Me.txt税込売単価2_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt税込売単価2_0.NnsDecimal = 0
        Me.txt税込売単価2_0.NnsDefault = "0"
        Me.txt税込売単価2_0.NnsErrValue = False
        Me.txt税込売単価2_0.NnsExitCheck = True
        Me.txt税込売単価2_0.NnsFormat = "#,##0"
        Me.txt税込売単価2_0.NnsMaxByte = 9
        Me.txt税込売単価2_0.NnsMaxValue = CType(999999999, Long)
        Me.txt税込売単価2_0.NnsMinValue = CType(0, Long)
        Me.txt税込売単価2_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt税込売単価2_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税込売単価2_0.NnsNextFocus = True
        Me.txt税込売単価2_0.NnsOnlyChar = ""
        Me.txt税込売単価2_0.NnsSelAll = True
        Me.txt税込売単価2_0.Nnsﾏｲﾅｽ = False
        Me.txt税込売単価2_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込売単価2_0.TabIndex = 69
        Me.txt税込売単価2_0.Tag = "41"
        Me.txt税込売単価2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入単品CD3_0
        '
        Me.txt仕入単品CD3_0.AcceptsReturn = True
        Me.txt仕入単品CD3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入単品CD3_0.HideSelection = False
        Me.txt仕入単品CD3_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入単品CD3_0.Location = New System.Drawing.Point(323, 94)
        Me.txt仕入単品CD3_0.MaxLength = 14
        Me.txt仕入単品CD3_0.Name = "txt仕入単品CD3_0"
        Me.txt仕入単品CD3_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入単品CD3_0.NnsDecimal = 0
        Me.txt仕入単品CD3_0.NnsDefault = "0"
        Me.txt仕入単品CD3_0.NnsErrValue = False
        Me.txt仕入単品CD3_0.NnsExitCheck = True
        Me.txt仕入単品CD3_0.NnsFormat = ""
        Me.txt仕入単品CD3_0.NnsMaxByte = 13
        Me.txt仕入単品CD3_0.NnsMaxValue = CType(99999999999999, Long)
        Me.txt仕入単品CD3_0.NnsMinValue = CType(0, Long)
        Me.txt仕入単品CD3_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt仕入単品CD3_0.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt仕入単品CD3_0.NnsNextFocus = True
        Me.txt仕入単品CD3_0.NnsOnlyChar = ""
        Me.txt仕入単品CD3_0.NnsSelAll = True
        Me.txt仕入単品CD3_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入単品CD3_0.Size = New System.Drawing.Size(116, 22)
        Me.txt仕入単品CD3_0.TabIndex = 75
        Me.txt仕入単品CD3_0.Tag = "47"
        Me.txt仕入単品CD3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入単品CD2_0
        '
        Me.txt仕入単品CD2_0.AcceptsReturn = True
        Me.txt仕入単品CD2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入単品CD2_0.HideSelection = False
        Me.txt仕入単品CD2_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入単品CD2_0.Location = New System.Drawing.Point(323, 71)
        Me.txt仕入単品CD2_0.MaxLength = 14
        Me.txt仕入単品CD2_0.Name = "txt仕入単品CD2_0"
        Me.txt仕入単品CD2_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入単品CD2_0.NnsDecimal = 0
        Me.txt仕入単品CD2_0.NnsDefault = "0"
        Me.txt仕入単品CD2_0.NnsErrValue = False
        Me.txt仕入単品CD2_0.NnsExitCheck = True
        Me.txt仕入単品CD2_0.NnsFormat = ""
        Me.txt仕入単品CD2_0.NnsMaxByte = 13
        Me.txt仕入単品CD2_0.NnsMaxValue = CType(99999999999999, Long)
        Me.txt仕入単品CD2_0.NnsMinValue = CType(0, Long)
        Me.txt仕入単品CD2_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt仕入単品CD2_0.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt仕入単品CD2_0.NnsNextFocus = True
        Me.txt仕入単品CD2_0.NnsOnlyChar = ""
        Me.txt仕入単品CD2_0.NnsSelAll = True
        Me.txt仕入単品CD2_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入単品CD2_0.Size = New System.Drawing.Size(116, 22)
        Me.txt仕入単品CD2_0.TabIndex = 68
        Me.txt仕入単品CD2_0.Tag = "40"
        Me.txt仕入単品CD2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入先名3_0
        '
        Me.txt仕入先名3_0.AcceptsReturn = True
        Me.txt仕入先名3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先名3_0.HideSelection = False
        Me.txt仕入先名3_0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt仕入先名3_0.Location = New System.Drawing.Point(101, 94)
        Me.txt仕入先名3_0.MaxLength = 40
        Me.txt仕入先名3_0.Name = "txt仕入先名3_0"
        Me.txt仕入先名3_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先名3_0.NnsDecimal = 0
        Me.txt仕入先名3_0.NnsDefault = ""
        Me.txt仕入先名3_0.NnsErrValue = False
        Me.txt仕入先名3_0.NnsExitCheck = True
        Me.txt仕入先名3_0.NnsFormat = ""
        Me.txt仕入先名3_0.NnsMaxByte = 40
        Me.txt仕入先名3_0.NnsMaxValue = CType(0, Long)
        Me.txt仕入先名3_0.NnsMinValue = CType(0, Long)
        Me.txt仕入先名3_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.通常
        Me.txt仕入先名3_0.NnsMsg = "入力は全角20文字以内です。"
        Me.txt仕入先名3_0.NnsNextFocus = True
        Me.txt仕入先名3_0.NnsOnlyChar = ""
        Me.txt仕入先名3_0.NnsSelAll = True
        Me.txt仕入先名3_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入先名3_0.Size = New System.Drawing.Size(221, 22)
        Me.txt仕入先名3_0.TabIndex = 74
        Me.txt仕入先名3_0.TabStop = False
        Me.txt仕入先名3_0.Tag = "46"
        '
        'txt仕入先3_0
        '
        Me.txt仕入先3_0.AcceptsReturn = True
        Me.txt仕入先3_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先3_0.HideSelection = False
        Me.txt仕入先3_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入先3_0.Location = New System.Drawing.Point(37, 94)
        Me.txt仕入先3_0.MaxLength = 6
        Me.txt仕入先3_0.Name = "txt仕入先3_0"
        Me.txt仕入先3_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先3_0.NnsDecimal = 0
        Me.txt仕入先3_0.NnsDefault = "0"
        Me.txt仕入先3_0.NnsErrValue = False
        Me.txt仕入先3_0.NnsExitCheck = True
        Me.txt仕入先3_0.NnsFormat = ""
        Me.txt仕入先3_0.NnsMaxByte = 6
        Me.txt仕入先3_0.NnsMaxValue = CType(999999, Long)
        Me.txt仕入先3_0.NnsMinValue = CType(0, Long)
        Me.txt仕入先3_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt仕入先3_0.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先3_0.NnsNextFocus = True
        Me.txt仕入先3_0.NnsOnlyChar = ""
        Me.txt仕入先3_0.NnsSelAll = True
        Me.txt仕入先3_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入先3_0.Size = New System.Drawing.Size(63, 22)
        Me.txt仕入先3_0.TabIndex = 73
        Me.txt仕入先3_0.Tag = "45"
        Me.txt仕入先3_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入先名2_0
        '
        Me.txt仕入先名2_0.AcceptsReturn = True
        Me.txt仕入先名2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先名2_0.HideSelection = False
        Me.txt仕入先名2_0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt仕入先名2_0.Location = New System.Drawing.Point(101, 71)
        Me.txt仕入先名2_0.MaxLength = 40
        Me.txt仕入先名2_0.Name = "txt仕入先名2_0"
        Me.txt仕入先名2_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先名2_0.NnsDecimal = 0
        Me.txt仕入先名2_0.NnsDefault = ""
        Me.txt仕入先名2_0.NnsErrValue = False
        Me.txt仕入先名2_0.NnsExitCheck = True
        Me.txt仕入先名2_0.NnsFormat = ""
        Me.txt仕入先名2_0.NnsMaxByte = 40
        Me.txt仕入先名2_0.NnsMaxValue = CType(0, Long)
        Me.txt仕入先名2_0.NnsMinValue = CType(0, Long)
        Me.txt仕入先名2_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.通常
        Me.txt仕入先名2_0.NnsMsg = "入力は全角20文字以内です。"
        Me.txt仕入先名2_0.NnsNextFocus = True
        Me.txt仕入先名2_0.NnsOnlyChar = ""
        Me.txt仕入先名2_0.NnsSelAll = True
        Me.txt仕入先名2_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入先名2_0.Size = New System.Drawing.Size(221, 22)
        Me.txt仕入先名2_0.TabIndex = 67
        Me.txt仕入先名2_0.TabStop = False
        Me.txt仕入先名2_0.Tag = "39"
        '
        'txt仕入先2_0
        '
        Me.txt仕入先2_0.AcceptsReturn = True
        Me.txt仕入先2_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先2_0.HideSelection = False
        Me.txt仕入先2_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入先2_0.Location = New System.Drawing.Point(37, 71)
        Me.txt仕入先2_0.MaxLength = 6
        Me.txt仕入先2_0.Name = "txt仕入先2_0"
        Me.txt仕入先2_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先2_0.NnsDecimal = 0
        Me.txt仕入先2_0.NnsDefault = "0"
        Me.txt仕入先2_0.NnsErrValue = False
        Me.txt仕入先2_0.NnsExitCheck = True
        Me.txt仕入先2_0.NnsFormat = ""
        Me.txt仕入先2_0.NnsMaxByte = 6
        Me.txt仕入先2_0.NnsMaxValue = CType(999999, Long)
        Me.txt仕入先2_0.NnsMinValue = CType(0, Long)
        Me.txt仕入先2_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt仕入先2_0.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先2_0.NnsNextFocus = True
        Me.txt仕入先2_0.NnsOnlyChar = ""
        Me.txt仕入先2_0.NnsSelAll = True
        Me.txt仕入先2_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入先2_0.Size = New System.Drawing.Size(63, 22)
        Me.txt仕入先2_0.TabIndex = 66
        Me.txt仕入先2_0.Tag = "38"
        Me.txt仕入先2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl特売価格_0
        '
        Me.lbl特売価格_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl特売価格_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl特売価格_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl特売価格_0.Location = New System.Drawing.Point(323, 49)
        Me.lbl特売価格_0.Name = "lbl特売価格_0"
        Me.lbl特売価格_0.Size = New System.Drawing.Size(116, 22)
        Me.lbl特売価格_0.TabIndex = 47
        Me.lbl特売価格_0.Text = "特売価格"
        Me.lbl特売価格_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税抜原単価1_0
        '
        Me.txt税抜原単価1_0.AcceptsReturn = True
        Me.txt税抜原単価1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜原単価1_0.HideSelection = False
        Me.txt税抜原単価1_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜原単価1_0.Location = New System.Drawing.Point(821, 27)
        Me.txt税抜原単価1_0.MaxLength = 16
        Me.txt税抜原単価1_0.Name = "txt税抜原単価1_0"
        Me.txt税抜原単価1_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt税抜原単価1_0.NnsDecimal = 2
        Me.txt税抜原単価1_0.NnsDefault = "0"
        Me.txt税抜原単価1_0.NnsErrValue = False
        Me.txt税抜原単価1_0.NnsExitCheck = True
        Me.txt税抜原単価1_0.NnsFormat = "#,##0.00"
        Me.txt税抜原単価1_0.NnsMaxByte = 11
        Me.txt税抜原単価1_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税抜原単価1_0.NnsMinValue = CType(0, Long)
        Me.txt税抜原単価1_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt税抜原単価1_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税抜原単価1_0.NnsNextFocus = True
        Me.txt税抜原単価1_0.NnsOnlyChar = ""
        Me.txt税抜原単価1_0.NnsSelAll = True
        Me.txt税抜原単価1_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜原単価1_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜原単価1_0.TabIndex = 7
        Me.txt税抜原単価1_0.Tag = "33"
        Me.txt税抜原単価1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込原単価1_0
        '
        Me.txt税込原単価1_0.AcceptsReturn = True
        Me.txt税込原単価1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込原単価1_0.HideSelection = False
        Me.txt税込原単価1_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込原単価1_0.Location = New System.Drawing.Point(694, 27)
        Me.txt税込原単価1_0.MaxLength = 16
        Me.txt税込原単価1_0.Name = "txt税込原単価1_0"
        Me.txt税込原単価1_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt税込原単価1_0.NnsDecimal = 2
        Me.txt税込原単価1_0.NnsDefault = "0"
        Me.txt税込原単価1_0.NnsErrValue = False
        Me.txt税込原単価1_0.NnsExitCheck = True
        Me.txt税込原単価1_0.NnsFormat = "#,##0.00"
        Me.txt税込原単価1_0.NnsMaxByte = 11
        Me.txt税込原単価1_0.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税込原単価1_0.NnsMinValue = CType(0, Long)
        Me.txt税込原単価1_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt税込原単価1_0.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税込原単価1_0.NnsNextFocus = True
        Me.txt税込原単価1_0.NnsOnlyChar = ""
        Me.txt税込原単価1_0.NnsSelAll = True
        Me.txt税込原単価1_0.Nnsﾏｲﾅｽ = False
        Me.txt税込原単価1_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込原単価1_0.TabIndex = 6
        Me.txt税込原単価1_0.Tag = "32"
        Me.txt税込原単価1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜売単価1_0
        '
        Me.txt税抜売単価1_0.AcceptsReturn = True
        Me.txt税抜売単価1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売単価1_0.HideSelection = False
        Me.txt税抜売単価1_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売単価1_0.Location = New System.Drawing.Point(567, 27)
        Me.txt税抜売単価1_0.MaxLength = 16
        Me.txt税抜売単価1_0.Name = "txt税抜売単価1_0"
        Me.txt税抜売単価1_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt税抜売単価1_0.NnsDecimal = 0
        Me.txt税抜売単価1_0.NnsDefault = "0"
        Me.txt税抜売単価1_0.NnsErrValue = False
        Me.txt税抜売単価1_0.NnsExitCheck = True
        Me.txt税抜売単価1_0.NnsFormat = "#,##0"
        Me.txt税抜売単価1_0.NnsMaxByte = 9
        Me.txt税抜売単価1_0.NnsMaxValue = CType(999999999, Long)
        Me.txt税抜売単価1_0.NnsMinValue = CType(0, Long)
        Me.txt税抜売単価1_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt税抜売単価1_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売単価1_0.NnsNextFocus = True
        Me.txt税抜売単価1_0.NnsOnlyChar = ""
        Me.txt税抜売単価1_0.NnsSelAll = True
        Me.txt税抜売単価1_0.Nnsﾏｲﾅｽ = False
        Me.txt税抜売単価1_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税抜売単価1_0.TabIndex = 5
        Me.txt税抜売単価1_0.Tag = "31"
        Me.txt税抜売単価1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売単価1_0
        '
        Me.txt税込売単価1_0.AcceptsReturn = True
        Me.txt税込売単価1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売単価1_0.HideSelection = False
        Me.txt税込売単価1_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売単価1_0.Location = New System.Drawing.Point(440, 27)
        Me.txt税込売単価1_0.MaxLength = 16
        Me.txt税込売単価1_0.Name = "txt税込売単価1_0"
        Me.txt税込売単価1_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt税込売単価1_0.NnsDecimal = 0
        Me.txt税込売単価1_0.NnsDefault = "0"
        Me.txt税込売単価1_0.NnsErrValue = False
        Me.txt税込売単価1_0.NnsExitCheck = True
        Me.txt税込売単価1_0.NnsFormat = "#,##0"
        Me.txt税込売単価1_0.NnsMaxByte = 9
        Me.txt税込売単価1_0.NnsMaxValue = CType(999999999, Long)
        Me.txt税込売単価1_0.NnsMinValue = CType(0, Long)
        Me.txt税込売単価1_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt税込売単価1_0.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税込売単価1_0.NnsNextFocus = True
        Me.txt税込売単価1_0.NnsOnlyChar = ""
        Me.txt税込売単価1_0.NnsSelAll = True
        Me.txt税込売単価1_0.Nnsﾏｲﾅｽ = False
        Me.txt税込売単価1_0.Size = New System.Drawing.Size(126, 22)
        Me.txt税込売単価1_0.TabIndex = 4
        Me.txt税込売単価1_0.Tag = "30"
        Me.txt税込売単価1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入単品CD1_0
        '
        Me.txt仕入単品CD1_0.AcceptsReturn = True
        Me.txt仕入単品CD1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入単品CD1_0.HideSelection = False
        Me.txt仕入単品CD1_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入単品CD1_0.Location = New System.Drawing.Point(323, 27)
        Me.txt仕入単品CD1_0.MaxLength = 14
        Me.txt仕入単品CD1_0.Name = "txt仕入単品CD1_0"
        Me.txt仕入単品CD1_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入単品CD1_0.NnsDecimal = 0
        Me.txt仕入単品CD1_0.NnsDefault = "0"
        Me.txt仕入単品CD1_0.NnsErrValue = False
        Me.txt仕入単品CD1_0.NnsExitCheck = True
        Me.txt仕入単品CD1_0.NnsFormat = ""
        Me.txt仕入単品CD1_0.NnsMaxByte = 14
        Me.txt仕入単品CD1_0.NnsMaxValue = CType(99999999999999, Long)
        Me.txt仕入単品CD1_0.NnsMinValue = CType(0, Long)
        Me.txt仕入単品CD1_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt仕入単品CD1_0.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt仕入単品CD1_0.NnsNextFocus = True
        Me.txt仕入単品CD1_0.NnsOnlyChar = ""
        Me.txt仕入単品CD1_0.NnsSelAll = True
        Me.txt仕入単品CD1_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入単品CD1_0.Size = New System.Drawing.Size(116, 22)
        Me.txt仕入単品CD1_0.TabIndex = 3
        Me.txt仕入単品CD1_0.Tag = "29"
        Me.txt仕入単品CD1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入先名1_0
        '
        Me.txt仕入先名1_0.AcceptsReturn = True
        Me.txt仕入先名1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先名1_0.HideSelection = False
        Me.txt仕入先名1_0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt仕入先名1_0.Location = New System.Drawing.Point(101, 27)
        Me.txt仕入先名1_0.MaxLength = 40
        Me.txt仕入先名1_0.Name = "txt仕入先名1_0"
        Me.txt仕入先名1_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先名1_0.NnsDecimal = 0
        Me.txt仕入先名1_0.NnsDefault = ""
        Me.txt仕入先名1_0.NnsErrValue = False
        Me.txt仕入先名1_0.NnsExitCheck = True
        Me.txt仕入先名1_0.NnsFormat = ""
        Me.txt仕入先名1_0.NnsMaxByte = 40
        Me.txt仕入先名1_0.NnsMaxValue = CType(0, Long)
        Me.txt仕入先名1_0.NnsMinValue = CType(0, Long)
        Me.txt仕入先名1_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.通常
        Me.txt仕入先名1_0.NnsMsg = "入力は全角20文字以内です。"
        Me.txt仕入先名1_0.NnsNextFocus = True
        Me.txt仕入先名1_0.NnsOnlyChar = ""
        Me.txt仕入先名1_0.NnsSelAll = True
        Me.txt仕入先名1_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入先名1_0.Size = New System.Drawing.Size(221, 22)
        Me.txt仕入先名1_0.TabIndex = 2
        Me.txt仕入先名1_0.TabStop = False
        Me.txt仕入先名1_0.Tag = "28"
        '
        'txt仕入先1_0
        '
        Me.txt仕入先1_0.AcceptsReturn = True
        Me.txt仕入先1_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先1_0.HideSelection = False
        Me.txt仕入先1_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入先1_0.Location = New System.Drawing.Point(37, 27)
        Me.txt仕入先1_0.MaxLength = 6
        Me.txt仕入先1_0.Name = "txt仕入先1_0"
        Me.txt仕入先1_0.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先1_0.NnsDecimal = 0
        Me.txt仕入先1_0.NnsDefault = "0"
        Me.txt仕入先1_0.NnsErrValue = False
        Me.txt仕入先1_0.NnsExitCheck = True
        Me.txt仕入先1_0.NnsFormat = ""
        Me.txt仕入先1_0.NnsMaxByte = 6
        Me.txt仕入先1_0.NnsMaxValue = CType(999999, Long)
        Me.txt仕入先1_0.NnsMinValue = CType(0, Long)
        Me.txt仕入先1_0.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt仕入先1_0.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先1_0.NnsNextFocus = True
        Me.txt仕入先1_0.NnsOnlyChar = ""
        Me.txt仕入先1_0.NnsSelAll = True
        Me.txt仕入先1_0.Nnsﾏｲﾅｽ = False
        Me.txt仕入先1_0.Size = New System.Drawing.Size(63, 22)
        Me.txt仕入先1_0.TabIndex = 1
        Me.txt仕入先1_0.Tag = "27"
        Me.txt仕入先1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税抜原単価
        '
        Me.lbl税抜原単価.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税抜原単価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜原単価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜原単価.Location = New System.Drawing.Point(822, 5)
        Me.lbl税抜原単価.Name = "lbl税抜原単価"
        Me.lbl税抜原単価.Size = New System.Drawing.Size(126, 22)
        Me.lbl税抜原単価.TabIndex = 59
        Me.lbl税抜原単価.Text = "原単価（税抜）"
        Me.lbl税抜原単価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込原単価_0
        '
        Me.lbl税込原単価_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税込原単価_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込原単価_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込原単価_0.Location = New System.Drawing.Point(695, 5)
        Me.lbl税込原単価_0.Name = "lbl税込原単価_0"
        Me.lbl税込原単価_0.Size = New System.Drawing.Size(126, 22)
        Me.lbl税込原単価_0.TabIndex = 56
        Me.lbl税込原単価_0.Text = "原単価（税込）"
        Me.lbl税込原単価_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税抜売単価_0
        '
        Me.lbl税抜売単価_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税抜売単価_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜売単価_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜売単価_0.Location = New System.Drawing.Point(568, 5)
        Me.lbl税抜売単価_0.Name = "lbl税抜売単価_0"
        Me.lbl税抜売単価_0.Size = New System.Drawing.Size(126, 22)
        Me.lbl税抜売単価_0.TabIndex = 54
        Me.lbl税抜売単価_0.Text = "売単価（税抜）"
        Me.lbl税抜売単価_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込売単価_0
        '
        Me.lbl税込売単価_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税込売単価_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込売単価_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込売単価_0.Location = New System.Drawing.Point(441, 5)
        Me.lbl税込売単価_0.Name = "lbl税込売単価_0"
        Me.lbl税込売単価_0.Size = New System.Drawing.Size(126, 22)
        Me.lbl税込売単価_0.TabIndex = 52
        Me.lbl税込売単価_0.Text = "売単価（税込）"
        Me.lbl税込売単価_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl仕入単品CD_0
        '
        Me.lbl仕入単品CD_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入単品CD_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入単品CD_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入単品CD_0.Location = New System.Drawing.Point(324, 5)
        Me.lbl仕入単品CD_0.Name = "lbl仕入単品CD_0"
        Me.lbl仕入単品CD_0.Size = New System.Drawing.Size(116, 22)
        Me.lbl仕入単品CD_0.TabIndex = 50
        Me.lbl仕入単品CD_0.Text = "仕入単品ｺｰﾄﾞ"
        Me.lbl仕入単品CD_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl仕入先名_0
        '
        Me.lbl仕入先名_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入先名_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先名_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先名_0.Location = New System.Drawing.Point(102, 5)
        Me.lbl仕入先名_0.Name = "lbl仕入先名_0"
        Me.lbl仕入先名_0.Size = New System.Drawing.Size(221, 22)
        Me.lbl仕入先名_0.TabIndex = 49
        Me.lbl仕入先名_0.Text = "仕入先名称"
        Me.lbl仕入先名_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(38, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 22)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "仕入先*"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlMulti_1
        '
        Me.PnlMulti_1.BackColor = System.Drawing.Color.Transparent
        Me.PnlMulti_1.Controls.Add(Me.txt仕入先名1)
        Me.PnlMulti_1.Controls.Add(Me.txt仕入先1)
        Me.PnlMulti_1.Controls.Add(Me.lbl仕入先名_M)
        Me.PnlMulti_1.Controls.Add(Me.lbl仕入先)
        Me.PnlMulti_1.Controls.Add(Me.lbl税率1_1_原価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税分類名称1_1_原価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税率1_原価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税分類名称1_原価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税分類1_原価)
        Me.PnlMulti_1.Controls.Add(Me.txt税分類1_1_原価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税抜原価1)
        Me.PnlMulti_1.Controls.Add(Me.lbl税込原価1)
        Me.PnlMulti_1.Controls.Add(Me.txt税抜原価1_1)
        Me.PnlMulti_1.Controls.Add(Me.txt税込原価1_1)
        Me.PnlMulti_1.Controls.Add(Me.lbl税率1_1_売価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税分類名称1_1_売価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税率1_売価)
        Me.PnlMulti_1.Controls.Add(Me.txt税分類1_1_売価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税分類名称1_売価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税分類1_売価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税抜売単価1)
        Me.PnlMulti_1.Controls.Add(Me.lbl税込売単価1)
        Me.PnlMulti_1.Controls.Add(Me.txt税抜売価1_1)
        Me.PnlMulti_1.Controls.Add(Me.txt税込売価1_1)
        Me.PnlMulti_1.Controls.Add(Me.txt仕入単品CD1)
        Me.PnlMulti_1.Controls.Add(Me.lbl仕入単品CD)
        Me.PnlMulti_1.Controls.Add(Me.lbl税率1_2_売価)
        Me.PnlMulti_1.Controls.Add(Me.lbl税分類名称1_2_売価)
        Me.PnlMulti_1.Controls.Add(Me.txt税分類1_2_売価)
        Me.PnlMulti_1.Controls.Add(Me.txt税抜売価1_2)
        Me.PnlMulti_1.Controls.Add(Me.txt税込売価1_2)
        Me.PnlMulti_1.Location = New System.Drawing.Point(6, 235)
        Me.PnlMulti_1.Name = "PnlMulti_1"
        Me.PnlMulti_1.Size = New System.Drawing.Size(985, 168)
        Me.PnlMulti_1.TabIndex = 147
        '
        'txt仕入先名1
        '
        Me.txt仕入先名1.AcceptsReturn = True
        Me.txt仕入先名1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先名1.HideSelection = False
        Me.txt仕入先名1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt仕入先名1.Location = New System.Drawing.Point(129, 25)
        Me.txt仕入先名1.MaxLength = 40
        Me.txt仕入先名1.Name = "txt仕入先名1"
        Me.txt仕入先名1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先名1.NnsDecimal = 0
        Me.txt仕入先名1.NnsDefault = ""
        Me.txt仕入先名1.NnsErrValue = False
        Me.txt仕入先名1.NnsExitCheck = True
        Me.txt仕入先名1.NnsFormat = ""
        Me.txt仕入先名1.NnsMaxByte = 40
        Me.txt仕入先名1.NnsMaxValue = CType(0, Long)
        Me.txt仕入先名1.NnsMinValue = CType(0, Long)
        Me.txt仕入先名1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.通常
        Me.txt仕入先名1.NnsMsg = "入力は全角20文字以内です。"
        Me.txt仕入先名1.NnsNextFocus = True
        Me.txt仕入先名1.NnsOnlyChar = ""
        Me.txt仕入先名1.NnsSelAll = True
        Me.txt仕入先名1.Nnsﾏｲﾅｽ = False
        Me.txt仕入先名1.Size = New System.Drawing.Size(221, 22)
        Me.txt仕入先名1.TabIndex = 435
        Me.txt仕入先名1.TabStop = False
        Me.txt仕入先名1.Tag = "28"
        '
        'txt仕入先1
        '
        Me.txt仕入先1.AcceptsReturn = True
        Me.txt仕入先1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先1.HideSelection = False
        Me.txt仕入先1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入先1.Location = New System.Drawing.Point(24, 25)
        Me.txt仕入先1.MaxLength = 6
        Me.txt仕入先1.Name = "txt仕入先1"
        Me.txt仕入先1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.確定
        Me.txt仕入先1.NnsDecimal = 0
        Me.txt仕入先1.NnsDefault = "0"
        Me.txt仕入先1.NnsErrValue = False
        Me.txt仕入先1.NnsExitCheck = True
        Me.txt仕入先1.NnsFormat = ""
        Me.txt仕入先1.NnsMaxByte = 6
        Me.txt仕入先1.NnsMaxValue = CType(999999, Long)
        Me.txt仕入先1.NnsMinValue = CType(0, Long)
        Me.txt仕入先1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力0から
        Me.txt仕入先1.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先1.NnsNextFocus = True
        Me.txt仕入先1.NnsOnlyChar = ""
        Me.txt仕入先1.NnsSelAll = True
        Me.txt仕入先1.Nnsﾏｲﾅｽ = False
        Me.txt仕入先1.Size = New System.Drawing.Size(102, 22)
        Me.txt仕入先1.TabIndex = 434
        Me.txt仕入先1.Tag = "27"
        Me.txt仕入先1.Text = "0"
        Me.txt仕入先1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl仕入先名_M
        '
        Me.lbl仕入先名_M.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先名_M.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先名_M.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先名_M.Location = New System.Drawing.Point(129, 2)
        Me.lbl仕入先名_M.Name = "lbl仕入先名_M"
        Me.lbl仕入先名_M.Size = New System.Drawing.Size(221, 22)
        Me.lbl仕入先名_M.TabIndex = 433
        Me.lbl仕入先名_M.Text = "仕入先名称"
        Me.lbl仕入先名_M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl仕入先
        '
        Me.lbl仕入先.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先.Location = New System.Drawing.Point(24, 2)
        Me.lbl仕入先.Name = "lbl仕入先"
        Me.lbl仕入先.Size = New System.Drawing.Size(102, 22)
        Me.lbl仕入先.TabIndex = 432
        Me.lbl仕入先.Text = "仕入先*"
        Me.lbl仕入先.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税率1_1_原価
        '
        Me.lbl税率1_1_原価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率1_1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率1_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率1_1_原価.Location = New System.Drawing.Point(725, 88)
        Me.lbl税率1_1_原価.Name = "lbl税率1_1_原価"
        Me.lbl税率1_1_原価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率1_1_原価.TabIndex = 431
        Me.lbl税率1_1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称1_1_原価
        '
        Me.lbl税分類名称1_1_原価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称1_1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称1_1_原価.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl税分類名称1_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称1_1_原価.Location = New System.Drawing.Point(611, 88)
        Me.lbl税分類名称1_1_原価.Name = "lbl税分類名称1_1_原価"
        Me.lbl税分類名称1_1_原価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称1_1_原価.TabIndex = 430
        Me.lbl税分類名称1_1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税率1_原価
        '
        Me.lbl税率1_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税率1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税率1_原価.Location = New System.Drawing.Point(725, 49)
        Me.lbl税率1_原価.Name = "lbl税率1_原価"
        Me.lbl税率1_原価.Size = New System.Drawing.Size(59, 39)
        Me.lbl税率1_原価.TabIndex = 429
        Me.lbl税率1_原価.Text = "税率"
        Me.lbl税率1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類名称1_原価
        '
        Me.lbl税分類名称1_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類名称1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類名称1_原価.Location = New System.Drawing.Point(611, 49)
        Me.lbl税分類名称1_原価.Name = "lbl税分類名称1_原価"
        Me.lbl税分類名称1_原価.Size = New System.Drawing.Size(112, 39)
        Me.lbl税分類名称1_原価.TabIndex = 428
        Me.lbl税分類名称1_原価.Text = "税分類名称"
        Me.lbl税分類名称1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類1_原価
        '
        Me.lbl税分類1_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類1_原価.Location = New System.Drawing.Point(541, 49)
        Me.lbl税分類1_原価.Name = "lbl税分類1_原価"
        Me.lbl税分類1_原価.Size = New System.Drawing.Size(68, 39)
        Me.lbl税分類1_原価.TabIndex = 427
        Me.lbl税分類1_原価.Text = "税分類コード"
        Me.lbl税分類1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税分類1_1_原価
        '
        Me.txt税分類1_1_原価.AcceptsReturn = True
        Me.txt税分類1_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類1_1_原価.HideSelection = False
        Me.txt税分類1_1_原価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類1_1_原価.Location = New System.Drawing.Point(541, 88)
        Me.txt税分類1_1_原価.MaxLength = 14
    End Sub

End Class
