Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.tab発注.Controls.Add(Me.txt主仕入単価)
        Me.tab発注.Controls.Add(Me.lbl主仕入単価)
        Me.tab発注.Controls.Add(Me.txt主単位)
        Me.tab発注.Controls.Add(Me.lbl主単位)
        Me.tab発注.Controls.Add(Me.txt主入数)
        Me.tab発注.Controls.Add(Me.lbl主入数)
        Me.tab発注.Controls.Add(Me.txt主発注)
        Me.tab発注.Controls.Add(Me.lbl主発注)
        Me.tab発注.Controls.Add(Me.txt発注業者区分)
        Me.tab発注.Controls.Add(Me.lbl発注業者区分)
        Me.tab発注.Controls.Add(Me.txt最大発注)
        Me.tab発注.Controls.Add(Me.lbl最大発注)
        Me.tab発注.Controls.Add(Me.txt最小発注)
        Me.tab発注.Controls.Add(Me.lbl最小発注)
        Me.tab発注.Controls.Add(Me.txt部門名発注)
        Me.tab発注.Controls.Add(Me.txt商品名発注)
        Me.tab発注.Controls.Add(Me.txt前回発注日)
        Me.tab発注.Controls.Add(Me.lbl発注区分コメント)
        Me.tab発注.Controls.Add(Me.txt発注停止日)
        Me.tab発注.Controls.Add(Me.txt適正在庫)
        Me.tab発注.Controls.Add(Me.txt発注単位数)
        Me.tab発注.Controls.Add(Me.txt発注点)
        Me.tab発注.Controls.Add(Me.txt発注区分)
        Me.tab発注.Controls.Add(Me.lbl前回発注日)
        Me.tab発注.Controls.Add(Me.lbl発注停止日)
        Me.tab発注.Controls.Add(Me.lbl適正在庫)
        Me.tab発注.Controls.Add(Me.lbl発注単位数)
        Me.tab発注.Controls.Add(Me.lbl発注点)
        Me.tab発注.Controls.Add(Me.lbl発注区分)
        Me.tab発注.Controls.Add(Me.lbl部門名発注)
        Me.tab発注.Controls.Add(Me.lbl商品名発注)
        Me.tab発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tab発注.Location = New System.Drawing.Point(4, 26)
        Me.tab発注.Name = "tab発注"
        Me.tab発注.Padding = New System.Windows.Forms.Padding(3)
        Me.tab発注.Size = New System.Drawing.Size(1007, 412)
        Me.tab発注.TabIndex = 1
        Me.tab発注.Text = "発注"
        Me.tab発注.UseVisualStyleBackColor = True
        '
        'txt副仕入単価S
        '
        Me.txt副仕入単価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt副仕入単価S.HideSelection = False
        Me.txt副仕入単価S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt副仕入単価S.Location = New System.Drawing.Point(631, 320)
        Me.txt副仕入単価S.Name = "txt副仕入単価S"
        Me.txt副仕入単価S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt副仕入単価S.NnsDecimal = 2
        Me.txt副仕入単価S.NnsDefault = ""
        Me.txt副仕入単価S.NnsErrValue = False
        Me.txt副仕入単価S.NnsExitCheck = True
        Me.txt副仕入単価S.NnsFormat = "#,##0.00"
        Me.txt副仕入単価S.NnsMaxByte = 11
        Me.txt副仕入単価S.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt副仕入単価S.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt副仕入単価S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt副仕入単価S.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt副仕入単価S.NnsNextFocus = True
        Me.txt副仕入単価S.NnsOnlyChar = ""
        Me.txt副仕入単価S.NnsSelAll = True
        Me.txt副仕入単価S.Nnsﾏｲﾅｽ = False
        Me.txt副仕入単価S.Size = New System.Drawing.Size(121, 22)
        Me.txt副仕入単価S.TabIndex = 140
        Me.txt副仕入単価S.TabStop = False
        Me.txt副仕入単価S.Tag = "14"
        Me.txt副仕入単価S.Text = " "
        Me.txt副仕入単価S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl副仕入単価S
        '
        Me.lbl副仕入単価S.BackColor = System.Drawing.Color.Transparent
        Me.lbl副仕入単価S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl副仕入単価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl副仕入単価S.Location = New System.Drawing.Point(478, 320)
        Me.lbl副仕入単価S.Name = "lbl副仕入単価S"
        Me.lbl副仕入単価S.Size = New System.Drawing.Size(152, 22)
        Me.lbl副仕入単価S.TabIndex = 141
        Me.lbl副仕入単価S.Text = " 主仕入単価(込) :"
        Me.lbl副仕入単価S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt副仕入単価
        '
        Me.txt副仕入単価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt副仕入単価.HideSelection = False
        Me.txt副仕入単価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt副仕入単価.Location = New System.Drawing.Point(631, 295)
        Me.txt副仕入単価.Name = "txt副仕入単価"
        Me.txt副仕入単価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt副仕入単価.NnsDecimal = 2
        Me.txt副仕入単価.NnsDefault = ""
        Me.txt副仕入単価.NnsErrValue = False
        Me.txt副仕入単価.NnsExitCheck = True
        Me.txt副仕入単価.NnsFormat = "#,##0.00"
        Me.txt副仕入単価.NnsMaxByte = 11
        Me.txt副仕入単価.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt副仕入単価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt副仕入単価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt副仕入単価.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt副仕入単価.NnsNextFocus = True
        Me.txt副仕入単価.NnsOnlyChar = ""
        Me.txt副仕入単価.NnsSelAll = True
        Me.txt副仕入単価.Nnsﾏｲﾅｽ = False
        Me.txt副仕入単価.Size = New System.Drawing.Size(121, 22)
        Me.txt副仕入単価.TabIndex = 138
        Me.txt副仕入単価.TabStop = False
        Me.txt副仕入単価.Tag = "14"
        Me.txt副仕入単価.Text = " "
        Me.txt副仕入単価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl副仕入単価
        '
        Me.lbl副仕入単価.BackColor = System.Drawing.Color.Transparent
        Me.lbl副仕入単価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl副仕入単価.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl副仕入単価.Location = New System.Drawing.Point(478, 295)
        Me.lbl副仕入単価.Name = "lbl副仕入単価"
        Me.lbl副仕入単価.Size = New System.Drawing.Size(152, 22)
        Me.lbl副仕入単価.TabIndex = 139
        Me.lbl副仕入単価.Text = " 主仕入単価(抜) :"
        Me.lbl副仕入単価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt副単位
        '
        Me.txt副単位.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt副単位.HideSelection = False
        Me.txt副単位.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt副単位.Location = New System.Drawing.Point(631, 270)
        Me.txt副単位.MaxLength = 2
        Me.txt副単位.Name = "txt副単位"
        Me.txt副単位.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt副単位.NnsDecimal = 0
        Me.txt副単位.NnsDefault = ""
        Me.txt副単位.NnsErrValue = False
        Me.txt副単位.NnsExitCheck = True
        Me.txt副単位.NnsFormat = "0"
        Me.txt副単位.NnsMaxByte = CType(2, Short)
        Me.txt副単位.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt副単位.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt副単位.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt副単位.NnsMsg = "入力は 0-99 です。"
        Me.txt副単位.NnsNextFocus = True
        Me.txt副単位.NnsOnlyChar = ""
        Me.txt副単位.NnsSelAll = True
        Me.txt副単位.Nnsﾏｲﾅｽ = False
        Me.txt副単位.Size = New System.Drawing.Size(38, 22)
        Me.txt副単位.TabIndex = 136
        Me.txt副単位.TabStop = False
        Me.txt副単位.Tag = "14"
        Me.txt副単位.Text = " "
        Me.txt副単位.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl副単位
        '
        Me.lbl副単位.BackColor = System.Drawing.Color.Transparent
        Me.lbl副単位.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl副単位.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl副単位.Location = New System.Drawing.Point(478, 270)
        Me.lbl副単位.Name = "lbl副単位"
        Me.lbl副単位.Size = New System.Drawing.Size(152, 22)
        Me.lbl副単位.TabIndex = 137
        Me.lbl副単位.Text = " 主単位 :"
        Me.lbl副単位.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt副入数
        '
        Me.txt副入数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt副入数.HideSelection = False
        Me.txt副入数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt副入数.Location = New System.Drawing.Point(631, 245)
        Me.txt副入数.Name = "txt副入数"
        Me.txt副入数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt副入数.NnsDecimal = 2
        Me.txt副入数.NnsDefault = ""
        Me.txt副入数.NnsErrValue = False
        Me.txt副入数.NnsExitCheck = True
        Me.txt副入数.NnsFormat = "#,##0.00"
        Me.txt副入数.NnsMaxByte = 11
        Me.txt副入数.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt副入数.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt副入数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt副入数.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt副入数.NnsNextFocus = True
        Me.txt副入数.NnsOnlyChar = ""
        Me.txt副入数.NnsSelAll = True
        Me.txt副入数.Nnsﾏｲﾅｽ = False
        Me.txt副入数.Size = New System.Drawing.Size(121, 22)
        Me.txt副入数.TabIndex = 134
        Me.txt副入数.TabStop = False
        Me.txt副入数.Tag = "14"
        Me.txt副入数.Text = " "
        Me.txt副入数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl副入数
        '
        Me.lbl副入数.BackColor = System.Drawing.Color.Transparent
        Me.lbl副入数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl副入数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl副入数.Location = New System.Drawing.Point(478, 245)
        Me.lbl副入数.Name = "lbl副入数"
        Me.lbl副入数.Size = New System.Drawing.Size(152, 22)
        Me.lbl副入数.TabIndex = 135
        Me.lbl副入数.Text = " 主入数 :"
        Me.lbl副入数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt副発注
        '
        Me.txt副発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt副発注.HideSelection = False
        Me.txt副発注.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt副発注.Location = New System.Drawing.Point(631, 220)
        Me.txt副発注.MaxLength = 6
        Me.txt副発注.Name = "txt副発注"
        Me.txt副発注.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt副発注.NnsDecimal = 0
        Me.txt副発注.NnsDefault = ""
        Me.txt副発注.NnsErrValue = False
        Me.txt副発注.NnsExitCheck = True
        Me.txt副発注.NnsFormat = "0"
        Me.txt副発注.NnsMaxByte = CType(6, Short)
        Me.txt副発注.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt副発注.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt副発注.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt副発注.NnsMsg = "入力は 0-999999 です。"
        Me.txt副発注.NnsNextFocus = True
        Me.txt副発注.NnsOnlyChar = ""
        Me.txt副発注.NnsSelAll = True
        Me.txt副発注.Nnsﾏｲﾅｽ = False
        Me.txt副発注.Size = New System.Drawing.Size(68, 22)
        Me.txt副発注.TabIndex = 132
        Me.txt副発注.TabStop = False
        Me.txt副発注.Tag = "14"
        Me.txt副発注.Text = " "
        Me.txt副発注.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl副発注
        '
        Me.lbl副発注.BackColor = System.Drawing.Color.Transparent
        Me.lbl副発注.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl副発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl副発注.Location = New System.Drawing.Point(478, 220)
        Me.lbl副発注.Name = "lbl副発注"
        Me.lbl副発注.Size = New System.Drawing.Size(152, 22)
        Me.lbl副発注.TabIndex = 133
        Me.lbl副発注.Text = " 主発注コード :"
        Me.lbl副発注.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt主仕入単価S
        '
        Me.txt主仕入単価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt主仕入単価S.HideSelection = False
        Me.txt主仕入単価S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt主仕入単価S.Location = New System.Drawing.Point(631, 195)
        Me.txt主仕入単価S.Name = "txt主仕入単価S"
        Me.txt主仕入単価S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt主仕入単価S.NnsDecimal = 2
        Me.txt主仕入単価S.NnsDefault = ""
        Me.txt主仕入単価S.NnsErrValue = False
        Me.txt主仕入単価S.NnsExitCheck = True
        Me.txt主仕入単価S.NnsFormat = "#,##0.00"
        Me.txt主仕入単価S.NnsMaxByte = 11
        Me.txt主仕入単価S.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt主仕入単価S.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt主仕入単価S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt主仕入単価S.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt主仕入単価S.NnsNextFocus = True
        Me.txt主仕入単価S.NnsOnlyChar = ""
        Me.txt主仕入単価S.NnsSelAll = True
        Me.txt主仕入単価S.Nnsﾏｲﾅｽ = False
        Me.txt主仕入単価S.Size = New System.Drawing.Size(121, 22)
        Me.txt主仕入単価S.TabIndex = 130
        Me.txt主仕入単価S.TabStop = False
        Me.txt主仕入単価S.Tag = "14"
        Me.txt主仕入単価S.Text = " "
        Me.txt主仕入単価S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl主仕入単価S
        '
        Me.lbl主仕入単価S.BackColor = System.Drawing.Color.Transparent
        Me.lbl主仕入単価S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl主仕入単価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl主仕入単価S.Location = New System.Drawing.Point(478, 195)
        Me.lbl主仕入単価S.Name = "lbl主仕入単価S"
        Me.lbl主仕入単価S.Size = New System.Drawing.Size(152, 22)
        Me.lbl主仕入単価S.TabIndex = 131
        Me.lbl主仕入単価S.Text = " 主仕入単価(込) :"
        Me.lbl主仕入単価S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt主仕入単価
        '
        Me.txt主仕入単価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt主仕入単価.HideSelection = False
        Me.txt主仕入単価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt主仕入単価.Location = New System.Drawing.Point(631, 170)
        Me.txt主仕入単価.Name = "txt主仕入単価"
        Me.txt主仕入単価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt主仕入単価.NnsDecimal = 2
        Me.txt主仕入単価.NnsDefault = ""
        Me.txt主仕入単価.NnsErrValue = False
        Me.txt主仕入単価.NnsExitCheck = True
        Me.txt主仕入単価.NnsFormat = "#,##0.00"
        Me.txt主仕入単価.NnsMaxByte = 11
        Me.txt主仕入単価.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt主仕入単価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt主仕入単価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt主仕入単価.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt主仕入単価.NnsNextFocus = True
        Me.txt主仕入単価.NnsOnlyChar = ""
        Me.txt主仕入単価.NnsSelAll = True
        Me.txt主仕入単価.Nnsﾏｲﾅｽ = False
        Me.txt主仕入単価.Size = New System.Drawing.Size(121, 22)
        Me.txt主仕入単価.TabIndex = 128
        Me.txt主仕入単価.TabStop = False
        Me.txt主仕入単価.Tag = "14"
        Me.txt主仕入単価.Text = " "
        Me.txt主仕入単価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl主仕入単価
        '
        Me.lbl主仕入単価.BackColor = System.Drawing.Color.Transparent
        Me.lbl主仕入単価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl主仕入単価.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl主仕入単価.Location = New System.Drawing.Point(478, 170)
        Me.lbl主仕入単価.Name = "lbl主仕入単価"
        Me.lbl主仕入単価.Size = New System.Drawing.Size(152, 22)
        Me.lbl主仕入単価.TabIndex = 129
        Me.lbl主仕入単価.Text = " 主仕入単価(抜) :"
        Me.lbl主仕入単価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt主単位
        '
        Me.txt主単位.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt主単位.HideSelection = False
        Me.txt主単位.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt主単位.Location = New System.Drawing.Point(631, 145)
        Me.txt主単位.MaxLength = 2
        Me.txt主単位.Name = "txt主単位"
        Me.txt主単位.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt主単位.NnsDecimal = 0
        Me.txt主単位.NnsDefault = ""
        Me.txt主単位.NnsErrValue = False
        Me.txt主単位.NnsExitCheck = True
        Me.txt主単位.NnsFormat = "0"
        Me.txt主単位.NnsMaxByte = CType(2, Short)
        Me.txt主単位.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt主単位.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt主単位.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt主単位.NnsMsg = "入力は 0-99 です。"
        Me.txt主単位.NnsNextFocus = True
        Me.txt主単位.NnsOnlyChar = ""
        Me.txt主単位.NnsSelAll = True
        Me.txt主単位.Nnsﾏｲﾅｽ = False
        Me.txt主単位.Size = New System.Drawing.Size(38, 22)
        Me.txt主単位.TabIndex = 126
        Me.txt主単位.TabStop = False
        Me.txt主単位.Tag = "14"
        Me.txt主単位.Text = " "
        Me.txt主単位.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl主単位
        '
        Me.lbl主単位.BackColor = System.Drawing.Color.Transparent
        Me.lbl主単位.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl主単位.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl主単位.Location = New System.Drawing.Point(478, 145)
        Me.lbl主単位.Name = "lbl主単位"
        Me.lbl主単位.Size = New System.Drawing.Size(152, 22)
        Me.lbl主単位.TabIndex = 127
        Me.lbl主単位.Text = " 主単位 :"
        Me.lbl主単位.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt主入数
        '
        Me.txt主入数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt主入数.HideSelection = False
        Me.txt主入数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt主入数.Location = New System.Drawing.Point(631, 120)
        Me.txt主入数.Name = "txt主入数"
        Me.txt主入数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt主入数.NnsDecimal = 2
        Me.txt主入数.NnsDefault = ""
        Me.txt主入数.NnsErrValue = False
        Me.txt主入数.NnsExitCheck = True
        Me.txt主入数.NnsFormat = "#,##0.00"
        Me.txt主入数.NnsMaxByte = 11
        Me.txt主入数.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt主入数.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt主入数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt主入数.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt主入数.NnsNextFocus = True
        Me.txt主入数.NnsOnlyChar = ""
        Me.txt主入数.NnsSelAll = True
        Me.txt主入数.Nnsﾏｲﾅｽ = False
        Me.txt主入数.Size = New System.Drawing.Size(121, 22)
        Me.txt主入数.TabIndex = 124
        Me.txt主入数.TabStop = False
        Me.txt主入数.Tag = "14"
        Me.txt主入数.Text = " "
        Me.txt主入数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl主入数
        '
        Me.lbl主入数.BackColor = System.Drawing.Color.Transparent
        Me.lbl主入数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl主入数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl主入数.Location = New System.Drawing.Point(478, 120)
        Me.lbl主入数.Name = "lbl主入数"
        Me.lbl主入数.Size = New System.Drawing.Size(152, 22)
        Me.lbl主入数.TabIndex = 125
        Me.lbl主入数.Text = " 主入数 :"
        Me.lbl主入数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt主発注
        '
        Me.txt主発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt主発注.HideSelection = False
        Me.txt主発注.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt主発注.Location = New System.Drawing.Point(631, 95)
        Me.txt主発注.MaxLength = 6
        Me.txt主発注.Name = "txt主発注"
        Me.txt主発注.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt主発注.NnsDecimal = 0
        Me.txt主発注.NnsDefault = ""
        Me.txt主発注.NnsErrValue = False
        Me.txt主発注.NnsExitCheck = True
        Me.txt主発注.NnsFormat = "0"
        Me.txt主発注.NnsMaxByte = CType(6, Short)
        Me.txt主発注.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt主発注.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt主発注.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt主発注.NnsMsg = "入力は 0-999999 です。"
        Me.txt主発注.NnsNextFocus = True
        Me.txt主発注.NnsOnlyChar = ""
        Me.txt主発注.NnsSelAll = True
        Me.txt主発注.Nnsﾏｲﾅｽ = False
        Me.txt主発注.Size = New System.Drawing.Size(68, 22)
        Me.txt主発注.TabIndex = 122
        Me.txt主発注.TabStop = False
        Me.txt主発注.Tag = "14"
        Me.txt主発注.Text = " "
        Me.txt主発注.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl主発注
        '
        Me.lbl主発注.BackColor = System.Drawing.Color.Transparent
        Me.lbl主発注.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl主発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl主発注.Location = New System.Drawing.Point(478, 95)
        Me.lbl主発注.Name = "lbl主発注"
        Me.lbl主発注.Size = New System.Drawing.Size(152, 22)
        Me.lbl主発注.TabIndex = 123
        Me.lbl主発注.Text = " 主発注コード :"
        Me.lbl主発注.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt発注業者区分
        '
        Me.txt発注業者区分.AcceptsReturn = True
        Me.txt発注業者区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発注業者区分.HideSelection = False
        Me.txt発注業者区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発注業者区分.Location = New System.Drawing.Point(631, 70)
        Me.txt発注業者区分.MaxLength = 1
        Me.txt発注業者区分.Name = "txt発注業者区分"
        Me.txt発注業者区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt発注業者区分.NnsDecimal = 0
        Me.txt発注業者区分.NnsDefault = ""
        Me.txt発注業者区分.NnsErrValue = False
        Me.txt発注業者区分.NnsExitCheck = True
        Me.txt発注業者区分.NnsFormat = "0"
        Me.txt発注業者区分.NnsMaxByte = CType(1, Short)
        Me.txt発注業者区分.NnsMaxValue = CType(9, Long)
        Me.txt発注業者区分.NnsMinValue = CType(0, Long)
        Me.txt発注業者区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt発注業者区分.NnsMsg = "入力は 0-9 です。"
        Me.txt発注業者区分.NnsNextFocus = True
        Me.txt発注業者区分.NnsOnlyChar = ""
        Me.txt発注業者区分.NnsSelAll = True
        Me.txt発注業者区分.Nnsﾏｲﾅｽ = False
        Me.txt発注業者区分.Size = New System.Drawing.Size(28, 22)
        Me.txt発注業者区分.TabIndex = 118
        Me.txt発注業者区分.TabStop = False
        Me.txt発注業者区分.Tag = "14"
        Me.txt発注業者区分.Text = " "
        Me.txt発注業者区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl発注業者区分
        '
        Me.lbl発注業者区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注業者区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発注業者区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注業者区分.Location = New System.Drawing.Point(478, 70)
        Me.lbl発注業者区分.Name = "lbl発注業者区分"
        Me.lbl発注業者区分.Size = New System.Drawing.Size(152, 22)
        Me.lbl発注業者区分.TabIndex = 119
        Me.lbl発注業者区分.Text = "発注業者区分 :"
        Me.lbl発注業者区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt最大発注
        '
        Me.txt最大発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最大発注.HideSelection = False
        Me.txt最大発注.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最大発注.Location = New System.Drawing.Point(229, 195)
        Me.txt最大発注.MaxLength = 7
        Me.txt最大発注.Name = "txt最大発注"
        Me.txt最大発注.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt最大発注.NnsDecimal = 0
        Me.txt最大発注.NnsDefault = "0"
        Me.txt最大発注.NnsErrValue = False
        Me.txt最大発注.NnsExitCheck = True
        Me.txt最大発注.NnsFormat = "#,##0"
        Me.txt最大発注.NnsMaxByte = CType(6, Short)
        Me.txt最大発注.NnsMaxValue = CType(999999, Long)
        Me.txt最大発注.NnsMinValue = CType(0, Long)
        Me.txt最大発注.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt最大発注.NnsMsg = "入力は 0-999999 です。"
        Me.txt最大発注.NnsNextFocus = True
        Me.txt最大発注.NnsOnlyChar = ""
        Me.txt最大発注.NnsSelAll = True
        Me.txt最大発注.Nnsﾏｲﾅｽ = False
        Me.txt最大発注.Size = New System.Drawing.Size(67, 22)
        Me.txt最大発注.TabIndex = 84
        Me.txt最大発注.Tag = "59"
        Me.txt最大発注.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl最大発注
        '
        Me.lbl最大発注.BackColor = System.Drawing.Color.Transparent
        Me.lbl最大発注.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最大発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最大発注.Location = New System.Drawing.Point(76, 195)
        Me.lbl最大発注.Name = "lbl最大発注"
        Me.lbl最大発注.Size = New System.Drawing.Size(152, 22)
        Me.lbl最大発注.TabIndex = 85
        Me.lbl最大発注.Text = "最大発注数:"
        Me.lbl最大発注.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt最小発注
        '
        Me.txt最小発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最小発注.HideSelection = False
        Me.txt最小発注.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最小発注.Location = New System.Drawing.Point(229, 170)
        Me.txt最小発注.MaxLength = 7
        Me.txt最小発注.Name = "txt最小発注"
        Me.txt最小発注.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt最小発注.NnsDecimal = 0
        Me.txt最小発注.NnsDefault = "0"
        Me.txt最小発注.NnsErrValue = False
        Me.txt最小発注.NnsExitCheck = True
        Me.txt最小発注.NnsFormat = "#,##0"
        Me.txt最小発注.NnsMaxByte = CType(6, Short)
        Me.txt最小発注.NnsMaxValue = CType(999999, Long)
        Me.txt最小発注.NnsMinValue = CType(0, Long)
        Me.txt最小発注.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt最小発注.NnsMsg = "入力は 0-999999 です。"
        Me.txt最小発注.NnsNextFocus = True
        Me.txt最小発注.NnsOnlyChar = ""
        Me.txt最小発注.NnsSelAll = True
        Me.txt最小発注.Nnsﾏｲﾅｽ = False
        Me.txt最小発注.Size = New System.Drawing.Size(67, 22)
        Me.txt最小発注.TabIndex = 82
        Me.txt最小発注.Tag = "59"
        Me.txt最小発注.Text = "123,456"
        Me.txt最小発注.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl最小発注
        '
        Me.lbl最小発注.BackColor = System.Drawing.Color.Transparent
        Me.lbl最小発注.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最小発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最小発注.Location = New System.Drawing.Point(76, 170)
        Me.lbl最小発注.Name = "lbl最小発注"
        Me.lbl最小発注.Size = New System.Drawing.Size(152, 22)
        Me.lbl最小発注.TabIndex = 83
        Me.lbl最小発注.Text = "最小発注数:"
        Me.lbl最小発注.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt部門名発注
        '
        Me.txt部門名発注.AcceptsReturn = True
        Me.txt部門名発注.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt部門名発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門名発注.HideSelection = False
        Me.txt部門名発注.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt部門名発注.Location = New System.Drawing.Point(635, 16)
        Me.txt部門名発注.MaxLength = 40
        Me.txt部門名発注.Name = "txt部門名発注"
        Me.txt部門名発注.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt部門名発注.NnsDecimal = 0
        Me.txt部門名発注.NnsDefault = ""
        Me.txt部門名発注.NnsErrValue = False
        Me.txt部門名発注.NnsExitCheck = True
        Me.txt部門名発注.NnsFormat = ""
        Me.txt部門名発注.NnsMaxByte = CType(40, Short)
        Me.txt部門名発注.NnsMaxValue = CType(0, Long)
        Me.txt部門名発注.NnsMinValue = CType(0, Long)
        Me.txt部門名発注.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsZenkaku
        Me.txt部門名発注.NnsMsg = "入力は全角20文字以内です。"
        Me.txt部門名発注.NnsNextFocus = True
        Me.txt部門名発注.NnsOnlyChar = ""
        Me.txt部門名発注.NnsSelAll = True
        Me.txt部門名発注.Nnsﾏｲﾅｽ = False
        Me.txt部門名発注.Size = New System.Drawing.Size(216, 22)
        Me.txt部門名発注.TabIndex = 0
        Me.txt部門名発注.TabStop = False
        Me.txt部門名発注.Tag = "53"
        '
        'txt商品名発注
        '
        Me.txt商品名発注.AcceptsReturn = True
        Me.txt商品名発注.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt商品名発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品名発注.HideSelection = False
        Me.txt商品名発注.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt商品名発注.Location = New System.Drawing.Point(199, 16)
        Me.txt商品名発注.MaxLength = 40
        Me.txt商品名発注.Name = "txt商品名発注"
        Me.txt商品名発注.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt商品名発注.NnsDecimal = 0
        Me.txt商品名発注.NnsDefault = ""
        Me.txt商品名発注.NnsErrValue = False
        Me.txt商品名発注.NnsExitCheck = True
        Me.txt商品名発注.NnsFormat = ""
        Me.txt商品名発注.NnsMaxByte = CType(40, Short)
        Me.txt商品名発注.NnsMaxValue = CType(0, Long)
        Me.txt商品名発注.NnsMinValue = CType(0, Long)
        Me.txt商品名発注.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsZenkaku
        Me.txt商品名発注.NnsMsg = "入力は全角20文字以内です。"
        Me.txt商品名発注.NnsNextFocus = True
        Me.txt商品名発注.NnsOnlyChar = ""
        Me.txt商品名発注.NnsSelAll = True
        Me.txt商品名発注.Nnsﾏｲﾅｽ = False
        Me.txt商品名発注.Size = New System.Drawing.Size(260, 22)
        Me.txt商品名発注.TabIndex = 0
        Me.txt商品名発注.TabStop = False
        Me.txt商品名発注.Tag = "52"
        '
        'txt前回発注日
        '
        Me.txt前回発注日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt前回発注日.HideSelection = False
        Me.txt前回発注日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt前回発注日.Location = New System.Drawing.Point(229, 245)
        Me.txt前回発注日.MaxLength = 10
        Me.txt前回発注日.Name = "txt前回発注日"
        Me.txt前回発注日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt前回発注日.NnsDecimal = 0
        Me.txt前回発注日.NnsDefault = "0"
        Me.txt前回発注日.NnsErrValue = False
        Me.txt前回発注日.NnsExitCheck = True
        Me.txt前回発注日.NnsFormat = "0000/00/00"
        Me.txt前回発注日.NnsMaxByte = CType(8, Short)
        Me.txt前回発注日.NnsMaxValue = CType(99999999, Long)
        Me.txt前回発注日.NnsMinValue = CType(0, Long)
        Me.txt前回発注日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsDate
        Me.txt前回発注日.NnsMsg = "入力は　日付 です。"
        Me.txt前回発注日.NnsNextFocus = True
        Me.txt前回発注日.NnsOnlyChar = ""
        Me.txt前回発注日.NnsSelAll = True
        Me.txt前回発注日.Nnsﾏｲﾅｽ = False
        Me.txt前回発注日.Size = New System.Drawing.Size(90, 22)
        Me.txt前回発注日.TabIndex = 52
        Me.txt前回発注日.Tag = "59"
        Me.txt前回発注日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl発注区分コメント
        '
        Me.lbl発注区分コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注区分コメント.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注区分コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl発注区分コメント.Location = New System.Drawing.Point(254, 71)
        Me.lbl発注区分コメント.Name = "lbl発注区分コメント"
        Me.lbl発注区分コメント.Size = New System.Drawing.Size(159, 22)
        Me.lbl発注区分コメント.TabIndex = 81
        Me.lbl発注区分コメント.Text = "0-自動発注する　1-しない"
        Me.lbl発注区分コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt発注停止日
        '
        Me.txt発注停止日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発注停止日.HideSelection = False
        Me.txt発注停止日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発注停止日.Location = New System.Drawing.Point(229, 220)
        Me.txt発注停止日.MaxLength = 10
        Me.txt発注停止日.Name = "txt発注停止日"
        Me.txt発注停止日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt発注停止日.NnsDecimal = 0
        Me.txt発注停止日.NnsDefault = "0"
        Me.txt発注停止日.NnsErrValue = False
        Me.txt発注停止日.NnsExitCheck = True
        Me.txt発注停止日.NnsFormat = "0000/00/00"
        Me.txt発注停止日.NnsMaxByte = CType(8, Short)
        Me.txt発注停止日.NnsMaxValue = CType(99999999, Long)
        Me.txt発注停止日.NnsMinValue = CType(0, Long)
        Me.txt発注停止日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsDate
        Me.txt発注停止日.NnsMsg = "入力は　日付 です。"
        Me.txt発注停止日.NnsNextFocus = True
        Me.txt発注停止日.NnsOnlyChar = ""
        Me.txt発注停止日.NnsSelAll = True
        Me.txt発注停止日.Nnsﾏｲﾅｽ = False
        Me.txt発注停止日.Size = New System.Drawing.Size(90, 22)
        Me.txt発注停止日.TabIndex = 51
        Me.txt発注停止日.Tag = "58"
        Me.txt発注停止日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt適正在庫
        '
        Me.txt適正在庫.AcceptsReturn = True
        Me.txt適正在庫.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt適正在庫.HideSelection = False
        Me.txt適正在庫.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt適正在庫.Location = New System.Drawing.Point(229, 145)
        Me.txt適正在庫.MaxLength = 10
        Me.txt適正在庫.Name = "txt適正在庫"
        Me.txt適正在庫.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt適正在庫.NnsDecimal = 2
        Me.txt適正在庫.NnsDefault = "0"
        Me.txt適正在庫.NnsErrValue = False
        Me.txt適正在庫.NnsExitCheck = True
        Me.txt適正在庫.NnsFormat = "###,##0.00"
        Me.txt適正在庫.NnsMaxByte = CType(8, Short)
        Me.txt適正在庫.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.txt適正在庫.NnsMinValue = CType(0, Long)
        Me.txt適正在庫.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt適正在庫.NnsMsg = "入力は 0-999999.99 です。"
        Me.txt適正在庫.NnsNextFocus = True
        Me.txt適正在庫.NnsOnlyChar = ""
        Me.txt適正在庫.NnsSelAll = True
        Me.txt適正在庫.Nnsﾏｲﾅｽ = False
        Me.txt適正在庫.Size = New System.Drawing.Size(90, 22)
        Me.txt適正在庫.TabIndex = 50
        Me.txt適正在庫.Tag = "57"
        Me.txt適正在庫.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt発注単位数
        '
        Me.txt発注単位数.AcceptsReturn = True
        Me.txt発注単位数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発注単位数.HideSelection = False
        Me.txt発注単位数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発注単位数.Location = New System.Drawing.Point(229, 120)
        Me.txt発注単位数.MaxLength = 10
        Me.txt発注単位数.Name = "txt発注単位数"
        Me.txt発注単位数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NnsCorrect
        Me.txt発注単位数.NnsDecimal = 2
        Me.txt発注単位数.NnsDefault = "0"
        Me.txt発注単位数.NnsErrValue = False
        Me.txt発注単位数.NnsExitCheck = True
        Me.txt発注単位数.NnsFormat = "###,##0.00"
        Me.txt発注単位数.NnsMaxByte = CType(8, Short)
        Me.txt発注単位数.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.txt発注単位数.NnsMinValue = CType(0, Long)
        Me.txt発注単位数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NnsNumeric
        Me.txt発注単位数.NnsMsg = "入力は 0-999999.99 です。"
        Me.txt発注単位数.NnsNextFocus = True
        Me.txt発注単位数.NnsOnlyChar = ""
        Me.txt発注単位数.NnsSelAll = True
        Me.txt発注単位数.Nnsﾏｲﾅｽ = False
        Me.txt発注単位数.Size = New System.Drawing.Size(90, 22)
        Me.txt発注単位数.TabIndex = 49
        Me.txt発注単位数.Tag = "56"

    End Sub

End Class
