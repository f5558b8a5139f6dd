Option Explicit On

Partial Public Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'txt税分類1_1_原価
        '
        Me.txt税分類1_1_原価.Name = "txt税分類1_1_原価"
        Me.txt税分類1_1_原価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税分類1_1_原価.NnsDecimal = 0
        Me.txt税分類1_1_原価.NnsDefault = "0"
        Me.txt税分類1_1_原価.NnsErrValue = False
        Me.txt税分類1_1_原価.NnsExitCheck = True
        Me.txt税分類1_1_原価.NnsFormat = ""
        Me.txt税分類1_1_原価.NnsMaxByte = 14
        Me.txt税分類1_1_原価.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt税分類1_1_原価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類1_1_原価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税分類1_1_原価.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt税分類1_1_原価.NnsNextFocus = True
        Me.txt税分類1_1_原価.NnsOnlyChar = ""
        Me.txt税分類1_1_原価.NnsSelAll = True
        Me.txt税分類1_1_原価.Nnsﾏｲﾅｽ = False
        Me.txt税分類1_1_原価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類1_1_原価.TabIndex = 426
        Me.txt税分類1_1_原価.Tag = "0"
        Me.txt税分類1_1_原価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税抜原価1
        '
        Me.lbl税抜原価1.BackColor = System.Drawing.Color.Transparent
        Me.lbl税抜原価1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜原価1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜原価1.Location = New System.Drawing.Point(874, 49)
        Me.lbl税抜原価1.Name = "lbl税抜原価1"
        Me.lbl税抜原価1.Size = New System.Drawing.Size(86, 39)
        Me.lbl税抜原価1.TabIndex = 425
        Me.lbl税抜原価1.Text = "原単価" & ControlChars.CrLf & "（税抜）"
        Me.lbl税抜原価1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込原価1
        '
        Me.lbl税込原価1.BackColor = System.Drawing.Color.Transparent
        Me.lbl税込原価1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込原価1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込原価1.Location = New System.Drawing.Point(786, 49)
        Me.lbl税込原価1.Name = "lbl税込原価1"
        Me.lbl税込原価1.Size = New System.Drawing.Size(86, 39)
        Me.lbl税込原価1.TabIndex = 424
        Me.lbl税込原価1.Text = "原単価" & ControlChars.CrLf & "（税込）"
        Me.lbl税込原価1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税抜原価1_1
        '
        Me.txt税抜原価1_1.AcceptsReturn = True
        Me.txt税抜原価1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜原価1_1.HideSelection = False
        Me.txt税抜原価1_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜原価1_1.Location = New System.Drawing.Point(874, 88)
        Me.txt税抜原価1_1.MaxLength = 16
        Me.txt税抜原価1_1.Name = "txt税抜原価1_1"
        Me.txt税抜原価1_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税抜原価1_1.NnsDecimal = 2
        Me.txt税抜原価1_1.NnsDefault = "0"
        Me.txt税抜原価1_1.NnsErrValue = False
        Me.txt税抜原価1_1.NnsExitCheck = True
        Me.txt税抜原価1_1.NnsFormat = "#,##0.00"
        Me.txt税抜原価1_1.NnsMaxByte = 11
        Me.txt税抜原価1_1.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税抜原価1_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜原価1_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税抜原価1_1.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税抜原価1_1.NnsNextFocus = True
        Me.txt税抜原価1_1.NnsOnlyChar = ""
        Me.txt税抜原価1_1.NnsSelAll = True
        Me.txt税抜原価1_1.Nnsﾏｲﾅｽ = False
        Me.txt税抜原価1_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜原価1_1.TabIndex = 422
        Me.txt税抜原価1_1.Tag = "37"
        Me.txt税抜原価1_1.Text = " "
        Me.txt税抜原価1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込原価1_1
        '
        Me.txt税込原価1_1.AcceptsReturn = True
        Me.txt税込原価1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込原価1_1.HideSelection = False
        Me.txt税込原価1_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込原価1_1.Location = New System.Drawing.Point(786, 88)
        Me.txt税込原価1_1.MaxLength = 16
        Me.txt税込原価1_1.Name = "txt税込原価1_1"
        Me.txt税込原価1_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税込原価1_1.NnsDecimal = 2
        Me.txt税込原価1_1.NnsDefault = "0"
        Me.txt税込原価1_1.NnsErrValue = False
        Me.txt税込原価1_1.NnsExitCheck = True
        Me.txt税込原価1_1.NnsFormat = "#,##0.00"
        Me.txt税込原価1_1.NnsMaxByte = 11
        Me.txt税込原価1_1.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税込原価1_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込原価1_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税込原価1_1.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税込原価1_1.NnsNextFocus = True
        Me.txt税込原価1_1.NnsOnlyChar = ""
        Me.txt税込原価1_1.NnsSelAll = True
        Me.txt税込原価1_1.Nnsﾏｲﾅｽ = False
        Me.txt税込原価1_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税込原価1_1.TabIndex = 423
        Me.txt税込原価1_1.Tag = "36"
        Me.txt税込原価1_1.Text = " "
        Me.txt税込原価1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税率1_1_売価
        '
        Me.lbl税率1_1_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率1_1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率1_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率1_1_売価.Location = New System.Drawing.Point(300, 88)
        Me.lbl税率1_1_売価.Name = "lbl税率1_1_売価"
        Me.lbl税率1_1_売価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率1_1_売価.TabIndex = 421
        Me.lbl税率1_1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称1_1_売価
        '
        Me.lbl税分類名称1_1_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称1_1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称1_1_売価.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl税分類名称1_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称1_1_売価.Location = New System.Drawing.Point(186, 88)
        Me.lbl税分類名称1_1_売価.Name = "lbl税分類名称1_1_売価"
        Me.lbl税分類名称1_1_売価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称1_1_売価.TabIndex = 420
        Me.lbl税分類名称1_1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税率1_売価
        '
        Me.lbl税率1_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税率1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税率1_売価.Location = New System.Drawing.Point(300, 49)
        Me.lbl税率1_売価.Name = "lbl税率1_売価"
        Me.lbl税率1_売価.Size = New System.Drawing.Size(59, 39)
        Me.lbl税率1_売価.TabIndex = 419
        Me.lbl税率1_売価.Text = "税率"
        Me.lbl税率1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税分類1_1_売価
        '
        Me.txt税分類1_1_売価.AcceptsReturn = True
        Me.txt税分類1_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類1_1_売価.HideSelection = False
        Me.txt税分類1_1_売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類1_1_売価.Location = New System.Drawing.Point(116, 88)
        Me.txt税分類1_1_売価.MaxLength = 14
        Me.txt税分類1_1_売価.Name = "txt税分類1_1_売価"
        Me.txt税分類1_1_売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税分類1_1_売価.NnsDecimal = 0
        Me.txt税分類1_1_売価.NnsDefault = "0"
        Me.txt税分類1_1_売価.NnsErrValue = False
        Me.txt税分類1_1_売価.NnsExitCheck = True
        Me.txt税分類1_1_売価.NnsFormat = ""
        Me.txt税分類1_1_売価.NnsMaxByte = 3
        Me.txt税分類1_1_売価.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt税分類1_1_売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類1_1_売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税分類1_1_売価.NnsMsg = "入力は 0-999 です。"
        Me.txt税分類1_1_売価.NnsNextFocus = True
        Me.txt税分類1_1_売価.NnsOnlyChar = ""
        Me.txt税分類1_1_売価.NnsSelAll = True
        Me.txt税分類1_1_売価.Nnsﾏｲﾅｽ = False
        Me.txt税分類1_1_売価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類1_1_売価.TabIndex = 412
        Me.txt税分類1_1_売価.Tag = "0"
        Me.txt税分類1_1_売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税分類名称1_売価
        '
        Me.lbl税分類名称1_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類名称1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類名称1_売価.Location = New System.Drawing.Point(186, 49)
        Me.lbl税分類名称1_売価.Name = "lbl税分類名称1_売価"
        Me.lbl税分類名称1_売価.Size = New System.Drawing.Size(112, 39)
        Me.lbl税分類名称1_売価.TabIndex = 418
        Me.lbl税分類名称1_売価.Text = "税分類名称"
        Me.lbl税分類名称1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類1_売価
        '
        Me.lbl税分類1_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類1_売価.Location = New System.Drawing.Point(116, 49)
        Me.lbl税分類1_売価.Name = "lbl税分類1_売価"
        Me.lbl税分類1_売価.Size = New System.Drawing.Size(68, 39)
        Me.lbl税分類1_売価.TabIndex = 417
        Me.lbl税分類1_売価.Text = "税分類コード"
        Me.lbl税分類1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税抜売単価1
        '
        Me.lbl税抜売単価1.BackColor = System.Drawing.Color.Transparent
        Me.lbl税抜売単価1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜売単価1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜売単価1.Location = New System.Drawing.Point(449, 49)
        Me.lbl税抜売単価1.Name = "lbl税抜売単価1"
        Me.lbl税抜売単価1.Size = New System.Drawing.Size(86, 39)
        Me.lbl税抜売単価1.TabIndex = 416
        Me.lbl税抜売単価1.Text = "売単価" & ControlChars.CrLf & "（税抜）"
        Me.lbl税抜売単価1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込売単価1
        '
        Me.lbl税込売単価1.BackColor = System.Drawing.Color.Transparent
        Me.lbl税込売単価1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込売単価1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込売単価1.Location = New System.Drawing.Point(361, 49)
        Me.lbl税込売単価1.Name = "lbl税込売単価1"
        Me.lbl税込売単価1.Size = New System.Drawing.Size(86, 39)
        Me.lbl税込売単価1.TabIndex = 415
        Me.lbl税込売単価1.Text = "売単価" & ControlChars.CrLf & "（税込）"
        Me.lbl税込売単価1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税抜売価1_1
        '
        Me.txt税抜売価1_1.AcceptsReturn = True
        Me.txt税抜売価1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売価1_1.HideSelection = False
        Me.txt税抜売価1_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売価1_1.Location = New System.Drawing.Point(449, 88)
        Me.txt税抜売価1_1.MaxLength = 16
        Me.txt税抜売価1_1.Name = "txt税抜売価1_1"
        Me.txt税抜売価1_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税抜売価1_1.NnsDecimal = 0
        Me.txt税抜売価1_1.NnsDefault = "0"
        Me.txt税抜売価1_1.NnsErrValue = False
        Me.txt税抜売価1_1.NnsExitCheck = True
        Me.txt税抜売価1_1.NnsFormat = "#,##0"
        Me.txt税抜売価1_1.NnsMaxByte = 9
        Me.txt税抜売価1_1.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜売価1_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜売価1_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税抜売価1_1.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売価1_1.NnsNextFocus = True
        Me.txt税抜売価1_1.NnsOnlyChar = ""
        Me.txt税抜売価1_1.NnsSelAll = True
        Me.txt税抜売価1_1.Nnsﾏｲﾅｽ = False
        Me.txt税抜売価1_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜売価1_1.TabIndex = 413
        Me.txt税抜売価1_1.Tag = ""
        Me.txt税抜売価1_1.Text = " "
        Me.txt税抜売価1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売価1_1
        '
        Me.txt税込売価1_1.AcceptsReturn = True
        Me.txt税込売価1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売価1_1.HideSelection = False
        Me.txt税込売価1_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売価1_1.Location = New System.Drawing.Point(361, 88)
        Me.txt税込売価1_1.MaxLength = 11
        Me.txt税込売価1_1.Name = "txt税込売価1_1"
        Me.txt税込売価1_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税込売価1_1.NnsDecimal = 0
        Me.txt税込売価1_1.NnsDefault = "0"
        Me.txt税込売価1_1.NnsErrValue = False
        Me.txt税込売価1_1.NnsExitCheck = True
        Me.txt税込売価1_1.NnsFormat = "#,##0"
        Me.txt税込売価1_1.NnsMaxByte = 9
        Me.txt税込売価1_1.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税込売価1_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込売価1_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税込売価1_1.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税込売価1_1.NnsNextFocus = True
        Me.txt税込売価1_1.NnsOnlyChar = ""
        Me.txt税込売価1_1.NnsSelAll = True
        Me.txt税込売価1_1.Nnsﾏｲﾅｽ = False
        Me.txt税込売価1_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税込売価1_1.TabIndex = 414
        Me.txt税込売価1_1.Tag = ""
        Me.txt税込売価1_1.Text = " "
        Me.txt税込売価1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入単品CD1
        '
        Me.txt仕入単品CD1.AcceptsReturn = True
        Me.txt仕入単品CD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入単品CD1.HideSelection = False
        Me.txt仕入単品CD1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入単品CD1.Location = New System.Drawing.Point(356, 25)
        Me.txt仕入単品CD1.MaxLength = 14
        Me.txt仕入単品CD1.Name = "txt仕入単品CD1"
        Me.txt仕入単品CD1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt仕入単品CD1.NnsDecimal = 0
        Me.txt仕入単品CD1.NnsDefault = "0"
        Me.txt仕入単品CD1.NnsErrValue = False
        Me.txt仕入単品CD1.NnsExitCheck = True
        Me.txt仕入単品CD1.NnsFormat = ""
        Me.txt仕入単品CD1.NnsMaxByte = 14
        Me.txt仕入単品CD1.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt仕入単品CD1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入単品CD1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt仕入単品CD1.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt仕入単品CD1.NnsNextFocus = True
        Me.txt仕入単品CD1.NnsOnlyChar = ""
        Me.txt仕入単品CD1.NnsSelAll = True
        Me.txt仕入単品CD1.Nnsﾏｲﾅｽ = False
        Me.txt仕入単品CD1.Size = New System.Drawing.Size(116, 22)
        Me.txt仕入単品CD1.TabIndex = 410
        Me.txt仕入単品CD1.Tag = "29"
        Me.txt仕入単品CD1.Text = "0"
        Me.txt仕入単品CD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl仕入単品CD
        '
        Me.lbl仕入単品CD.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入単品CD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入単品CD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入単品CD.Location = New System.Drawing.Point(356, 2)
        Me.lbl仕入単品CD.Name = "lbl仕入単品CD"
        Me.lbl仕入単品CD.Size = New System.Drawing.Size(116, 22)
        Me.lbl仕入単品CD.TabIndex = 411
        Me.lbl仕入単品CD.Text = "仕入単品ｺｰﾄﾞ"
        Me.lbl仕入単品CD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税率1_2_売価
        '
        Me.lbl税率1_2_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率1_2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率1_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率1_2_売価.Location = New System.Drawing.Point(300, 110)
        Me.lbl税率1_2_売価.Name = "lbl税率1_2_売価"
        Me.lbl税率1_2_売価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率1_2_売価.TabIndex = 409
        Me.lbl税率1_2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称1_2_売価
        '
        Me.lbl税分類名称1_2_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称1_2_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称1_2_売価.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lbl税分類名称1_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称1_2_売価.Location = New System.Drawing.Point(186, 110)
        Me.lbl税分類名称1_2_売価.Name = "lbl税分類名称1_2_売価"
        Me.lbl税分類名称1_2_売価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称1_2_売価.TabIndex = 408
        Me.lbl税分類名称1_2_売価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt税分類1_2_売価
        '
        Me.txt税分類1_2_売価.AcceptsReturn = True
        Me.txt税分類1_2_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類1_2_売価.HideSelection = False
        Me.txt税分類1_2_売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類1_2_売価.Location = New System.Drawing.Point(116, 110)
        Me.txt税分類1_2_売価.MaxLength = 14
        Me.txt税分類1_2_売価.Name = "txt税分類1_2_売価"
        Me.txt税分類1_2_売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税分類1_2_売価.NnsDecimal = 0
        Me.txt税分類1_2_売価.NnsDefault = "0"
        Me.txt税分類1_2_売価.NnsErrValue = False
        Me.txt税分類1_2_売価.NnsExitCheck = True
        Me.txt税分類1_2_売価.NnsFormat = ""
        Me.txt税分類1_2_売価.NnsMaxByte = 14
        Me.txt税分類1_2_売価.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt税分類1_2_売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類1_2_売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税分類1_2_売価.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt税分類1_2_売価.NnsNextFocus = True
        Me.txt税分類1_2_売価.NnsOnlyChar = ""
        Me.txt税分類1_2_売価.NnsSelAll = True
        Me.txt税分類1_2_売価.Nnsﾏｲﾅｽ = False
        Me.txt税分類1_2_売価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類1_2_売価.TabIndex = 405
        Me.txt税分類1_2_売価.Tag = "0"
        Me.txt税分類1_2_売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税抜売価1_2
        '
        Me.txt税抜売価1_2.AcceptsReturn = True
        Me.txt税抜売価1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売価1_2.HideSelection = False
        Me.txt税抜売価1_2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売価1_2.Location = New System.Drawing.Point(449, 110)
        Me.txt税抜売価1_2.MaxLength = 16
        Me.txt税抜売価1_2.Name = "txt税抜売価1_2"
        Me.txt税抜売価1_2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税抜売価1_2.NnsDecimal = 0
        Me.txt税抜売価1_2.NnsDefault = "0"
        Me.txt税抜売価1_2.NnsErrValue = False
        Me.txt税抜売価1_2.NnsExitCheck = True
        Me.txt税抜売価1_2.NnsFormat = "#,##0"
        Me.txt税抜売価1_2.NnsMaxByte = 9
        Me.txt税抜売価1_2.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜売価1_2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜売価1_2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税抜売価1_2.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売価1_2.NnsNextFocus = True
        Me.txt税抜売価1_2.NnsOnlyChar = ""
        Me.txt税抜売価1_2.NnsSelAll = True
        Me.txt税抜売価1_2.Nnsﾏｲﾅｽ = False
        Me.txt税抜売価1_2.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜売価1_2.TabIndex = 406
        Me.txt税抜売価1_2.Tag = "1059"
        Me.txt税抜売価1_2.Text = " "
        Me.txt税抜売価1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売価1_2
        '
        Me.txt税込売価1_2.AcceptsReturn = True
        Me.txt税込売価1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売価1_2.HideSelection = False
        Me.txt税込売価1_2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売価1_2.Location = New System.Drawing.Point(361, 110)
        Me.txt税込売価1_2.MaxLength = 11
        Me.txt税込売価1_2.Name = "txt税込売価1_2"
        Me.txt税込売価1_2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt税込売価1_2.NnsDecimal = 0
        Me.txt税込売価1_2.NnsDefault = "0"
        Me.txt税込売価1_2.NnsErrValue = False
        Me.txt税込売価1_2.NnsExitCheck = True
        Me.txt税込売価1_2.NnsFormat = "#,##0"
        Me.txt税込売価1_2.NnsMaxByte = 8
        Me.txt税込売価1_2.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt税込売価1_2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込売価1_2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt税込売価1_2.NnsMsg = "入力は 0-99999999 です。"
        Me.txt税込売価1_2.NnsNextFocus = True
        Me.txt税込売価1_2.NnsOnlyChar = ""
        Me.txt税込売価1_2.NnsSelAll = True
        Me.txt税込売価1_2.Nnsﾏｲﾅｽ = False
        Me.txt税込売価1_2.Size = New System.Drawing.Size(86, 22)
        Me.txt税込売価1_2.TabIndex = 407
        Me.txt税込売価1_2.Tag = ""
        Me.txt税込売価1_2.Text = " "
        Me.txt税込売価1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMkubnNm
        '
        Me.lblMkubnNm.BackColor = System.Drawing.Color.Transparent
        Me.lblMkubnNm.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMkubnNm.ForeColor = System.Drawing.Color.Gray
        Me.lblMkubnNm.Location = New System.Drawing.Point(186, 234)
        Me.lblMkubnNm.Name = "lblMkubnNm"
        Me.lblMkubnNm.Size = New System.Drawing.Size(102, 22)
        Me.lblMkubnNm.TabIndex = 141
        Me.lblMkubnNm.Text = "0=通常 1=ﾏｲﾅｽ"
        Me.lblMkubnNm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMkubnNm.Visible = False
        '
        'txtMkubn
        '
        Me.txtMkubn.AcceptsReturn = True
        Me.txtMkubn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMkubn.HideSelection = False
        Me.txtMkubn.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtMkubn.Location = New System.Drawing.Point(170, 234)
        Me.txtMkubn.MaxLength = 1
        Me.txtMkubn.Name = "txtMkubn"
        Me.txtMkubn.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txtMkubn.NnsDecimal = 0
        Me.txtMkubn.NnsDefault = ""
        Me.txtMkubn.NnsErrValue = False
        Me.txtMkubn.NnsExitCheck = True
        Me.txtMkubn.NnsFormat = ""
        Me.txtMkubn.NnsMaxByte = 1
        Me.txtMkubn.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtMkubn.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMkubn.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txtMkubn.NnsMsg = "入力は 0 です。"
        Me.txtMkubn.NnsNextFocus = True
        Me.txtMkubn.NnsOnlyChar = ""
        Me.txtMkubn.NnsSelAll = True
        Me.txtMkubn.Nnsﾏｲﾅｽ = False
        Me.txtMkubn.Size = New System.Drawing.Size(14, 22)
        Me.txtMkubn.TabIndex = 140
        Me.txtMkubn.Tag = "74"
        Me.txtMkubn.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMkubn.Visible = False
        '
        'lblMkubn
        '
        Me.lblMkubn.BackColor = System.Drawing.Color.Transparent
        Me.lblMkubn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMkubn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMkubn.Location = New System.Drawing.Point(42, 234)
        Me.lblMkubn.Name = "lblMkubn"
        Me.lblMkubn.Size = New System.Drawing.Size(130, 22)
        Me.lblMkubn.TabIndex = 142
        Me.lblMkubn.Text = "マイナス区分:"
        Me.lblMkubn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMkubn.Visible = False
        '
        'txt親商品
        '
        Me.txt親商品.AcceptsReturn = True
        Me.txt親商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt親商品.HideSelection = False
        Me.txt親商品.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt親商品.Location = New System.Drawing.Point(866, 235)
        Me.txt親商品.MaxLength = 14
        Me.txt親商品.Name = "txt親商品"
        Me.txt親商品.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt親商品.NnsDecimal = 0
        Me.txt親商品.NnsDefault = ""
        Me.txt親商品.NnsErrValue = False
        Me.txt親商品.NnsExitCheck = True
        Me.txt親商品.NnsFormat = ""
        Me.txt親商品.NnsMaxByte = 14
        Me.txt親商品.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt親商品.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt親商品.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt親商品.NnsMsg = "入力は 0-99999999999999 です。"
        Me.txt親商品.NnsNextFocus = True
        Me.txt親商品.NnsOnlyChar = ""
        Me.txt親商品.NnsSelAll = True
        Me.txt親商品.Nnsﾏｲﾅｽ = False
        Me.txt親商品.Size = New System.Drawing.Size(121, 22)
        Me.txt親商品.TabIndex = 128
        Me.txt親商品.Tag = "7"
        Me.txt親商品.Text = " "
        Me.txt親商品.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl親商品
        '
        Me.lbl親商品.BackColor = System.Drawing.Color.Transparent
        Me.lbl親商品.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl親商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl親商品.Location = New System.Drawing.Point(738, 235)
        Me.lbl親商品.Name = "lbl親商品"
        Me.lbl親商品.Size = New System.Drawing.Size(130, 22)
        Me.lbl親商品.TabIndex = 129
        Me.lbl親商品.Text = " "
        Me.lbl親商品.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt棚番号3
        '
        Me.txt棚番号3.AcceptsReturn = True
        Me.txt棚番号3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt棚番号3.HideSelection = False
        Me.txt棚番号3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt棚番号3.Location = New System.Drawing.Point(866, 210)
        Me.txt棚番号3.MaxLength = 8
        Me.txt棚番号3.Name = "txt棚番号3"
        Me.txt棚番号3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt棚番号3.NnsDecimal = 0
        Me.txt棚番号3.NnsDefault = ""
        Me.txt棚番号3.NnsErrValue = False
        Me.txt棚番号3.NnsExitCheck = True
        Me.txt棚番号3.NnsFormat = "0"
        Me.txt棚番号3.NnsMaxByte = 8
        Me.txt棚番号3.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt棚番号3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt棚番号3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt棚番号3.NnsMsg = "入力は 0-99999999 です。"
        Me.txt棚番号3.NnsNextFocus = True
        Me.txt棚番号3.NnsOnlyChar = ""
        Me.txt棚番号3.NnsSelAll = True
        Me.txt棚番号3.Nnsﾏｲﾅｽ = False
        Me.txt棚番号3.Size = New System.Drawing.Size(74, 22)
        Me.txt棚番号3.TabIndex = 126
        Me.txt棚番号3.TabStop = False
        Me.txt棚番号3.Tag = "14"
        Me.txt棚番号3.Text = " "
        Me.txt棚番号3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl棚番号3
        '
        Me.lbl棚番号3.BackColor = System.Drawing.Color.Transparent
        Me.lbl棚番号3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl棚番号3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl棚番号3.Location = New System.Drawing.Point(737, 210)
        Me.lbl棚番号3.Name = "lbl棚番号3"
        Me.lbl棚番号3.Size = New System.Drawing.Size(130, 22)
        Me.lbl棚番号3.TabIndex = 127
        Me.lbl棚番号3.Text = " "
        Me.lbl棚番号3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt棚番号2
        '
        Me.txt棚番号2.AcceptsReturn = True
        Me.txt棚番号2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt棚番号2.HideSelection = False
        Me.txt棚番号2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt棚番号2.Location = New System.Drawing.Point(866, 185)
        Me.txt棚番号2.MaxLength = 8
        Me.txt棚番号2.Name = "txt棚番号2"
        Me.txt棚番号2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt棚番号2.NnsDecimal = 0
        Me.txt棚番号2.NnsDefault = ""
        Me.txt棚番号2.NnsErrValue = False
        Me.txt棚番号2.NnsExitCheck = True
        Me.txt棚番号2.NnsFormat = "0"
        Me.txt棚番号2.NnsMaxByte = 8
        Me.txt棚番号2.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt棚番号2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt棚番号2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt棚番号2.NnsMsg = "入力は 0-99999999 です。"
        Me.txt棚番号2.NnsNextFocus = True
        Me.txt棚番号2.NnsOnlyChar = ""
        Me.txt棚番号2.NnsSelAll = True
        Me.txt棚番号2.Nnsﾏｲﾅｽ = False
        Me.txt棚番号2.Size = New System.Drawing.Size(74, 22)
        Me.txt棚番号2.TabIndex = 124
        Me.txt棚番号2.TabStop = False
        Me.txt棚番号2.Tag = "14"
        Me.txt棚番号2.Text = " "
        Me.txt棚番号2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl棚番号2
        '
        Me.lbl棚番号2.BackColor = System.Drawing.Color.Transparent
        Me.lbl棚番号2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl棚番号2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl棚番号2.Location = New System.Drawing.Point(737, 185)
        Me.lbl棚番号2.Name = "lbl棚番号2"
        Me.lbl棚番号2.Size = New System.Drawing.Size(130, 22)
        Me.lbl棚番号2.TabIndex = 125
        Me.lbl棚番号2.Text = " "
        Me.lbl棚番号2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt期日指定売価S
        '
        Me.txt期日指定売価S.AcceptsReturn = True
        Me.txt期日指定売価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt期日指定売価S.HideSelection = False
        Me.txt期日指定売価S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt期日指定売価S.Location = New System.Drawing.Point(866, 160)
        Me.txt期日指定売価S.Name = "txt期日指定売価S"
        Me.txt期日指定売価S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt期日指定売価S.NnsDecimal = 2
        Me.txt期日指定売価S.NnsDefault = ""
        Me.txt期日指定売価S.NnsErrValue = False
        Me.txt期日指定売価S.NnsExitCheck = True
        Me.txt期日指定売価S.NnsFormat = "#,##0.00"
        Me.txt期日指定売価S.NnsMaxByte = 11
        Me.txt期日指定売価S.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt期日指定売価S.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt期日指定売価S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt期日指定売価S.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt期日指定売価S.NnsNextFocus = True
        Me.txt期日指定売価S.NnsOnlyChar = ""
        Me.txt期日指定売価S.NnsSelAll = True
        Me.txt期日指定売価S.Nnsﾏｲﾅｽ = False
        Me.txt期日指定売価S.Size = New System.Drawing.Size(121, 22)
        Me.txt期日指定売価S.TabIndex = 122
        Me.txt期日指定売価S.TabStop = False
        Me.txt期日指定売価S.Tag = "14"
        Me.txt期日指定売価S.Text = " "
        Me.txt期日指定売価S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl期日指定売価S
        '
        Me.lbl期日指定売価S.BackColor = System.Drawing.Color.Transparent
        Me.lbl期日指定売価S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl期日指定売価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl期日指定売価S.Location = New System.Drawing.Point(737, 160)
        Me.lbl期日指定売価S.Name = "lbl期日指定売価S"
        Me.lbl期日指定売価S.Size = New System.Drawing.Size(130, 22)
        Me.lbl期日指定売価S.TabIndex = 123
        Me.lbl期日指定売価S.Text = " "
        Me.lbl期日指定売価S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt期日指定売価
        '
        Me.txt期日指定売価.AcceptsReturn = True
        Me.txt期日指定売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt期日指定売価.HideSelection = False
        Me.txt期日指定売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt期日指定売価.Location = New System.Drawing.Point(866, 135)
        Me.txt期日指定売価.Name = "txt期日指定売価"
        Me.txt期日指定売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt期日指定売価.NnsDecimal = 2
        Me.txt期日指定売価.NnsDefault = ""
        Me.txt期日指定売価.NnsErrValue = False
        Me.txt期日指定売価.NnsExitCheck = True
        Me.txt期日指定売価.NnsFormat = "#,##0.00"
        Me.txt期日指定売価.NnsMaxByte = 11
        Me.txt期日指定売価.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt期日指定売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt期日指定売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt期日指定売価.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt期日指定売価.NnsNextFocus = True
        Me.txt期日指定売価.NnsOnlyChar = ""
        Me.txt期日指定売価.NnsSelAll = True
        Me.txt期日指定売価.Nnsﾏｲﾅｽ = False
        Me.txt期日指定売価.Size = New System.Drawing.Size(121, 22)
        Me.txt期日指定売価.TabIndex = 120
        Me.txt期日指定売価.TabStop = False
        Me.txt期日指定売価.Tag = "14"
        Me.txt期日指定売価.Text = " "
        Me.txt期日指定売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl期日指定売価
        '
        Me.lbl期日指定売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl期日指定売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl期日指定売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl期日指定売価.Location = New System.Drawing.Point(737, 135)
        Me.lbl期日指定売価.Name = "lbl期日指定売価"
        Me.lbl期日指定売価.Size = New System.Drawing.Size(130, 22)
        Me.lbl期日指定売価.TabIndex = 121
        Me.lbl期日指定売価.Text = " "
        Me.lbl期日指定売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt予約売価S
        '
        Me.txt予約売価S.AcceptsReturn = True
        Me.txt予約売価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt予約売価S.HideSelection = False
        Me.txt予約売価S.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt予約売価S.Location = New System.Drawing.Point(866, 110)
        Me.txt予約売価S.Name = "txt予約売価S"
        Me.txt予約売価S.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt予約売価S.NnsDecimal = 2
        Me.txt予約売価S.NnsDefault = ""
        Me.txt予約売価S.NnsErrValue = False
        Me.txt予約売価S.NnsExitCheck = True
        Me.txt予約売価S.NnsFormat = "#,##0.00"
        Me.txt予約売価S.NnsMaxByte = 11
        Me.txt予約売価S.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt予約売価S.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt予約売価S.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.入力専用
        Me.txt予約売価S.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt予約売価S.NnsNextFocus = True
        Me.txt予約売価S.NnsOnlyChar = ""
        Me.txt予約売価S.NnsSelAll = True
        Me.txt予約売価S.Nnsﾏｲﾅｽ = False
        Me.txt予約売価S.Size = New System.Drawing.Size(121, 22)
        Me.txt予約売価S.TabIndex = 118
        Me.txt予約売価S.TabStop = False
        Me.txt予約売価S.Tag = "14"
        Me.txt予約売価S.Text = " "
        Me.txt予約売価S.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl予約売価S
        '
        Me.lbl予約売価S.BackColor = System.Drawing.Color.Transparent
        Me.lbl予約売価S.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl予約売価S.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl予約売価S.Location = New System.Drawing.Point(737, 110)
        Me.lbl予約売価S.Name = "lbl予約売価S"
        Me.lbl予約売価S.Size = New System.Drawing.Size(130, 22)
        Me.lbl予約売価S.TabIndex = 119
        Me.lbl予約売価S.Text = " "
        Me.lbl予約売価S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt予約売価
        '
        Me.txt予約売価.AcceptsReturn = True
        Me.txt予約売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt予約売価.HideSelection = False
        Me.txt予約売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt予約売価.Location = New System.Drawing.Point(866, 85)
        Me.txt予約売価.Name = "txt予約売価"
        Me.txt予約売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.数字のみ
        Me.txt予約売価.NnsDecimal = 2
        Me.txt予約売価.NnsDefault = ""
        Me.txt予約売価.NnsErrValue = False
        Me.txt予約売価.NnsExitCheck = True
        Me.txt予約売価.NnsFormat = "#,##0.00"
        Me.txt予約売価.NnsMaxByte = 11
        Me.txt予約売価.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})

    End Sub

End Class
