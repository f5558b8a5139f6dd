Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        '
        'txt発注単位数
        '
        Me.txt発注単位数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt発注点
        '
        Me.txt発注点.AcceptsReturn = True
        Me.txt発注点.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発注点.HideSelection = False
        Me.txt発注点.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発注点.Location = New System.Drawing.Point(229, 95)
        Me.txt発注点.MaxLength = 7
        Me.txt発注点.Name = "txt発注点"
        Me.txt発注点.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt発注点.NnsDecimal = 0
        Me.txt発注点.NnsDefault = "0"
        Me.txt発注点.NnsErrValue = False
        Me.txt発注点.NnsExitCheck = True
        Me.txt発注点.NnsFormat = "###,##0"
        Me.txt発注点.NnsMaxByte = 6
        Me.txt発注点.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt発注点.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt発注点.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txt発注点.NnsMsg = "入力は 0-999999 です。"
        Me.txt発注点.NnsNextFocus = True
        Me.txt発注点.NnsOnlyChar = ""
        Me.txt発注点.NnsSelAll = True
        Me.txt発注点.Nnsﾏｲﾅｽ = False
        Me.txt発注点.Size = New System.Drawing.Size(90, 22)
        Me.txt発注点.TabIndex = 48
        Me.txt発注点.Tag = "55"
        Me.txt発注点.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt発注区分
        '
        Me.txt発注区分.AcceptsReturn = True
        Me.txt発注区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発注区分.HideSelection = False
        Me.txt発注区分.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発注区分.Location = New System.Drawing.Point(229, 70)
        Me.txt発注区分.MaxLength = 1
        Me.txt発注区分.Name = "txt発注区分"
        Me.txt発注区分.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt発注区分.NnsDecimal = 0
        Me.txt発注区分.NnsDefault = "0"
        Me.txt発注区分.NnsErrValue = False
        Me.txt発注区分.NnsExitCheck = True
        Me.txt発注区分.NnsFormat = ""
        Me.txt発注区分.NnsMaxByte = 1
        Me.txt発注区分.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt発注区分.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt発注区分.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txt発注区分.NnsMsg = "入力は 0,1 です。"
        Me.txt発注区分.NnsNextFocus = True
        Me.txt発注区分.NnsOnlyChar = ""
        Me.txt発注区分.NnsSelAll = True
        Me.txt発注区分.Nnsﾏｲﾅｽ = False
        Me.txt発注区分.Size = New System.Drawing.Size(90, 22)
        Me.txt発注区分.TabIndex = 47
        Me.txt発注区分.Tag = "54"
        Me.txt発注区分.Text = "0"
        Me.txt発注区分.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl前回発注日
        '
        Me.lbl前回発注日.BackColor = System.Drawing.Color.Transparent
        Me.lbl前回発注日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl前回発注日.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl前回発注日.Location = New System.Drawing.Point(76, 245)
        Me.lbl前回発注日.Name = "lbl前回発注日"
        Me.lbl前回発注日.Size = New System.Drawing.Size(152, 22)
        Me.lbl前回発注日.TabIndex = 63
        Me.lbl前回発注日.Text = "前回発注日:"
        Me.lbl前回発注日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl発注停止日
        '
        Me.lbl発注停止日.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注停止日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発注停止日.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注停止日.Location = New System.Drawing.Point(76, 220)
        Me.lbl発注停止日.Name = "lbl発注停止日"
        Me.lbl発注停止日.Size = New System.Drawing.Size(152, 22)
        Me.lbl発注停止日.TabIndex = 62
        Me.lbl発注停止日.Text = "発注停止日:"
        Me.lbl発注停止日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl適正在庫
        '
        Me.lbl適正在庫.BackColor = System.Drawing.Color.Transparent
        Me.lbl適正在庫.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl適正在庫.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl適正在庫.Location = New System.Drawing.Point(76, 145)
        Me.lbl適正在庫.Name = "lbl適正在庫"
        Me.lbl適正在庫.Size = New System.Drawing.Size(152, 22)
        Me.lbl適正在庫.TabIndex = 61
        Me.lbl適正在庫.Text = "適正在庫:"
        Me.lbl適正在庫.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl発注単位数
        '
        Me.lbl発注単位数.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注単位数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発注単位数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注単位数.Location = New System.Drawing.Point(76, 120)
        Me.lbl発注単位数.Name = "lbl発注単位数"
        Me.lbl発注単位数.Size = New System.Drawing.Size(152, 22)
        Me.lbl発注単位数.TabIndex = 60
        Me.lbl発注単位数.Text = "発注単位数:"
        Me.lbl発注単位数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl発注点
        '
        Me.lbl発注点.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注点.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発注点.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注点.Location = New System.Drawing.Point(76, 95)
        Me.lbl発注点.Name = "lbl発注点"
        Me.lbl発注点.Size = New System.Drawing.Size(152, 22)
        Me.lbl発注点.TabIndex = 59
        Me.lbl発注点.Text = "発注点:"
        Me.lbl発注点.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl発注区分
        '
        Me.lbl発注区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl発注区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発注区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発注区分.Location = New System.Drawing.Point(76, 70)
        Me.lbl発注区分.Name = "lbl発注区分"
        Me.lbl発注区分.Size = New System.Drawing.Size(152, 22)
        Me.lbl発注区分.TabIndex = 58
        Me.lbl発注区分.Text = "発注区分:"
        Me.lbl発注区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl部門名発注
        '
        Me.lbl部門名発注.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門名発注.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門名発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門名発注.Location = New System.Drawing.Point(477, 16)
        Me.lbl部門名発注.Name = "lbl部門名発注"
        Me.lbl部門名発注.Size = New System.Drawing.Size(152, 22)
        Me.lbl部門名発注.TabIndex = 56
        Me.lbl部門名発注.Text = "部門名:"
        Me.lbl部門名発注.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl商品名発注
        '
        Me.lbl商品名発注.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品名発注.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品名発注.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品名発注.Location = New System.Drawing.Point(41, 16)
        Me.lbl商品名発注.Name = "lbl商品名発注"
        Me.lbl商品名発注.Size = New System.Drawing.Size(152, 22)
        Me.lbl商品名発注.TabIndex = 0
        Me.lbl商品名発注.Text = "商品名:"
        Me.lbl商品名発注.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabセット物
        '
        Me.tabセット物.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabセット物.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabセット物.Controls.Add(Me.txt数量計)
        Me.tabセット物.Controls.Add(Me.lbl売価差)
        Me.tabセット物.Controls.Add(Me.lbl原価差)
        Me.tabセット物.Controls.Add(Me.Label2)
        Me.tabセット物.Controls.Add(Me.Label1)
        Me.tabセット物.Controls.Add(Me.txt売価計)
        Me.tabセット物.Controls.Add(Me.txt原価計)
        Me.tabセット物.Controls.Add(Me.Label3)
        Me.tabセット物.Controls.Add(Me.lbl商品売価)
        Me.tabセット物.Controls.Add(Me.lblMemo1)
        Me.tabセット物.Controls.Add(Me.lbl商品原価)
        Me.tabセット物.Controls.Add(Me.txt部門名セット物)
        Me.tabセット物.Controls.Add(Me.txt商品名セット物)
        Me.tabセット物.Controls.Add(Me.lbl部門名セット物)
        Me.tabセット物.Controls.Add(Me.lbl商品名セット物)
        Me.tabセット物.Controls.Add(Me.Mrsセット物一覧)
        Me.tabセット物.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabセット物.Location = New System.Drawing.Point(4, 26)
        Me.tabセット物.Name = "tabセット物"
        Me.tabセット物.Padding = New System.Windows.Forms.Padding(3)
        Me.tabセット物.Size = New System.Drawing.Size(1007, 412)
        Me.tabセット物.TabIndex = 2
        Me.tabセット物.Text = "セット物"
        Me.tabセット物.UseVisualStyleBackColor = True
        '
        'txt数量計
        '
        Me.txt数量計.AcceptsReturn = True
        Me.txt数量計.Enabled = False
        Me.txt数量計.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt数量計.HideSelection = False
        Me.txt数量計.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt数量計.Location = New System.Drawing.Point(520, 328)
        Me.txt数量計.MaxLength = 16
        Me.txt数量計.Name = "txt数量計"
        Me.txt数量計.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt数量計.NnsDecimal = 0
        Me.txt数量計.NnsDefault = ""
        Me.txt数量計.NnsErrValue = False
        Me.txt数量計.NnsExitCheck = True
        Me.txt数量計.NnsFormat = "\\#,##0"
        Me.txt数量計.NnsMaxByte = 12
        Me.txt数量計.NnsMaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txt数量計.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt数量計.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txt数量計.NnsMsg = "入力は 0-9999999999.99 です。"
        Me.txt数量計.NnsNextFocus = True
        Me.txt数量計.NnsOnlyChar = ""
        Me.txt数量計.NnsSelAll = True
        Me.txt数量計.Nnsﾏｲﾅｽ = False
        Me.txt数量計.ReadOnly = True
        Me.txt数量計.Size = New System.Drawing.Size(100, 22)
        Me.txt数量計.TabIndex = 84
        Me.txt数量計.TabStop = False
        Me.txt数量計.Tag = "0"
        Me.txt数量計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl売価差
        '
        Me.lbl売価差.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl売価差.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売価差.Enabled = False
        Me.lbl売価差.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売価差.ForeColor = System.Drawing.Color.Red
        Me.lbl売価差.Location = New System.Drawing.Point(752, 352)
        Me.lbl売価差.Name = "lbl売価差"
        Me.lbl売価差.Size = New System.Drawing.Size(138, 20)
        Me.lbl売価差.TabIndex = 88
        Me.lbl売価差.Text = "12345"
        Me.lbl売価差.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl原価差
        '
        Me.lbl原価差.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl原価差.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl原価差.Enabled = False
        Me.lbl原価差.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl原価差.ForeColor = System.Drawing.Color.Red
        Me.lbl原価差.Location = New System.Drawing.Point(616, 352)
        Me.lbl原価差.Name = "lbl原価差"
        Me.lbl原価差.Size = New System.Drawing.Size(138, 20)
        Me.lbl原価差.TabIndex = 87
        Me.lbl原価差.Text = "12345"
        Me.lbl原価差.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(520, 352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 16)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "セット差:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(400, 328)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 22)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "合計:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt売価計
        '
        Me.txt売価計.AcceptsReturn = True
        Me.txt売価計.Enabled = False
        Me.txt売価計.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売価計.HideSelection = False
        Me.txt売価計.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt売価計.Location = New System.Drawing.Point(752, 328)
        Me.txt売価計.MaxLength = 16
        Me.txt売価計.Name = "txt売価計"
        Me.txt売価計.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt売価計.NnsDecimal = 0
        Me.txt売価計.NnsDefault = ""
        Me.txt売価計.NnsErrValue = False
        Me.txt売価計.NnsExitCheck = True
        Me.txt売価計.NnsFormat = "#,###,###,##0"
        Me.txt売価計.NnsMaxByte = 10
        Me.txt売価計.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txt売価計.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売価計.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txt売価計.NnsMsg = "入力は 0-9999999999 です。"
        Me.txt売価計.NnsNextFocus = True
        Me.txt売価計.NnsOnlyChar = ""
        Me.txt売価計.NnsSelAll = True
        Me.txt売価計.Nnsﾏｲﾅｽ = False
        Me.txt売価計.ReadOnly = True
        Me.txt売価計.Size = New System.Drawing.Size(136, 22)
        Me.txt売価計.TabIndex = 83
        Me.txt売価計.TabStop = False
        Me.txt売価計.Tag = "0"
        Me.txt売価計.Text = "123"
        Me.txt売価計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt原価計
        '
        Me.txt原価計.AcceptsReturn = True
        Me.txt原価計.Enabled = False
        Me.txt原価計.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt原価計.HideSelection = False
        Me.txt原価計.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt原価計.Location = New System.Drawing.Point(616, 328)
        Me.txt原価計.MaxLength = 16
        Me.txt原価計.Name = "txt原価計"
        Me.txt原価計.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt原価計.NnsDecimal = 0
        Me.txt原価計.NnsDefault = ""
        Me.txt原価計.NnsErrValue = False
        Me.txt原価計.NnsExitCheck = True
        Me.txt原価計.NnsFormat = "\\#,###,###,##0.00"
        Me.txt原価計.NnsMaxByte = 12
        Me.txt原価計.NnsMaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txt原価計.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt原価計.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txt原価計.NnsMsg = "入力は 0-9999999999.99 です。"
        Me.txt原価計.NnsNextFocus = True
        Me.txt原価計.NnsOnlyChar = ""
        Me.txt原価計.NnsSelAll = True
        Me.txt原価計.Nnsﾏｲﾅｽ = False
        Me.txt原価計.ReadOnly = True
        Me.txt原価計.Size = New System.Drawing.Size(136, 22)
        Me.txt原価計.TabIndex = 82
        Me.txt原価計.TabStop = False
        Me.txt原価計.Tag = "0"
        Me.txt原価計.Text = "12345"
        Me.txt原価計.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(616, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(268, 20)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "セット後の商品の原価・売価"
        '
        'lbl商品売価
        '
        Me.lbl商品売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl商品売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品売価.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl商品売価.Location = New System.Drawing.Point(752, 28)
        Me.lbl商品売価.Name = "lbl商品売価"
        Me.lbl商品売価.Size = New System.Drawing.Size(136, 20)
        Me.lbl商品売価.TabIndex = 79
        Me.lbl商品売価.Text = "0"
        Me.lbl商品売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(8, 384)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(989, 24)
        Me.lblMemo1.TabIndex = 5
        Me.lblMemo1.Text = "店舗コードを入力してください　１－９９９"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMemo1.Visible = False
        '
        'lbl商品原価
        '
        Me.lbl商品原価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl商品原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品原価.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl商品原価.Location = New System.Drawing.Point(616, 28)
        Me.lbl商品原価.Name = "lbl商品原価"
        Me.lbl商品原価.Size = New System.Drawing.Size(136, 20)
        Me.lbl商品原価.TabIndex = 78
        Me.lbl商品原価.Text = "0"
        Me.lbl商品原価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt部門名セット物
        '
        Me.txt部門名セット物.AcceptsReturn = True
        Me.txt部門名セット物.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt部門名セット物.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門名セット物.HideSelection = False
        Me.txt部門名セット物.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt部門名セット物.Location = New System.Drawing.Point(184, 28)
        Me.txt部門名セット物.MaxLength = 40
        Me.txt部門名セット物.Name = "txt部門名セット物"
        Me.txt部門名セット物.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt部門名セット物.NnsDecimal = 0
        Me.txt部門名セット物.NnsDefault = ""
        Me.txt部門名セット物.NnsErrValue = False
        Me.txt部門名セット物.NnsExitCheck = True
        Me.txt部門名セット物.NnsFormat = ""
        Me.txt部門名セット物.NnsMaxByte = 40
        Me.txt部門名セット物.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門名セット物.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門名セット物.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL_MODE
        Me.txt部門名セット物.NnsMsg = "入力は全角20文字以内です。"
        Me.txt部門名セット物.NnsNextFocus = True
        Me.txt部門名セット物.NnsOnlyChar = ""
        Me.txt部門名セット物.NnsSelAll = True
        Me.txt部門名セット物.Nnsﾏｲﾅｽ = False
        Me.txt部門名セット物.Size = New System.Drawing.Size(328, 22)
        Me.txt部門名セット物.TabIndex = 0
        Me.txt部門名セット物.TabStop = False
        Me.txt部門名セット物.Tag = "61"
        '
        'txt商品名セット物
        '
        Me.txt商品名セット物.AcceptsReturn = True
        Me.txt商品名セット物.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt商品名セット物.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品名セット物.HideSelection = False
        Me.txt商品名セット物.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt商品名セット物.Location = New System.Drawing.Point(184, 4)
        Me.txt商品名セット物.MaxLength = 40
        Me.txt商品名セット物.Name = "txt商品名セット物"
        Me.txt商品名セット物.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt商品名セット物.NnsDecimal = 0
        Me.txt商品名セット物.NnsDefault = ""
        Me.txt商品名セット物.NnsErrValue = False
        Me.txt商品名セット物.NnsExitCheck = True
        Me.txt商品名セット物.NnsFormat = ""
        Me.txt商品名セット物.NnsMaxByte = 40
        Me.txt商品名セット物.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品名セット物.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品名セット物.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL_MODE
        Me.txt商品名セット物.NnsMsg = "入力は全角20文字以内です。"
        Me.txt商品名セット物.NnsNextFocus = True
        Me.txt商品名セット物.NnsOnlyChar = ""
        Me.txt商品名セット物.NnsSelAll = True
        Me.txt商品名セット物.Nnsﾏｲﾅｽ = False
        Me.txt商品名セット物.Size = New System.Drawing.Size(328, 22)
        Me.txt商品名セット物.TabIndex = 0
        Me.txt商品名セット物.TabStop = False
        Me.txt商品名セット物.Tag = "60"
        '
        'lbl部門名セット物
        '
        Me.lbl部門名セット物.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門名セット物.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門名セット物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門名セット物.Location = New System.Drawing.Point(68, 29)
        Me.lbl部門名セット物.Name = "lbl部門名セット物"
        Me.lbl部門名セット物.Size = New System.Drawing.Size(112, 22)
        Me.lbl部門名セット物.TabIndex = 0
        Me.lbl部門名セット物.Text = "部門名:"
        Me.lbl部門名セット物.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl商品名セット物
        '
        Me.lbl商品名セット物.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品名セット物.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品名セット物.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品名セット物.Location = New System.Drawing.Point(68, 5)
        Me.lbl商品名セット物.Name = "lbl商品名セット物"
        Me.lbl商品名セット物.Size = New System.Drawing.Size(112, 22)
        Me.lbl商品名セット物.TabIndex = 0
        Me.lbl商品名セット物.Text = "商品名:"
        Me.lbl商品名セット物.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabその他
        '
        Me.tabその他.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabその他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tabその他.Controls.Add(Me.lbl緊急登録ｺﾒﾝﾄ)
        Me.tabその他.Controls.Add(Me.txt緊急登録)
        Me.tabその他.Controls.Add(Me.lbl緊急登録)
        Me.tabその他.Controls.Add(Me.lbl季節名)
        Me.tabその他.Controls.Add(Me.lblサイズ名)
        Me.tabその他.Controls.Add(Me.lblカラー名)
        Me.tabその他.Controls.Add(Me.txt季節番号)
        Me.tabその他.Controls.Add(Me.txtサイズ番号)
        Me.tabその他.Controls.Add(Me.txtカラー番号)
        Me.tabその他.Controls.Add(Me.lbl季節番号)
        Me.tabその他.Controls.Add(Me.lblサイズ番号)
        Me.tabその他.Controls.Add(Me.lblカラー番号)
        Me.tabその他.Controls.Add(Me.txtサイズ)
        Me.tabその他.Controls.Add(Me.txtカラー)
        Me.tabその他.Controls.Add(Me.txt品番)
        Me.tabその他.Controls.Add(Me.lblサイズ)
        Me.tabその他.Controls.Add(Me.lblカラー)
        Me.tabその他.Controls.Add(Me.lbl品番)
        Me.tabその他.Controls.Add(Me.txtGAZOU)
        Me.tabその他.Controls.Add(Me.txtメモ)
        Me.tabその他.Controls.Add(Me.lblGAZOU)
        Me.tabその他.Controls.Add(Me.lblメモ)
        Me.tabその他.Controls.Add(Me.lbl単位名)
        Me.tabその他.Controls.Add(Me.lbl企画コード名6)
        Me.tabその他.Controls.Add(Me.lbl企画コード名5)
        Me.tabその他.Controls.Add(Me.lbl企画コード名4)
        Me.tabその他.Controls.Add(Me.lbl企画コード名3)
        Me.tabその他.Controls.Add(Me.lbl企画コード名2)
        Me.tabその他.Controls.Add(Me.lbl企画コード名1)
        Me.tabその他.Controls.Add(Me.lbl酒級名)
        Me.tabその他.Controls.Add(Me.txt単位)
        Me.tabその他.Controls.Add(Me.txt入り数)
        Me.tabその他.Controls.Add(Me.txt容量)
        Me.tabその他.Controls.Add(Me.txt度数)
        Me.tabその他.Controls.Add(Me.txt酒級)
        Me.tabその他.Controls.Add(Me.lbl単位)
        Me.tabその他.Controls.Add(Me.lbl入り数)
        Me.tabその他.Controls.Add(Me.lbl容量)
        Me.tabその他.Controls.Add(Me.lbl度数)
        Me.tabその他.Controls.Add(Me.lbl酒級)
        Me.tabその他.Controls.Add(Me.txt締切日)
        Me.tabその他.Controls.Add(Me.lbl締切日)
        Me.tabその他.Controls.Add(Me.txt発売日)
        Me.tabその他.Controls.Add(Me.lbl発売日)
        Me.tabその他.Controls.Add(Me.txt決済日付)
        Me.tabその他.Controls.Add(Me.lbl決済日付)
        Me.tabその他.Controls.Add(Me.lbl値引対象１コメント)
        Me.tabその他.Controls.Add(Me.txt最終仕入)
        Me.tabその他.Controls.Add(Me.lbl最終仕入)
        Me.tabその他.Controls.Add(Me.txt最初仕入)
        Me.tabその他.Controls.Add(Me.lbl最初仕入)
        Me.tabその他.Controls.Add(Me.txt原価)
        Me.tabその他.Controls.Add(Me.lbl原価)
        Me.tabその他.Controls.Add(Me.lbl品番区分名２)
        Me.tabその他.Controls.Add(Me.lbl品番区分名1)
        Me.tabその他.Controls.Add(Me.txt品番区分2)
        Me.tabその他.Controls.Add(Me.txt品番区分1)
        Me.tabその他.Controls.Add(Me.txt企画コード6)
        Me.tabその他.Controls.Add(Me.txt企画コード5)
        Me.tabその他.Controls.Add(Me.txt企画コード4)
        Me.tabその他.Controls.Add(Me.txt企画コード3)
        Me.tabその他.Controls.Add(Me.txt企画コード2)
        Me.tabその他.Controls.Add(Me.txt企画コード1)
        Me.tabその他.Controls.Add(Me.lbl品番区分2)
        Me.tabその他.Controls.Add(Me.lbl品番区分1)
        Me.tabその他.Controls.Add(Me.lbl企画コード6)
        Me.tabその他.Controls.Add(Me.lbl企画コード5)
        Me.tabその他.Controls.Add(Me.lbl企画コード4)
        Me.tabその他.Controls.Add(Me.lbl企画コード3)
        Me.tabその他.Controls.Add(Me.lbl企画コード2)
        Me.tabその他.Controls.Add(Me.lbl企画コード1)
        Me.tabその他.Controls.Add(Me.txtプレス検品金額)
        Me.tabその他.Controls.Add(Me.lblプレス検品金額)
        Me.tabその他.Controls.Add(Me.txt部門名その他)
        Me.tabその他.Controls.Add(Me.txt商品名その他)
        Me.tabその他.Controls.Add(Me.lbl値引対象２コメント)
        Me.tabその他.Controls.Add(Me.txt顧客販売単価3)
        Me.tabその他.Controls.Add(Me.txt顧客販売単価2)
        Me.tabその他.Controls.Add(Me.txt顧客販売単価1)
        Me.tabその他.Controls.Add(Me.txtポイント倍数)
        Me.tabその他.Controls.Add(Me.txt値引対象２)
        Me.tabその他.Controls.Add(Me.txt値引対象１)
        Me.tabその他.Controls.Add(Me.lbl顧客販売単価３)
        Me.tabその他.Controls.Add(Me.lbl顧客販売単価２)
        Me.tabその他.Controls.Add(Me.lbl顧客販売単価１)
        Me.tabその他.Controls.Add(Me.lblポイント倍数)
        Me.tabその他.Controls.Add(Me.lbl値引対象２)
        Me.tabその他.Controls.Add(Me.lbl値引対象１)
        Me.tabその他.Controls.Add(Me.lbl部門名その他)
        Me.tabその他.Controls.Add(Me.lbl商品名その他)
        Me.tabその他.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabその他.Location = New System.Drawing.Point(4, 26)
        Me.tabその他.Name = "tabその他"
        Me.tabその他.Padding = New System.Windows.Forms.Padding(3)
        Me.tabその他.Size = New System.Drawing.Size(1007, 412)
        Me.tabその他.TabIndex = 3
        Me.tabその他.Text = "その他"
        Me.tabその他.UseVisualStyleBackColor = True
        '
        'lbl緊急登録ｺﾒﾝﾄ
        '
        Me.lbl緊急登録ｺﾒﾝﾄ.BackColor = System.Drawing.Color.Transparent
        Me.lbl緊急登録ｺﾒﾝﾄ.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl緊急登録ｺﾒﾝﾄ.ForeColor = System.Drawing.Color.Gray
        Me.lbl緊急登録ｺﾒﾝﾄ.Location = New System.Drawing.Point(160, 344)
        Me.lbl緊急登録ｺﾒﾝﾄ.Name = "lbl緊急登録ｺﾒﾝﾄ"
        Me.lbl緊急登録ｺﾒﾝﾄ.Size = New System.Drawing.Size(218, 22)
        Me.lbl緊急登録ｺﾒﾝﾄ.TabIndex = 138
        Me.lbl緊急登録ｺﾒﾝﾄ.Text = "0=通常 1=発注 2=仕入 3=移動 4=売上"
        Me.lbl緊急登録ｺﾒﾝﾄ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl緊急登録ｺﾒﾝﾄ.Visible = False
        '
        'txt緊急登録
        '
        Me.txt緊急登録.AcceptsReturn = True
        Me.txt緊急登録.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt緊急登録.HideSelection = False
        Me.txt緊急登録.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt緊急登録.Location = New System.Drawing.Point(144, 344)
        Me.txt緊急登録.MaxLength = 1
        Me.txt緊急登録.Name = "txt緊急登録"
        Me.txt緊急登録.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt緊急登録.NnsDecimal = 0
        Me.txt緊急登録.NnsDefault = ""
        Me.txt緊急登録.NnsErrValue = False
        Me.txt緊急登録.NnsExitCheck = True
        Me.txt緊急登録.NnsFormat = ""
        Me.txt緊急登録.NnsMaxByte = 1
        Me.txt緊急登録.NnsMaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txt緊急登録.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt緊急登録.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txt緊急登録.NnsMsg = "入力は 0,1,2.3.4 です。"
        Me.txt緊急登録.NnsNextFocus = True
        Me.txt緊急登録.NnsOnlyChar = ""
        Me.txt緊急登録.NnsSelAll = True
        Me.txt緊急登録.Nnsﾏｲﾅｽ = False
        Me.txt緊急登録.Size = New System.Drawing.Size(14, 22)
        Me.txt緊急登録.TabIndex = 137
        Me.txt緊急登録.Tag = "74"
        Me.txt緊急登録.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt緊急登録.Visible = False
        '
        'lbl緊急登録
        '
        Me.lbl緊急登録.BackColor = System.Drawing.Color.Transparent
        Me.lbl緊急登録.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl緊急登録.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl緊急登録.Location = New System.Drawing.Point(46, 344)
        Me.lbl緊急登録.Name = "lbl緊急登録"
        Me.lbl緊急登録.Size = New System.Drawing.Size(100, 22)
        Me.lbl緊急登録.TabIndex = 139
        Me.lbl緊急登録.Text = "緊急登録:"
        Me.lbl緊急登録.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl緊急登録.Visible = False
        '
        'lbl季節名
        '
        Me.lbl季節名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl季節名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl季節名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節名.Location = New System.Drawing.Point(188, 320)
        Me.lbl季節名.Name = "lbl季節名"
        Me.lbl季節名.Size = New System.Drawing.Size(120, 22)
        Me.lbl季節名.TabIndex = 136
        Me.lbl季節名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblサイズ名
        '
        Me.lblサイズ名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblサイズ名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ名.Location = New System.Drawing.Point(186, 300)
        Me.lblサイズ名.Name = "lblサイズ名"
        Me.lblサイズ名.Size = New System.Drawing.Size(120, 22)
        Me.lblサイズ名.TabIndex = 135
        Me.lblサイズ名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblカラー名
        '
        Me.lblカラー名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblカラー名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラー名.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラー名.Location = New System.Drawing.Point(186, 278)
        Me.lblカラー名.Name = "lblカラー名"
        Me.lblカラー名.Size = New System.Drawing.Size(120, 22)
        Me.lblカラー名.TabIndex = 134
        Me.lblカラー名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt季節番号
        '
        Me.txt季節番号.AcceptsReturn = True
        Me.txt季節番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt季節番号.HideSelection = False
        Me.txt季節番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt季節番号.Location = New System.Drawing.Point(142, 321)
        Me.txt季節番号.MaxLength = 4
        Me.txt季節番号.Name = "txt季節番号"
        Me.txt季節番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txt季節番号.NnsDecimal = 0
        Me.txt季節番号.NnsDefault = "0"
        Me.txt季節番号.NnsErrValue = False
        Me.txt季節番号.NnsExitCheck = True
        Me.txt季節番号.NnsFormat = ""
        Me.txt季節番号.NnsMaxByte = 4
        Me.txt季節番号.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt季節番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt季節番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txt季節番号.NnsMsg = "入力は 0-9999 です。"
        Me.txt季節番号.NnsNextFocus = True
        Me.txt季節番号.NnsOnlyChar = ""
        Me.txt季節番号.NnsSelAll = True
        Me.txt季節番号.Nnsﾏｲﾅｽ = False
        Me.txt季節番号.Size = New System.Drawing.Size(44, 22)
        Me.txt季節番号.TabIndex = 133
        Me.txt季節番号.Tag = "2"
        Me.txt季節番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtサイズ番号
        '
        Me.txtサイズ番号.AcceptsReturn = True
        Me.txtサイズ番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtサイズ番号.HideSelection = False
        Me.txtサイズ番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtサイズ番号.Location = New System.Drawing.Point(142, 299)
        Me.txtサイズ番号.MaxLength = 4
        Me.txtサイズ番号.Name = "txtサイズ番号"
        Me.txtサイズ番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txtサイズ番号.NnsDecimal = 0
        Me.txtサイズ番号.NnsDefault = "0"
        Me.txtサイズ番号.NnsErrValue = False
        Me.txtサイズ番号.NnsExitCheck = True
        Me.txtサイズ番号.NnsFormat = ""
        Me.txtサイズ番号.NnsMaxByte = 4
        Me.txtサイズ番号.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtサイズ番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtサイズ番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txtサイズ番号.NnsMsg = "入力は 0-9999 です。"
        Me.txtサイズ番号.NnsNextFocus = True
        Me.txtサイズ番号.NnsOnlyChar = ""
        Me.txtサイズ番号.NnsSelAll = True
        Me.txtサイズ番号.Nnsﾏｲﾅｽ = False
        Me.txtサイズ番号.Size = New System.Drawing.Size(44, 22)
        Me.txtサイズ番号.TabIndex = 132
        Me.txtサイズ番号.Tag = "2"
        Me.txtサイズ番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtカラー番号
        '
        Me.txtカラー番号.AcceptsReturn = True
        Me.txtカラー番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtカラー番号.HideSelection = False
        Me.txtカラー番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtカラー番号.Location = New System.Drawing.Point(142, 277)
        Me.txtカラー番号.MaxLength = 4
        Me.txtカラー番号.Name = "txtカラー番号"
        Me.txtカラー番号.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txtカラー番号.NnsDecimal = 0
        Me.txtカラー番号.NnsDefault = "0"
        Me.txtカラー番号.NnsErrValue = False
        Me.txtカラー番号.NnsExitCheck = True
        Me.txtカラー番号.NnsFormat = ""
        Me.txtカラー番号.NnsMaxByte = 4
        Me.txtカラー番号.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtカラー番号.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtカラー番号.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUMBER_MODE
        Me.txtカラー番号.NnsMsg = "入力は 0-9999 です。"
        Me.txtカラー番号.NnsNextFocus = True
        Me.txtカラー番号.NnsOnlyChar = ""
        Me.txtカラー番号.NnsSelAll = True
        Me.txtカラー番号.Nnsﾏｲﾅｽ = False
        Me.txtカラー番号.Size = New System.Drawing.Size(44, 22)
        Me.txtカラー番号.TabIndex = 131
        Me.txtカラー番号.Tag = "2"
        Me.txtカラー番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl季節番号
        '
        Me.lbl季節番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl季節番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl季節番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節番号.Location = New System.Drawing.Point(44, 322)
        Me.lbl季節番号.Name = "lbl季節番号"
        Me.lbl季節番号.Size = New System.Drawing.Size(100, 22)
        Me.lbl季節番号.TabIndex = 130
        Me.lbl季節番号.Text = "季節番号:"
        Me.lbl季節番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblサイズ番号
        '
        Me.lblサイズ番号.BackColor = System.Drawing.Color.Transparent
        Me.lblサイズ番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ番号.Location = New System.Drawing.Point(44, 300)
        Me.lblサイズ番号.Name = "lblサイズ番号"
        Me.lblサイズ番号.Size = New System.Drawing.Size(100, 22)
        Me.lblサイズ番号.TabIndex = 129
        Me.lblサイズ番号.Text = "サイズ番号:"
        Me.lblサイズ番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblカラー番号
        '
        Me.lblカラー番号.BackColor = System.Drawing.Color.Transparent
        Me.lblカラー番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラー番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラー番号.Location = New System.Drawing.Point(44, 278)
        Me.lblカラー番号.Name = "lblカラー番号"
        Me.lblカラー番号.Size = New System.Drawing.Size(100, 22)
        Me.lblカラー番号.TabIndex = 128
        Me.lblカラー番号.Text = "カラー番号:"
        Me.lblカラー番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtサイズ
        '
        Me.txtサイズ.AcceptsReturn = True
        Me.txtサイズ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtサイズ.HideSelection = False
        Me.txtサイズ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtサイズ.Location = New System.Drawing.Point(178, 255)
        Me.txtサイズ.MaxLength = 10
        Me.txtサイズ.Name = "txtサイズ"
        Me.txtサイズ.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_IME
        Me.txtサイズ.NnsDecimal = 0
        Me.txtサイズ.NnsDefault = "0"

    End Sub

End Class
