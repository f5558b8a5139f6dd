Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'txt税込売価3_1
        '
        Me.txt税込売価3_1.NnsNextFocus = True
        Me.txt税込売価3_1.NnsOnlyChar = ""
        Me.txt税込売価3_1.NnsSelAll = True
        Me.txt税込売価3_1.Nnsﾏｲﾅｽ = False
        Me.txt税込売価3_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税込売価3_1.TabIndex = 383
        Me.txt税込売価3_1.Tag = ""
        Me.txt税込売価3_1.Text = "12,345,678"
        Me.txt税込売価3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税率3_2_売価
        '
        Me.lbl税率3_2_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率3_2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率3_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率3_2_売価.Location = New System.Drawing.Point(306, 281)
        Me.lbl税率3_2_売価.Name = "lbl税率3_2_売価"
        Me.lbl税率3_2_売価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率3_2_売価.TabIndex = 380
        Me.lbl税率3_2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称3_2_売価
        '
        Me.lbl税分類名称3_2_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称3_2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称3_2_売価.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lbl税分類名称3_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称3_2_売価.Location = New System.Drawing.Point(192, 281)
        Me.lbl税分類名称3_2_売価.Name = "lbl税分類名称3_2_売価"
        Me.lbl税分類名称3_2_売価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称3_2_売価.TabIndex = 379
        Me.lbl税分類名称3_2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt税分類3_2_売価
        '
        Me.txt税分類3_2_売価.AcceptsReturn = True
        Me.txt税分類3_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類3_2_売価.HideSelection = False
        Me.txt税分類3_2_売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類3_2_売価.Location = New System.Drawing.Point(122, 281)
        Me.txt税分類3_2_売価.MaxLength = 14
        Me.txt税分類3_2_売価.Name = "txt税分類3_2_売価"
        Me.txt税分類3_2_売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税分類3_2_売価.NnsDecimal = 0
        Me.txt税分類3_2_売価.NnsDefault = "0"
        Me.txt税分類3_2_売価.NnsErrValue = False
        Me.txt税分類3_2_売価.NnsExitCheck = True
        Me.txt税分類3_2_売価.NnsFormat = ""
        Me.txt税分類3_2_売価.NnsMaxByte = 14
        Me.txt税分類3_2_売価.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt税分類3_2_売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類3_2_売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税分類3_2_売価.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt税分類3_2_売価.NnsNextFocus = True
        Me.txt税分類3_2_売価.NnsOnlyChar = ""
        Me.txt税分類3_2_売価.NnsSelAll = True
        Me.txt税分類3_2_売価.Nnsﾏｲﾅｽ = False
        Me.txt税分類3_2_売価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類3_2_売価.TabIndex = 376
        Me.txt税分類3_2_売価.Tag = "0"
        Me.txt税分類3_2_売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜売価3_2
        '
        Me.txt税抜売価3_2.AcceptsReturn = True
        Me.txt税抜売価3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売価3_2.HideSelection = False
        Me.txt税抜売価3_2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売価3_2.Location = New System.Drawing.Point(455, 281)
        Me.txt税抜売価3_2.MaxLength = 16
        Me.txt税抜売価3_2.Name = "txt税抜売価3_2"
        Me.txt税抜売価3_2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税抜売価3_2.NnsDecimal = 0
        Me.txt税抜売価3_2.NnsDefault = "0"
        Me.txt税抜売価3_2.NnsErrValue = False
        Me.txt税抜売価3_2.NnsExitCheck = True
        Me.txt税抜売価3_2.NnsFormat = "#,##0"
        Me.txt税抜売価3_2.NnsMaxByte = 9
        Me.txt税抜売価3_2.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜売価3_2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜売価3_2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税抜売価3_2.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売価3_2.NnsNextFocus = True
        Me.txt税抜売価3_2.NnsOnlyChar = ""
        Me.txt税抜売価3_2.NnsSelAll = True
        Me.txt税抜売価3_2.Nnsﾏｲﾅｽ = False
        Me.txt税抜売価3_2.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜売価3_2.TabIndex = 377
        Me.txt税抜売価3_2.Tag = "1059"
        Me.txt税抜売価3_2.Text = "12,345,678"
        Me.txt税抜売価3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売価3_2
        '
        Me.txt税込売価3_2.AcceptsReturn = True
        Me.txt税込売価3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売価3_2.HideSelection = False
        Me.txt税込売価3_2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売価3_2.Location = New System.Drawing.Point(367, 281)
        Me.txt税込売価3_2.MaxLength = 11
        Me.txt税込売価3_2.Name = "txt税込売価3_2"
        Me.txt税込売価3_2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税込売価3_2.NnsDecimal = 0
        Me.txt税込売価3_2.NnsDefault = "0"
        Me.txt税込売価3_2.NnsErrValue = False
        Me.txt税込売価3_2.NnsExitCheck = True
        Me.txt税込売価3_2.NnsFormat = "#,##0"
        Me.txt税込売価3_2.NnsMaxByte = 8
        Me.txt税込売価3_2.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt税込売価3_2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込売価3_2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税込売価3_2.NnsMsg = "入力は 0-99999999 です。"
        Me.txt税込売価3_2.NnsNextFocus = True
        Me.txt税込売価3_2.NnsOnlyChar = ""
        Me.txt税込売価3_2.NnsSelAll = True
        Me.txt税込売価3_2.Nnsﾏｲﾅｽ = False
        Me.txt税込売価3_2.Size = New System.Drawing.Size(86, 22)
        Me.txt税込売価3_2.TabIndex = 378
        Me.txt税込売価3_2.Tag = ""
        Me.txt税込売価3_2.Text = "12,345,678"
        Me.txt税込売価3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税率2_1_原価
        '
        Me.lbl税率2_1_原価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率2_1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率2_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率2_1_原価.Location = New System.Drawing.Point(731, 120)
        Me.lbl税率2_1_原価.Name = "lbl税率2_1_原価"
        Me.lbl税率2_1_原価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率2_1_原価.TabIndex = 375
        Me.lbl税率2_1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称2_1_原価
        '
        Me.lbl税分類名称2_1_原価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称2_1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称2_1_原価.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl税分類名称2_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称2_1_原価.Location = New System.Drawing.Point(617, 120)
        Me.lbl税分類名称2_1_原価.Name = "lbl税分類名称2_1_原価"
        Me.lbl税分類名称2_1_原価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称2_1_原価.TabIndex = 374
        Me.lbl税分類名称2_1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税率2_原価
        '
        Me.lbl税率2_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税率2_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率2_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税率2_原価.Location = New System.Drawing.Point(731, 81)
        Me.lbl税率2_原価.Name = "lbl税率2_原価"
        Me.lbl税率2_原価.Size = New System.Drawing.Size(59, 39)
        Me.lbl税率2_原価.TabIndex = 373
        Me.lbl税率2_原価.Text = "税率"
        Me.lbl税率2_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類名称2_原価
        '
        Me.lbl税分類名称2_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類名称2_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称2_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類名称2_原価.Location = New System.Drawing.Point(617, 81)
        Me.lbl税分類名称2_原価.Name = "lbl税分類名称2_原価"
        Me.lbl税分類名称2_原価.Size = New System.Drawing.Size(112, 39)
        Me.lbl税分類名称2_原価.TabIndex = 372
        Me.lbl税分類名称2_原価.Text = "税分類名称"
        Me.lbl税分類名称2_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類2_原価
        '
        Me.lbl税分類2_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類2_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類2_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類2_原価.Location = New System.Drawing.Point(547, 81)
        Me.lbl税分類2_原価.Name = "lbl税分類2_原価"
        Me.lbl税分類2_原価.Size = New System.Drawing.Size(68, 39)
        Me.lbl税分類2_原価.TabIndex = 371
        Me.lbl税分類2_原価.Text = "税分類コード"
        Me.lbl税分類2_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税分類2_1_原価
        '
        Me.txt税分類2_1_原価.AcceptsReturn = True
        Me.txt税分類2_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類2_1_原価.HideSelection = False
        Me.txt税分類2_1_原価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類2_1_原価.Location = New System.Drawing.Point(547, 120)
        Me.txt税分類2_1_原価.MaxLength = 14
        Me.txt税分類2_1_原価.Name = "txt税分類2_1_原価"
        Me.txt税分類2_1_原価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税分類2_1_原価.NnsDecimal = 0
        Me.txt税分類2_1_原価.NnsDefault = "0"
        Me.txt税分類2_1_原価.NnsErrValue = False
        Me.txt税分類2_1_原価.NnsExitCheck = True
        Me.txt税分類2_1_原価.NnsFormat = ""
        Me.txt税分類2_1_原価.NnsMaxByte = 14
        Me.txt税分類2_1_原価.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt税分類2_1_原価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類2_1_原価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税分類2_1_原価.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt税分類2_1_原価.NnsNextFocus = True
        Me.txt税分類2_1_原価.NnsOnlyChar = ""
        Me.txt税分類2_1_原価.NnsSelAll = True
        Me.txt税分類2_1_原価.Nnsﾏｲﾅｽ = False
        Me.txt税分類2_1_原価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類2_1_原価.TabIndex = 370
        Me.txt税分類2_1_原価.Tag = "0"
        Me.txt税分類2_1_原価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税抜原価2
        '
        Me.lbl税抜原価2.BackColor = System.Drawing.Color.Transparent
        Me.lbl税抜原価2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜原価2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜原価2.Location = New System.Drawing.Point(880, 81)
        Me.lbl税抜原価2.Name = "lbl税抜原価2"
        Me.lbl税抜原価2.Size = New System.Drawing.Size(86, 39)
        Me.lbl税抜原価2.TabIndex = 369
        Me.lbl税抜原価2.Text = "原単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税抜）"
        Me.lbl税抜原価2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込原価2
        '
        Me.lbl税込原価2.BackColor = System.Drawing.Color.Transparent
        Me.lbl税込原価2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込原価2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込原価2.Location = New System.Drawing.Point(792, 81)
        Me.lbl税込原価2.Name = "lbl税込原価2"
        Me.lbl税込原価2.Size = New System.Drawing.Size(86, 39)
        Me.lbl税込原価2.TabIndex = 368
        Me.lbl税込原価2.Text = "原単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税込）"
        Me.lbl税込原価2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税抜原価2_1
        '
        Me.txt税抜原価2_1.AcceptsReturn = True
        Me.txt税抜原価2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜原価2_1.HideSelection = False
        Me.txt税抜原価2_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜原価2_1.Location = New System.Drawing.Point(880, 120)
        Me.txt税抜原価2_1.MaxLength = 16
        Me.txt税抜原価2_1.Name = "txt税抜原価2_1"
        Me.txt税抜原価2_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税抜原価2_1.NnsDecimal = 2
        Me.txt税抜原価2_1.NnsDefault = "0"
        Me.txt税抜原価2_1.NnsErrValue = False
        Me.txt税抜原価2_1.NnsExitCheck = True
        Me.txt税抜原価2_1.NnsFormat = "#,##0.00"
        Me.txt税抜原価2_1.NnsMaxByte = 11
        Me.txt税抜原価2_1.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税抜原価2_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜原価2_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税抜原価2_1.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税抜原価2_1.NnsNextFocus = True
        Me.txt税抜原価2_1.NnsOnlyChar = ""
        Me.txt税抜原価2_1.NnsSelAll = True
        Me.txt税抜原価2_1.Nnsﾏｲﾅｽ = False
        Me.txt税抜原価2_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜原価2_1.TabIndex = 366
        Me.txt税抜原価2_1.Tag = "37"
        Me.txt税抜原価2_1.Text = "12,345,678"
        Me.txt税抜原価2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込原価2_1
        '
        Me.txt税込原価2_1.AcceptsReturn = True
        Me.txt税込原価2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込原価2_1.HideSelection = False
        Me.txt税込原価2_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込原価2_1.Location = New System.Drawing.Point(792, 120)
        Me.txt税込原価2_1.MaxLength = 16
        Me.txt税込原価2_1.Name = "txt税込原価2_1"
        Me.txt税込原価2_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税込原価2_1.NnsDecimal = 2
        Me.txt税込原価2_1.NnsDefault = "0"
        Me.txt税込原価2_1.NnsErrValue = False
        Me.txt税込原価2_1.NnsExitCheck = True
        Me.txt税込原価2_1.NnsFormat = "#,##0.00"
        Me.txt税込原価2_1.NnsMaxByte = 11
        Me.txt税込原価2_1.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税込原価2_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込原価2_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税込原価2_1.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税込原価2_1.NnsNextFocus = True
        Me.txt税込原価2_1.NnsOnlyChar = ""
        Me.txt税込原価2_1.NnsSelAll = True
        Me.txt税込原価2_1.Nnsﾏｲﾅｽ = False
        Me.txt税込原価2_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税込原価2_1.TabIndex = 367
        Me.txt税込原価2_1.Tag = "36"
        Me.txt税込原価2_1.Text = "12,345,678"
        Me.txt税込原価2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税率2_1_売価
        '
        Me.lbl税率2_1_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率2_1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率2_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率2_1_売価.Location = New System.Drawing.Point(306, 120)
        Me.lbl税率2_1_売価.Name = "lbl税率2_1_売価"
        Me.lbl税率2_1_売価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率2_1_売価.TabIndex = 365
        Me.lbl税率2_1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称2_1_売価
        '
        Me.lbl税分類名称2_1_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称2_1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称2_1_売価.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl税分類名称2_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称2_1_売価.Location = New System.Drawing.Point(192, 120)
        Me.lbl税分類名称2_1_売価.Name = "lbl税分類名称2_1_売価"
        Me.lbl税分類名称2_1_売価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称2_1_売価.TabIndex = 364
        Me.lbl税分類名称2_1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税率2_売価
        '
        Me.lbl税率2_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税率2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税率2_売価.Location = New System.Drawing.Point(306, 81)
        Me.lbl税率2_売価.Name = "lbl税率2_売価"
        Me.lbl税率2_売価.Size = New System.Drawing.Size(59, 39)
        Me.lbl税率2_売価.TabIndex = 363
        Me.lbl税率2_売価.Text = "税率"
        Me.lbl税率2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税分類2_1_売価
        '
        Me.txt税分類2_1_売価.AcceptsReturn = True
        Me.txt税分類2_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類2_1_売価.HideSelection = False
        Me.txt税分類2_1_売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類2_1_売価.Location = New System.Drawing.Point(122, 120)
        Me.txt税分類2_1_売価.MaxLength = 14
        Me.txt税分類2_1_売価.Name = "txt税分類2_1_売価"
        Me.txt税分類2_1_売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税分類2_1_売価.NnsDecimal = 0
        Me.txt税分類2_1_売価.NnsDefault = "0"
        Me.txt税分類2_1_売価.NnsErrValue = False
        Me.txt税分類2_1_売価.NnsExitCheck = True
        Me.txt税分類2_1_売価.NnsFormat = ""
        Me.txt税分類2_1_売価.NnsMaxByte = 3
        Me.txt税分類2_1_売価.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt税分類2_1_売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類2_1_売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税分類2_1_売価.NnsMsg = "入力は 0-999 です。"
        Me.txt税分類2_1_売価.NnsNextFocus = True
        Me.txt税分類2_1_売価.NnsOnlyChar = ""
        Me.txt税分類2_1_売価.NnsSelAll = True
        Me.txt税分類2_1_売価.Nnsﾏｲﾅｽ = False
        Me.txt税分類2_1_売価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類2_1_売価.TabIndex = 356
        Me.txt税分類2_1_売価.Tag = "0"
        Me.txt税分類2_1_売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税分類名称2_売価
        '
        Me.lbl税分類名称2_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類名称2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類名称2_売価.Location = New System.Drawing.Point(192, 81)
        Me.lbl税分類名称2_売価.Name = "lbl税分類名称2_売価"
        Me.lbl税分類名称2_売価.Size = New System.Drawing.Size(112, 39)
        Me.lbl税分類名称2_売価.TabIndex = 362
        Me.lbl税分類名称2_売価.Text = "税分類名称"
        Me.lbl税分類名称2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類2_売価
        '
        Me.lbl税分類2_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類2_売価.Location = New System.Drawing.Point(122, 81)
        Me.lbl税分類2_売価.Name = "lbl税分類2_売価"
        Me.lbl税分類2_売価.Size = New System.Drawing.Size(68, 39)
        Me.lbl税分類2_売価.TabIndex = 361
        Me.lbl税分類2_売価.Text = "税分類コード"
        Me.lbl税分類2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税抜売単価2
        '
        Me.lbl税抜売単価2.BackColor = System.Drawing.Color.Transparent
        Me.lbl税抜売単価2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜売単価2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜売単価2.Location = New System.Drawing.Point(455, 81)
        Me.lbl税抜売単価2.Name = "lbl税抜売単価2"
        Me.lbl税抜売単価2.Size = New System.Drawing.Size(86, 39)
        Me.lbl税抜売単価2.TabIndex = 360
        Me.lbl税抜売単価2.Text = "売単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税抜）"
        Me.lbl税抜売単価2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込売単価2
        '
        Me.lbl税込売単価2.BackColor = System.Drawing.Color.Transparent
        Me.lbl税込売単価2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込売単価2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込売単価2.Location = New System.Drawing.Point(367, 81)
        Me.lbl税込売単価2.Name = "lbl税込売単価2"
        Me.lbl税込売単価2.Size = New System.Drawing.Size(86, 39)
        Me.lbl税込売単価2.TabIndex = 359
        Me.lbl税込売単価2.Text = "売単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税込）"
        Me.lbl税込売単価2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税抜売価2_1
        '
        Me.txt税抜売価2_1.AcceptsReturn = True
        Me.txt税抜売価2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売価2_1.HideSelection = False
        Me.txt税抜売価2_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売価2_1.Location = New System.Drawing.Point(455, 120)
        Me.txt税抜売価2_1.MaxLength = 16
        Me.txt税抜売価2_1.Name = "txt税抜売価2_1"
        Me.txt税抜売価2_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税抜売価2_1.NnsDecimal = 0
        Me.txt税抜売価2_1.NnsDefault = "0"
        Me.txt税抜売価2_1.NnsErrValue = False
        Me.txt税抜売価2_1.NnsExitCheck = True
        Me.txt税抜売価2_1.NnsFormat = "#,##0"
        Me.txt税抜売価2_1.NnsMaxByte = 9
        Me.txt税抜売価2_1.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜売価2_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜売価2_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税抜売価2_1.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売価2_1.NnsNextFocus = True
        Me.txt税抜売価2_1.NnsOnlyChar = ""
        Me.txt税抜売価2_1.NnsSelAll = True
        Me.txt税抜売価2_1.Nnsﾏｲﾅｽ = False
        Me.txt税抜売価2_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜売価2_1.TabIndex = 357
        Me.txt税抜売価2_1.Tag = ""
        Me.txt税抜売価2_1.Text = "12,345,678"
        Me.txt税抜売価2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売価2_1
        '
        Me.txt税込売価2_1.AcceptsReturn = True
        Me.txt税込売価2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売価2_1.HideSelection = False
        Me.txt税込売価2_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売価2_1.Location = New System.Drawing.Point(367, 120)
        Me.txt税込売価2_1.MaxLength = 11
        Me.txt税込売価2_1.Name = "txt税込売価2_1"
        Me.txt税込売価2_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税込売価2_1.NnsDecimal = 0
        Me.txt税込売価2_1.NnsDefault = "0"
        Me.txt税込売価2_1.NnsErrValue = False
        Me.txt税込売価2_1.NnsExitCheck = True
        Me.txt税込売価2_1.NnsFormat = "#,##0"
        Me.txt税込売価2_1.NnsMaxByte = 9
        Me.txt税込売価2_1.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税込売価2_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込売価2_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税込売価2_1.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税込売価2_1.NnsNextFocus = True
        Me.txt税込売価2_1.NnsOnlyChar = ""
        Me.txt税込売価2_1.NnsSelAll = True
        Me.txt税込売価2_1.Nnsﾏｲﾅｽ = False
        Me.txt税込売価2_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税込売価2_1.TabIndex = 358
        Me.txt税込売価2_1.Tag = ""
        Me.txt税込売価2_1.Text = "12,345,678"
        Me.txt税込売価2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税率2_2_売価
        '
        Me.lbl税率2_2_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率2_2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率2_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率2_2_売価.Location = New System.Drawing.Point(306, 142)
        Me.lbl税率2_2_売価.Name = "lbl税率2_2_売価"
        Me.lbl税率2_2_売価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率2_2_売価.TabIndex = 355
        Me.lbl税率2_2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称2_2_売価
        '
        Me.lbl税分類名称2_2_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称2_2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称2_2_売価.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lbl税分類名称2_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称2_2_売価.Location = New System.Drawing.Point(192, 142)
        Me.lbl税分類名称2_2_売価.Name = "lbl税分類名称2_2_売価"
        Me.lbl税分類名称2_2_売価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称2_2_売価.TabIndex = 354
        Me.lbl税分類名称2_2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt税分類2_2_売価
        '
        Me.txt税分類2_2_売価.AcceptsReturn = True
        Me.txt税分類2_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類2_2_売価.HideSelection = False
        Me.txt税分類2_2_売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類2_2_売価.Location = New System.Drawing.Point(122, 142)
        Me.txt税分類2_2_売価.MaxLength = 14
        Me.txt税分類2_2_売価.Name = "txt税分類2_2_売価"
        Me.txt税分類2_2_売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税分類2_2_売価.NnsDecimal = 0
        Me.txt税分類2_2_売価.NnsDefault = "0"
        Me.txt税分類2_2_売価.NnsErrValue = False
        Me.txt税分類2_2_売価.NnsExitCheck = True
        Me.txt税分類2_2_売価.NnsFormat = ""
        Me.txt税分類2_2_売価.NnsMaxByte = 14
        Me.txt税分類2_2_売価.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt税分類2_2_売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類2_2_売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税分類2_2_売価.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt税分類2_2_売価.NnsNextFocus = True
        Me.txt税分類2_2_売価.NnsOnlyChar = ""
        Me.txt税分類2_2_売価.NnsSelAll = True
        Me.txt税分類2_2_売価.Nnsﾏｲﾅｽ = False
        Me.txt税分類2_2_売価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類2_2_売価.TabIndex = 351
        Me.txt税分類2_2_売価.Tag = "0"
        Me.txt税分類2_2_売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜売価2_2
        '
        Me.txt税抜売価2_2.AcceptsReturn = True
        Me.txt税抜売価2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売価2_2.HideSelection = False
        Me.txt税抜売価2_2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売価2_2.Location = New System.Drawing.Point(455, 142)
        Me.txt税抜売価2_2.MaxLength = 16
        Me.txt税抜売価2_2.Name = "txt税抜売価2_2"
        Me.txt税抜売価2_2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税抜売価2_2.NnsDecimal = 0
        Me.txt税抜売価2_2.NnsDefault = "0"
        Me.txt税抜売価2_2.NnsErrValue = False
        Me.txt税抜売価2_2.NnsExitCheck = True
        Me.txt税抜売価2_2.NnsFormat = "#,##0"
        Me.txt税抜売価2_2.NnsMaxByte = 9
        Me.txt税抜売価2_2.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜売価2_2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜売価2_2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税抜売価2_2.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売価2_2.NnsNextFocus = True
        Me.txt税抜売価2_2.NnsOnlyChar = ""
        Me.txt税抜売価2_2.NnsSelAll = True
        Me.txt税抜売価2_2.Nnsﾏｲﾅｽ = False
        Me.txt税抜売価2_2.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜売価2_2.TabIndex = 352
        Me.txt税抜売価2_2.Tag = "1059"
        Me.txt税抜売価2_2.Text = "12,345,678"
        Me.txt税抜売価2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売価2_2
        '
        Me.txt税込売価2_2.AcceptsReturn = True
        Me.txt税込売価2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売価2_2.HideSelection = False
        Me.txt税込売価2_2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売価2_2.Location = New System.Drawing.Point(367, 142)
        Me.txt税込売価2_2.MaxLength = 11
        Me.txt税込売価2_2.Name = "txt税込売価2_2"
        Me.txt税込売価2_2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt税込売価2_2.NnsDecimal = 0
        Me.txt税込売価2_2.NnsDefault = "0"
        Me.txt税込売価2_2.NnsErrValue = False
        Me.txt税込売価2_2.NnsExitCheck = True
        Me.txt税込売価2_2.NnsFormat = "#,##0"
        Me.txt税込売価2_2.NnsMaxByte = 8
        Me.txt税込売価2_2.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt税込売価2_2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込売価2_2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt税込売価2_2.NnsMsg = "入力は 0-99999999 です。"
        Me.txt税込売価2_2.NnsNextFocus = True
        Me.txt税込売価2_2.NnsOnlyChar = ""
        Me.txt税込売価2_2.NnsSelAll = True
        Me.txt税込売価2_2.Nnsﾏｲﾅｽ = False
        Me.txt税込売価2_2.Size = New System.Drawing.Size(86, 22)
        Me.txt税込売価2_2.TabIndex = 353
        Me.txt税込売価2_2.Tag = ""
        Me.txt税込売価2_2.Text = "12,345,678"
        Me.txt税込売価2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入先名3
        '
        Me.txt仕入先名3.AcceptsReturn = True
        Me.txt仕入先名3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先名3.HideSelection = False
        Me.txt仕入先名3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt仕入先名3.Location = New System.Drawing.Point(122, 195)
        Me.txt仕入先名3.MaxLength = 40
        Me.txt仕入先名3.Name = "txt仕入先名3"
        Me.txt仕入先名3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt仕入先名3.NnsDecimal = 0
        Me.txt仕入先名3.NnsDefault = ""
        Me.txt仕入先名3.NnsErrValue = False
        Me.txt仕入先名3.NnsExitCheck = True
        Me.txt仕入先名3.NnsFormat = ""
        Me.txt仕入先名3.NnsMaxByte = 40
        Me.txt仕入先名3.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先名3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先名3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字列
        Me.txt仕入先名3.NnsMsg = "入力は全角20文字以内です。"
        Me.txt仕入先名3.NnsNextFocus = True
        Me.txt仕入先名3.NnsOnlyChar = ""
        Me.txt仕入先名3.NnsSelAll = True
        Me.txt仕入先名3.Nnsﾏｲﾅｽ = False
        Me.txt仕入先名3.Size = New System.Drawing.Size(221, 22)
        Me.txt仕入先名3.TabIndex = 347
        Me.txt仕入先名3.TabStop = False
        Me.txt仕入先名3.Tag = "28"
        '
        'txt仕入先3
        '
        Me.txt仕入先3.AcceptsReturn = True
        Me.txt仕入先3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先3.HideSelection = False
        Me.txt仕入先3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入先3.Location = New System.Drawing.Point(28, 195)
        Me.txt仕入先3.MaxLength = 6
        Me.txt仕入先3.Name = "txt仕入先3"
        Me.txt仕入先3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt仕入先3.NnsDecimal = 0
        Me.txt仕入先3.NnsDefault = "0"
        Me.txt仕入先3.NnsErrValue = False
        Me.txt仕入先3.NnsExitCheck = True
        Me.txt仕入先3.NnsFormat = ""
        Me.txt仕入先3.NnsMaxByte = 6
        Me.txt仕入先3.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt仕入先3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt仕入先3.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先3.NnsNextFocus = True
        Me.txt仕入先3.NnsOnlyChar = ""
        Me.txt仕入先3.NnsSelAll = True
        Me.txt仕入先3.Nnsﾏｲﾅｽ = False
        Me.txt仕入先3.Size = New System.Drawing.Size(88, 22)
        Me.txt仕入先3.TabIndex = 348
        Me.txt仕入先3.Tag = "27"
        Me.txt仕入先3.Text = "0"
        Me.txt仕入先3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl仕入先名3
        '
        Me.lbl仕入先名3.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先名3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先名3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先名3.Location = New System.Drawing.Point(122, 171)
        Me.lbl仕入先名3.Name = "lbl仕入先名3"
        Me.lbl仕入先名3.Size = New System.Drawing.Size(221, 22)
        Me.lbl仕入先名3.TabIndex = 350
        Me.lbl仕入先名3.Text = "仕入先名称"
        Me.lbl仕入先名3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl仕入先3
        '
        Me.lbl仕入先3.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先3.Location = New System.Drawing.Point(28, 171)
        Me.lbl仕入先3.Name = "lbl仕入先3"
        Me.lbl仕入先3.Size = New System.Drawing.Size(88, 22)
        Me.lbl仕入先3.TabIndex = 349
        Me.lbl仕入先3.Text = "仕入先3*"
        Me.lbl仕入先3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt仕入先名2
        '
        Me.txt仕入先名2.AcceptsReturn = True
        Me.txt仕入先名2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先名2.HideSelection = False
        Me.txt仕入先名2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt仕入先名2.Location = New System.Drawing.Point(122, 56)
        Me.txt仕入先名2.MaxLength = 40
        Me.txt仕入先名2.Name = "txt仕入先名2"
        Me.txt仕入先名2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt仕入先名2.NnsDecimal = 0
        Me.txt仕入先名2.NnsDefault = ""
        Me.txt仕入先名2.NnsErrValue = False
        Me.txt仕入先名2.NnsExitCheck = True
        Me.txt仕入先名2.NnsFormat = ""
        Me.txt仕入先名2.NnsMaxByte = 40
        Me.txt仕入先名2.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先名2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先名2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字列
        Me.txt仕入先名2.NnsMsg = "入力は全角20文字以内です。"
        Me.txt仕入先名2.NnsNextFocus = True
        Me.txt仕入先名2.NnsOnlyChar = ""
        Me.txt仕入先名2.NnsSelAll = True
        Me.txt仕入先名2.Nnsﾏｲﾅｽ = False
        Me.txt仕入先名2.Size = New System.Drawing.Size(221, 22)
        Me.txt仕入先名2.TabIndex = 343
        Me.txt仕入先名2.TabStop = False
        Me.txt仕入先名2.Tag = "28"
        '
        'txt仕入先2
        '
        Me.txt仕入先2.AcceptsReturn = True
        Me.txt仕入先2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先2.HideSelection = False
        Me.txt仕入先2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入先2.Location = New System.Drawing.Point(28, 56)
        Me.txt仕入先2.MaxLength = 6
        Me.txt仕入先2.Name = "txt仕入先2"
        Me.txt仕入先2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角ひらがな
        Me.txt仕入先2.NnsDecimal = 0
        Me.txt仕入先2.NnsDefault = "0"
        Me.txt仕入先2.NnsErrValue = False
        Me.txt仕入先2.NnsExitCheck = True
        Me.txt仕入先2.NnsFormat = ""
        Me.txt仕入先2.NnsMaxByte = 6
        Me.txt仕入先2.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt仕入先2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt仕入先2.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先2.NnsNextFocus = True
        Me.txt仕入先2.NnsOnlyChar = ""
        Me.txt仕入先2.NnsSelAll = True
        Me.txt仕入先2.Nnsﾏｲﾅｽ = False
        Me.txt仕入先2.Size = New System.Drawing.Size(88, 22)
        Me.txt仕入先2.TabIndex = 344
        Me.txt仕入先2.Tag = "27"
        Me.txt仕入先2.Text = "0"
        Me.txt仕入先2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl仕入先名2
        '
        Me.lbl仕入先名2.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先名2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先名2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl仕入先名2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先名2.Location = New System.Drawing.Point(122, 31)
        Me.lbl仕入先名2.Name = "lbl仕入先名2"
        Me.lbl仕入先名2.Size = New System.Drawing.Size(221, 22)
        Me.lbl仕入先名2.TabIndex = 346
        Me.lbl仕入先名2.Text = "仕入先名称"
        Me.lbl仕入先名2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl仕入先2
        '
        Me.lbl仕入先2.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl仕入先2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先2.Location = New System.Drawing.Point(28, 31)
        Me.lbl仕入先2.Name = "lbl仕入先2"
        Me.lbl仕入先2.Size = New System.Drawing.Size(88, 22)
        Me.lbl仕入先2.TabIndex = 345
        Me.lbl仕入先2.Text = "仕入先2*"
        Me.lbl仕入先2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tab発注
        '
        Me.tab発注.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tab発注.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tab発注.Controls.Add(Me.txt副仕入単価S)
        Me.tab発注.Controls.Add(Me.lbl副仕入単価S)
        Me.tab発注.Controls.Add(Me.txt副仕入単価)
        Me.tab発注.Controls.Add(Me.lbl副仕入単価)
        Me.tab発注.Controls.Add(Me.txt副単位)
        Me.tab発注.Controls.Add(Me.lbl副単位)
        Me.tab発注.Controls.Add(Me.txt副入数)
        Me.tab発注.Controls.Add(Me.lbl副入数)
        Me.tab発注.Controls.Add(Me.txt副発注)
        Me.tab発注.Controls.Add(Me.lbl副発注)
        Me.tab発注.Controls.Add(Me.txt主仕入単価S)
        Me.tab発注.Controls.Add(Me.lbl主仕入単価S)
    End Sub

End Class
