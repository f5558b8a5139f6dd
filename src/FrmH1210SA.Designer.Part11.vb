Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        '
        'lbl顧客売価7
        '
        Me.lbl顧客売価7.Location = New System.Drawing.Point(68, 224)
        Me.lbl顧客売価7.Name = "lbl顧客売価7"
        Me.lbl顧客売価7.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価7.TabIndex = 89
        Me.lbl顧客売価7.Text = "顧客販売価格"
        Me.lbl顧客売価7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価7.Visible = False
        '
        'lbl顧客売価6
        '
        Me.lbl顧客売価6.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価6.Location = New System.Drawing.Point(68, 200)
        Me.lbl顧客売価6.Name = "lbl顧客売価6"
        Me.lbl顧客売価6.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価6.TabIndex = 88
        Me.lbl顧客売価6.Text = "顧客販売価格"
        Me.lbl顧客売価6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価6.Visible = False
        '
        'lbl顧客売価5
        '
        Me.lbl顧客売価5.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価5.Location = New System.Drawing.Point(68, 176)
        Me.lbl顧客売価5.Name = "lbl顧客売価5"
        Me.lbl顧客売価5.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価5.TabIndex = 87
        Me.lbl顧客売価5.Text = "顧客販売価格"
        Me.lbl顧客売価5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価5.Visible = False
        '
        'lbl顧客売価4
        '
        Me.lbl顧客売価4.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価4.Location = New System.Drawing.Point(68, 152)
        Me.lbl顧客売価4.Name = "lbl顧客売価4"
        Me.lbl顧客売価4.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価4.TabIndex = 86
        Me.lbl顧客売価4.Text = "顧客販売価格"
        Me.lbl顧客売価4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価4.Visible = False
        '
        'lbl顧客売価3
        '
        Me.lbl顧客売価3.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価3.Location = New System.Drawing.Point(68, 128)
        Me.lbl顧客売価3.Name = "lbl顧客売価3"
        Me.lbl顧客売価3.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価3.TabIndex = 85
        Me.lbl顧客売価3.Text = "顧客販売価格"
        Me.lbl顧客売価3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価3.Visible = False
        '
        'lbl顧客売価2
        '
        Me.lbl顧客売価2.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価2.Location = New System.Drawing.Point(68, 104)
        Me.lbl顧客売価2.Name = "lbl顧客売価2"
        Me.lbl顧客売価2.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価2.TabIndex = 84
        Me.lbl顧客売価2.Text = "顧客販売価格"
        Me.lbl顧客売価2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価2.Visible = False
        '
        'lbl顧客売価1
        '
        Me.lbl顧客売価1.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客売価1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客売価1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客売価1.Location = New System.Drawing.Point(68, 80)
        Me.lbl顧客売価1.Name = "lbl顧客売価1"
        Me.lbl顧客売価1.Size = New System.Drawing.Size(136, 22)
        Me.lbl顧客売価1.TabIndex = 83
        Me.lbl顧客売価1.Text = "顧客販売価格"
        Me.lbl顧客売価1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客売価1.Visible = False
        '
        'lblTAXOn
        '
        Me.lblTAXOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTAXOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTAXOn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTAXOn.Location = New System.Drawing.Point(336, 56)
        Me.lblTAXOn.Name = "lblTAXOn"
        Me.lblTAXOn.Size = New System.Drawing.Size(128, 22)
        Me.lblTAXOn.TabIndex = 82
        Me.lblTAXOn.Text = "税込み"
        Me.lblTAXOn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTAXOn.Visible = False
        '
        'lblTaxOFF
        '
        Me.lblTaxOFF.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTaxOFF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTaxOFF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaxOFF.Location = New System.Drawing.Point(208, 56)
        Me.lblTaxOFF.Name = "lblTaxOFF"
        Me.lblTaxOFF.Size = New System.Drawing.Size(124, 22)
        Me.lblTaxOFF.TabIndex = 81
        Me.lblTaxOFF.Text = "税抜き"
        Me.lblTaxOFF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTaxOFF.Visible = False
        '
        'txt顧客売価3S
        '
        Me.txt顧客売価3S.AcceptsReturn = True
        Me.txt顧客売価3S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価3S.HideSelection = False
        Me.txt顧客売価3S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価3S.Location = New System.Drawing.Point(336, 128)
        Me.txt顧客売価3S.MaxLength = 9
        Me.txt顧客売価3S.Name = "txt顧客売価3S"
        Me.txt顧客売価3S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価3S.NNsDecimal = 2
        Me.txt顧客売価3S.NNsDefault = "0"
        Me.txt顧客売価3S.NNsErrValue = False
        Me.txt顧客売価3S.NNsExitCheck = True
        Me.txt顧客売価3S.NnsFormat = "#,##0"
        Me.txt顧客売価3S.NNsMaxByte = 9
        Me.txt顧客売価3S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価3S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価3S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価3S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価3S.NNsNextFocus = True
        Me.txt顧客売価3S.NNsOnlyChar = ""
        Me.txt顧客売価3S.NNsSelAll = True
        Me.txt顧客売価3S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価3S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価3S.TabIndex = 80
        Me.txt顧客売価3S.Tag = "73"
        Me.txt顧客売価3S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価3S.Visible = False
        '
        'txt顧客売価4S
        '
        Me.txt顧客売価4S.AcceptsReturn = True
        Me.txt顧客売価4S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価4S.HideSelection = False
        Me.txt顧客売価4S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価4S.Location = New System.Drawing.Point(336, 152)
        Me.txt顧客売価4S.MaxLength = 9
        Me.txt顧客売価4S.Name = "txt顧客売価4S"
        Me.txt顧客売価4S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価4S.NNsDecimal = 2
        Me.txt顧客売価4S.NNsDefault = "0"
        Me.txt顧客売価4S.NNsErrValue = False
        Me.txt顧客売価4S.NNsExitCheck = True
        Me.txt顧客売価4S.NnsFormat = "#,##0"
        Me.txt顧客売価4S.NNsMaxByte = 9
        Me.txt顧客売価4S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価4S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価4S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価4S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価4S.NNsNextFocus = True
        Me.txt顧客売価4S.NNsOnlyChar = ""
        Me.txt顧客売価4S.NNsSelAll = True
        Me.txt顧客売価4S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価4S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価4S.TabIndex = 79
        Me.txt顧客売価4S.Tag = "73"
        Me.txt顧客売価4S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価4S.Visible = False
        '
        'txt顧客売価5S
        '
        Me.txt顧客売価5S.AcceptsReturn = True
        Me.txt顧客売価5S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価5S.HideSelection = False
        Me.txt顧客売価5S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価5S.Location = New System.Drawing.Point(336, 176)
        Me.txt顧客売価5S.MaxLength = 9
        Me.txt顧客売価5S.Name = "txt顧客売価5S"
        Me.txt顧客売価5S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価5S.NNsDecimal = 2
        Me.txt顧客売価5S.NNsDefault = "0"
        Me.txt顧客売価5S.NNsErrValue = False
        Me.txt顧客売価5S.NNsExitCheck = True
        Me.txt顧客売価5S.NnsFormat = "#,##0"
        Me.txt顧客売価5S.NNsMaxByte = 9
        Me.txt顧客売価5S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価5S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価5S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価5S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価5S.NNsNextFocus = True
        Me.txt顧客売価5S.NNsOnlyChar = ""
        Me.txt顧客売価5S.NNsSelAll = True
        Me.txt顧客売価5S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価5S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価5S.TabIndex = 78
        Me.txt顧客売価5S.Tag = "73"
        Me.txt顧客売価5S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価5S.Visible = False
        '
        'txt顧客売価6S
        '
        Me.txt顧客売価6S.AcceptsReturn = True
        Me.txt顧客売価6S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価6S.HideSelection = False
        Me.txt顧客売価6S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価6S.Location = New System.Drawing.Point(336, 200)
        Me.txt顧客売価6S.MaxLength = 9
        Me.txt顧客売価6S.Name = "txt顧客売価6S"
        Me.txt顧客売価6S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価6S.NNsDecimal = 2
        Me.txt顧客売価6S.NNsDefault = "0"
        Me.txt顧客売価6S.NNsErrValue = False
        Me.txt顧客売価6S.NNsExitCheck = True
        Me.txt顧客売価6S.NnsFormat = "#,##0"
        Me.txt顧客売価6S.NNsMaxByte = 9
        Me.txt顧客売価6S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価6S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価6S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価6S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価6S.NNsNextFocus = True
        Me.txt顧客売価6S.NNsOnlyChar = ""
        Me.txt顧客売価6S.NNsSelAll = True
        Me.txt顧客売価6S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価6S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価6S.TabIndex = 77
        Me.txt顧客売価6S.Tag = "73"
        Me.txt顧客売価6S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価6S.Visible = False
        '
        'txt顧客売価7S
        '
        Me.txt顧客売価7S.AcceptsReturn = True
        Me.txt顧客売価7S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価7S.HideSelection = False
        Me.txt顧客売価7S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価7S.Location = New System.Drawing.Point(336, 224)
        Me.txt顧客売価7S.MaxLength = 9
        Me.txt顧客売価7S.Name = "txt顧客売価7S"
        Me.txt顧客売価7S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価7S.NNsDecimal = 2
        Me.txt顧客売価7S.NNsDefault = "0"
        Me.txt顧客売価7S.NNsErrValue = False
        Me.txt顧客売価7S.NNsExitCheck = True
        Me.txt顧客売価7S.NnsFormat = "#,##0"
        Me.txt顧客売価7S.NNsMaxByte = 9
        Me.txt顧客売価7S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価7S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価7S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価7S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価7S.NNsNextFocus = True
        Me.txt顧客売価7S.NNsOnlyChar = ""
        Me.txt顧客売価7S.NNsSelAll = True
        Me.txt顧客売価7S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価7S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価7S.TabIndex = 76
        Me.txt顧客売価7S.Tag = "73"
        Me.txt顧客売価7S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価7S.Visible = False
        '
        'txt顧客売価8S
        '
        Me.txt顧客売価8S.AcceptsReturn = True
        Me.txt顧客売価8S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価8S.HideSelection = False
        Me.txt顧客売価8S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価8S.Location = New System.Drawing.Point(336, 248)
        Me.txt顧客売価8S.MaxLength = 9
        Me.txt顧客売価8S.Name = "txt顧客売価8S"
        Me.txt顧客売価8S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価8S.NNsDecimal = 2
        Me.txt顧客売価8S.NNsDefault = "0"
        Me.txt顧客売価8S.NNsErrValue = False
        Me.txt顧客売価8S.NNsExitCheck = True
        Me.txt顧客売価8S.NnsFormat = "#,##0"
        Me.txt顧客売価8S.NNsMaxByte = 9
        Me.txt顧客売価8S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価8S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価8S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価8S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価8S.NNsNextFocus = True
        Me.txt顧客売価8S.NNsOnlyChar = ""
        Me.txt顧客売価8S.NNsSelAll = True
        Me.txt顧客売価8S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価8S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価8S.TabIndex = 75
        Me.txt顧客売価8S.Tag = "73"
        Me.txt顧客売価8S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価8S.Visible = False
        '
        'txt顧客売価9S
        '
        Me.txt顧客売価9S.AcceptsReturn = True
        Me.txt顧客売価9S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価9S.HideSelection = False
        Me.txt顧客売価9S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価9S.Location = New System.Drawing.Point(336, 272)
        Me.txt顧客売価9S.MaxLength = 9
        Me.txt顧客売価9S.Name = "txt顧客売価9S"
        Me.txt顧客売価9S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価9S.NNsDecimal = 2
        Me.txt顧客売価9S.NNsDefault = "0"
        Me.txt顧客売価9S.NNsErrValue = False
        Me.txt顧客売価9S.NNsExitCheck = True
        Me.txt顧客売価9S.NnsFormat = "#,##0"
        Me.txt顧客売価9S.NNsMaxByte = 9
        Me.txt顧客売価9S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価9S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価9S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価9S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価9S.NNsNextFocus = True
        Me.txt顧客売価9S.NNsOnlyChar = ""
        Me.txt顧客売価9S.NNsSelAll = True
        Me.txt顧客売価9S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価9S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価9S.TabIndex = 74
        Me.txt顧客売価9S.Tag = "73"
        Me.txt顧客売価9S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価9S.Visible = False
        '
        'txt顧客売価10S
        '
        Me.txt顧客売価10S.AcceptsReturn = True
        Me.txt顧客売価10S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価10S.HideSelection = False
        Me.txt顧客売価10S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価10S.Location = New System.Drawing.Point(336, 296)
        Me.txt顧客売価10S.MaxLength = 9
        Me.txt顧客売価10S.Name = "txt顧客売価10S"
        Me.txt顧客売価10S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価10S.NNsDecimal = 2
        Me.txt顧客売価10S.NNsDefault = "0"
        Me.txt顧客売価10S.NNsErrValue = False
        Me.txt顧客売価10S.NNsExitCheck = True
        Me.txt顧客売価10S.NnsFormat = "#,##0"
        Me.txt顧客売価10S.NNsMaxByte = 9
        Me.txt顧客売価10S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価10S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価10S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価10S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価10S.NNsNextFocus = True
        Me.txt顧客売価10S.NNsOnlyChar = ""
        Me.txt顧客売価10S.NNsSelAll = True
        Me.txt顧客売価10S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価10S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価10S.TabIndex = 73
        Me.txt顧客売価10S.Tag = "73"
        Me.txt顧客売価10S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価10S.Visible = False
        '
        'txt顧客売価2S
        '
        Me.txt顧客売価2S.AcceptsReturn = True
        Me.txt顧客売価2S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価2S.HideSelection = False
        Me.txt顧客売価2S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価2S.Location = New System.Drawing.Point(336, 104)
        Me.txt顧客売価2S.MaxLength = 9
        Me.txt顧客売価2S.Name = "txt顧客売価2S"
        Me.txt顧客売価2S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価2S.NNsDecimal = 2
        Me.txt顧客売価2S.NNsDefault = "0"
        Me.txt顧客売価2S.NNsErrValue = False
        Me.txt顧客売価2S.NNsExitCheck = True
        Me.txt顧客売価2S.NnsFormat = "#,##0"
        Me.txt顧客売価2S.NNsMaxByte = 9
        Me.txt顧客売価2S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価2S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価2S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価2S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価2S.NNsNextFocus = True
        Me.txt顧客売価2S.NNsOnlyChar = ""
        Me.txt顧客売価2S.NNsSelAll = True
        Me.txt顧客売価2S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価2S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価2S.TabIndex = 72
        Me.txt顧客売価2S.Tag = "73"
        Me.txt顧客売価2S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価2S.Visible = False
        '
        'txt顧客売価1S
        '
        Me.txt顧客売価1S.AcceptsReturn = True
        Me.txt顧客売価1S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価1S.HideSelection = False
        Me.txt顧客売価1S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価1S.Location = New System.Drawing.Point(336, 80)
        Me.txt顧客売価1S.MaxLength = 9
        Me.txt顧客売価1S.Name = "txt顧客売価1S"
        Me.txt顧客売価1S.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価1S.NNsDecimal = 2
        Me.txt顧客売価1S.NNsDefault = "0"
        Me.txt顧客売価1S.NNsErrValue = False
        Me.txt顧客売価1S.NNsExitCheck = True
        Me.txt顧客売価1S.NnsFormat = "#,##0"
        Me.txt顧客売価1S.NNsMaxByte = 9
        Me.txt顧客売価1S.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価1S.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価1S.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価1S.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価1S.NNsNextFocus = True
        Me.txt顧客売価1S.NNsOnlyChar = ""
        Me.txt顧客売価1S.NNsSelAll = True
        Me.txt顧客売価1S.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価1S.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価1S.TabIndex = 71
        Me.txt顧客売価1S.Tag = "73"
        Me.txt顧客売価1S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価1S.Visible = False
        '
        'txt顧客売価3
        '
        Me.txt顧客売価3.AcceptsReturn = True
        Me.txt顧客売価3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価3.HideSelection = False
        Me.txt顧客売価3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価3.Location = New System.Drawing.Point(208, 128)
        Me.txt顧客売価3.MaxLength = 9
        Me.txt顧客売価3.Name = "txt顧客売価3"
        Me.txt顧客売価3.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価3.NNsDecimal = 2
        Me.txt顧客売価3.NNsDefault = "0"
        Me.txt顧客売価3.NNsErrValue = False
        Me.txt顧客売価3.NNsExitCheck = True
        Me.txt顧客売価3.NnsFormat = "#,##0"
        Me.txt顧客売価3.NNsMaxByte = 9
        Me.txt顧客売価3.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価3.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価3.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価3.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価3.NNsNextFocus = True
        Me.txt顧客売価3.NNsOnlyChar = ""
        Me.txt顧客売価3.NNsSelAll = True
        Me.txt顧客売価3.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価3.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価3.TabIndex = 70
        Me.txt顧客売価3.Tag = "73"
        Me.txt顧客売価3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価3.Visible = False
        '
        'txt顧客売価4
        '
        Me.txt顧客売価4.AcceptsReturn = True
        Me.txt顧客売価4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価4.HideSelection = False
        Me.txt顧客売価4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価4.Location = New System.Drawing.Point(208, 152)
        Me.txt顧客売価4.MaxLength = 9
        Me.txt顧客売価4.Name = "txt顧客売価4"
        Me.txt顧客売価4.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価4.NNsDecimal = 2
        Me.txt顧客売価4.NNsDefault = "0"
        Me.txt顧客売価4.NNsErrValue = False
        Me.txt顧客売価4.NNsExitCheck = True
        Me.txt顧客売価4.NnsFormat = "#,##0"
        Me.txt顧客売価4.NNsMaxByte = 9
        Me.txt顧客売価4.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価4.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価4.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価4.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価4.NNsNextFocus = True
        Me.txt顧客売価4.NNsOnlyChar = ""
        Me.txt顧客売価4.NNsSelAll = True
        Me.txt顧客売価4.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価4.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価4.TabIndex = 69
        Me.txt顧客売価4.Tag = "73"
        Me.txt顧客売価4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価4.Visible = False
        '
        'txt顧客売価5
        '
        Me.txt顧客売価5.AcceptsReturn = True
        Me.txt顧客売価5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価5.HideSelection = False
        Me.txt顧客売価5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価5.Location = New System.Drawing.Point(208, 176)
        Me.txt顧客売価5.MaxLength = 9
        Me.txt顧客売価5.Name = "txt顧客売価5"
        Me.txt顧客売価5.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価5.NNsDecimal = 2
        Me.txt顧客売価5.NNsDefault = "0"
        Me.txt顧客売価5.NNsErrValue = False
        Me.txt顧客売価5.NNsExitCheck = True
        Me.txt顧客売価5.NnsFormat = "#,##0"
        Me.txt顧客売価5.NNsMaxByte = 9
        Me.txt顧客売価5.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価5.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価5.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価5.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価5.NNsNextFocus = True
        Me.txt顧客売価5.NNsOnlyChar = ""
        Me.txt顧客売価5.NNsSelAll = True
        Me.txt顧客売価5.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価5.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価5.TabIndex = 68
        Me.txt顧客売価5.Tag = "73"
        Me.txt顧客売価5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価5.Visible = False
        '
        'txt顧客売価6
        '
        Me.txt顧客売価6.AcceptsReturn = True
        Me.txt顧客売価6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価6.HideSelection = False
        Me.txt顧客売価6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価6.Location = New System.Drawing.Point(208, 200)
        Me.txt顧客売価6.MaxLength = 9
        Me.txt顧客売価6.Name = "txt顧客売価6"
        Me.txt顧客売価6.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価6.NNsDecimal = 2
        Me.txt顧客売価6.NNsDefault = "0"
        Me.txt顧客売価6.NNsErrValue = False
        Me.txt顧客売価6.NNsExitCheck = True
        Me.txt顧客売価6.NnsFormat = "#,##0"
        Me.txt顧客売価6.NNsMaxByte = 9
        Me.txt顧客売価6.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価6.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価6.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価6.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価6.NNsNextFocus = True
        Me.txt顧客売価6.NNsOnlyChar = ""
        Me.txt顧客売価6.NNsSelAll = True
        Me.txt顧客売価6.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価6.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価6.TabIndex = 67
        Me.txt顧客売価6.Tag = "73"
        Me.txt顧客売価6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価6.Visible = False
        '
        'txt顧客売価7
        '
        Me.txt顧客売価7.AcceptsReturn = True
        Me.txt顧客売価7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価7.HideSelection = False
        Me.txt顧客売価7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価7.Location = New System.Drawing.Point(208, 224)
        Me.txt顧客売価7.MaxLength = 9
        Me.txt顧客売価7.Name = "txt顧客売価7"
        Me.txt顧客売価7.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価7.NNsDecimal = 2
        Me.txt顧客売価7.NNsDefault = "0"
        Me.txt顧客売価7.NNsErrValue = False
        Me.txt顧客売価7.NNsExitCheck = True
        Me.txt顧客売価7.NnsFormat = "#,##0"
        Me.txt顧客売価7.NNsMaxByte = 9
        Me.txt顧客売価7.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価7.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価7.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価7.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価7.NNsNextFocus = True
        Me.txt顧客売価7.NNsOnlyChar = ""
        Me.txt顧客売価7.NNsSelAll = True
        Me.txt顧客売価7.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価7.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価7.TabIndex = 66
        Me.txt顧客売価7.Tag = "73"
        Me.txt顧客売価7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価7.Visible = False
        '
        'txt顧客売価8
        '
        Me.txt顧客売価8.AcceptsReturn = True
        Me.txt顧客売価8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価8.HideSelection = False
        Me.txt顧客売価8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価8.Location = New System.Drawing.Point(208, 248)
        Me.txt顧客売価8.MaxLength = 9
        Me.txt顧客売価8.Name = "txt顧客売価8"
        Me.txt顧客売価8.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価8.NNsDecimal = 2
        Me.txt顧客売価8.NNsDefault = "0"
        Me.txt顧客売価8.NNsErrValue = False
        Me.txt顧客売価8.NNsExitCheck = True
        Me.txt顧客売価8.NnsFormat = "#,##0"
        Me.txt顧客売価8.NNsMaxByte = 9
        Me.txt顧客売価8.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価8.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価8.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価8.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価8.NNsNextFocus = True
        Me.txt顧客売価8.NNsOnlyChar = ""
        Me.txt顧客売価8.NNsSelAll = True
        Me.txt顧客売価8.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価8.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価8.TabIndex = 65
        Me.txt顧客売価8.Tag = "73"
        Me.txt顧客売価8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価8.Visible = False
        '
        'txt顧客売価9
        '
        Me.txt顧客売価9.AcceptsReturn = True
        Me.txt顧客売価9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価9.HideSelection = False
        Me.txt顧客売価9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価9.Location = New System.Drawing.Point(208, 272)
        Me.txt顧客売価9.MaxLength = 9
        Me.txt顧客売価9.Name = "txt顧客売価9"
        Me.txt顧客売価9.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価9.NNsDecimal = 2
        Me.txt顧客売価9.NNsDefault = "0"
        Me.txt顧客売価9.NNsErrValue = False
        Me.txt顧客売価9.NNsExitCheck = True
        Me.txt顧客売価9.NnsFormat = "#,##0"
        Me.txt顧客売価9.NNsMaxByte = 9
        Me.txt顧客売価9.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価9.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価9.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価9.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価9.NNsNextFocus = True
        Me.txt顧客売価9.NNsOnlyChar = ""
        Me.txt顧客売価9.NNsSelAll = True
        Me.txt顧客売価9.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価9.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価9.TabIndex = 64
        Me.txt顧客売価9.Tag = "73"
        Me.txt顧客売価9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価9.Visible = False
        '
        'txt顧客売価10
        '
        Me.txt顧客売価10.AcceptsReturn = True
        Me.txt顧客売価10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価10.HideSelection = False
        Me.txt顧客売価10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価10.Location = New System.Drawing.Point(208, 296)
        Me.txt顧客売価10.MaxLength = 9
        Me.txt顧客売価10.Name = "txt顧客売価10"
        Me.txt顧客売価10.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価10.NNsDecimal = 2
        Me.txt顧客売価10.NNsDefault = "0"
        Me.txt顧客売価10.NNsErrValue = False
        Me.txt顧客売価10.NNsExitCheck = True
        Me.txt顧客売価10.NnsFormat = "#,##0"
        Me.txt顧客売価10.NNsMaxByte = 9
        Me.txt顧客売価10.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価10.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価10.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価10.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価10.NNsNextFocus = True
        Me.txt顧客売価10.NNsOnlyChar = ""
        Me.txt顧客売価10.NNsSelAll = True
        Me.txt顧客売価10.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価10.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価10.TabIndex = 63
        Me.txt顧客売価10.Tag = "73"
        Me.txt顧客売価10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価10.Visible = False
        '
        'txt顧客売価2
        '
        Me.txt顧客売価2.AcceptsReturn = True
        Me.txt顧客売価2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価2.HideSelection = False
        Me.txt顧客売価2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価2.Location = New System.Drawing.Point(208, 104)
        Me.txt顧客売価2.MaxLength = 9
        Me.txt顧客売価2.Name = "txt顧客売価2"
        Me.txt顧客売価2.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価2.NNsDecimal = 2
        Me.txt顧客売価2.NNsDefault = "0"
        Me.txt顧客売価2.NNsErrValue = False
        Me.txt顧客売価2.NNsExitCheck = True
        Me.txt顧客売価2.NnsFormat = "#,##0"
        Me.txt顧客売価2.NNsMaxByte = 9
        Me.txt顧客売価2.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価2.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価2.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価2.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価2.NNsNextFocus = True
        Me.txt顧客売価2.NNsOnlyChar = ""
        Me.txt顧客売価2.NNsSelAll = True
        Me.txt顧客売価2.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価2.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価2.TabIndex = 62
        Me.txt顧客売価2.Tag = "73"
        Me.txt顧客売価2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価2.Visible = False
        '
        'txt顧客売価1
        '
        Me.txt顧客売価1.AcceptsReturn = True
        Me.txt顧客売価1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客売価1.HideSelection = False
        Me.txt顧客売価1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客売価1.Location = New System.Drawing.Point(208, 80)
        Me.txt顧客売価1.MaxLength = 9
        Me.txt顧客売価1.Name = "txt顧客売価1"
        Me.txt顧客売価1.NNsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.isOther
        Me.txt顧客売価1.NNsDecimal = 2
        Me.txt顧客売価1.NNsDefault = "0"
        Me.txt顧客売価1.NNsErrValue = False
        Me.txt顧客売価1.NNsExitCheck = True
        Me.txt顧客売価1.NnsFormat = "#,##0"
        Me.txt顧客売価1.NNsMaxByte = 9
        Me.txt顧客売価1.NNsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt顧客売価1.NNsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客売価1.NNsMode = NnsTextBox.NnsTextBox.USE_MODE.isZero
        Me.txt顧客売価1.NNsMsg = "入力は 0-999999999 です。"
        Me.txt顧客売価1.NNsNextFocus = True
        Me.txt顧客売価1.NNsOnlyChar = ""
        Me.txt顧客売価1.NNsSelAll = True
        Me.txt顧客売価1.Nnsﾏｲﾅｽ = False
        Me.txt顧客売価1.Size = New System.Drawing.Size(126, 22)
        Me.txt顧客売価1.TabIndex = 61
        Me.txt顧客売価1.Tag = "73"
        Me.txt顧客売価1.Text = "0"
        Me.txt顧客売価1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客売価1.Visible = False
        '
        'FrmKey
        '
        Me.FrmKey.Controls.Add(Me.PicImage)
        Me.FrmKey.Controls.Add(Me.chkUseLabel)
        Me.FrmKey.Controls.Add(Me.lbl在庫数)
        Me.FrmKey.Controls.Add(Me.txt在庫数)
        Me.FrmKey.Controls.Add(Me.lblCopyTenpo)
        Me.FrmKey.Controls.Add(Me.lbl削除日)
        Me.FrmKey.Controls.Add(Me.lbl最終買上日)
        Me.FrmKey.Controls.Add(Me.lbl登録日)
        Me.FrmKey.Controls.Add(Me.txt削除日)
        Me.FrmKey.Controls.Add(Me.txt最終買上日)
        Me.FrmKey.Controls.Add(Me.txt登録日)
        Me.FrmKey.Controls.Add(Me.lbl商品コメント)
        Me.FrmKey.Controls.Add(Me.txt商品)
        Me.FrmKey.Controls.Add(Me.lbl商品)
        Me.FrmKey.Controls.Add(Me.lbl店舗名)
        Me.FrmKey.Controls.Add(Me.txt店舗)
        Me.FrmKey.Controls.Add(Me.lbl店舗)
        Me.FrmKey.Enabled = False
        Me.FrmKey.Location = New System.Drawing.Point(4, 88)
        Me.FrmKey.Name = "FrmKey"
        Me.FrmKey.Size = New System.Drawing.Size(1008, 92)
        Me.FrmKey.TabIndex = 1
        Me.FrmKey.TabStop = False
        '
        'PicImage
        '
        Me.PicImage.BackColor = System.Drawing.Color.Transparent
        Me.PicImage.Location = New System.Drawing.Point(926, 12)
        Me.PicImage.Name = "PicImage"
        Me.PicImage.Size = New System.Drawing.Size(68, 80)
        Me.PicImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicImage.TabIndex = 60
        Me.PicImage.TabStop = False
    End Sub

End Class
