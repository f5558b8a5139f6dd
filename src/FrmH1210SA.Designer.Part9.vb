Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'txtサイズ
        '
        Me.txtサイズ.NnsErrValue = False
        Me.txtサイズ.NnsExitCheck = True
        Me.txtサイズ.NnsFormat = ""
        Me.txtサイズ.NnsMaxByte = 10
        Me.txtサイズ.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtサイズ.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtサイズ.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Any
        Me.txtサイズ.NnsMsg = "入力は半角10文字以内です。"
        Me.txtサイズ.NnsNextFocus = True
        Me.txtサイズ.NnsOnlyChar = ""
        Me.txtサイズ.NnsSelAll = True
        Me.txtサイズ.Nnsﾏｲﾅｽ = False
        Me.txtサイズ.Size = New System.Drawing.Size(87, 22)
        Me.txtサイズ.TabIndex = 127
        Me.txtサイズ.Tag = "69"
        '
        'txtカラー
        '
        Me.txtカラー.AcceptsReturn = True
        Me.txtカラー.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtカラー.HideSelection = False
        Me.txtカラー.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtカラー.Location = New System.Drawing.Point(178, 233)
        Me.txtカラー.MaxLength = 10
        Me.txtカラー.Name = "txtカラー"
        Me.txtカラー.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txtカラー.NnsDecimal = 0
        Me.txtカラー.NnsDefault = "0"
        Me.txtカラー.NnsErrValue = False
        Me.txtカラー.NnsExitCheck = True
        Me.txtカラー.NnsFormat = ""
        Me.txtカラー.NnsMaxByte = 10
        Me.txtカラー.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtカラー.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtカラー.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Any
        Me.txtカラー.NnsMsg = "入力は半角10文字以内です。"
        Me.txtカラー.NnsNextFocus = True
        Me.txtカラー.NnsOnlyChar = ""
        Me.txtカラー.NnsSelAll = True
        Me.txtカラー.Nnsﾏｲﾅｽ = False
        Me.txtカラー.Size = New System.Drawing.Size(87, 22)
        Me.txtカラー.TabIndex = 126
        Me.txtカラー.Tag = "68"
        '
        'txt品番
        '
        Me.txt品番.AcceptsReturn = True
        Me.txt品番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt品番.HideSelection = False
        Me.txt品番.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt品番.Location = New System.Drawing.Point(178, 211)
        Me.txt品番.MaxLength = 15
        Me.txt品番.Name = "txt品番"
        Me.txt品番.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt品番.NnsDecimal = 0
        Me.txt品番.NnsDefault = "0"
        Me.txt品番.NnsErrValue = False
        Me.txt品番.NnsExitCheck = True
        Me.txt品番.NnsFormat = ""
        Me.txt品番.NnsMaxByte = 15
        Me.txt品番.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt品番.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt品番.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Any
        Me.txt品番.NnsMsg = ""
        Me.txt品番.NnsNextFocus = True
        Me.txt品番.NnsOnlyChar = ""
        Me.txt品番.NnsSelAll = True
        Me.txt品番.Nnsﾏｲﾅｽ = False
        Me.txt品番.Size = New System.Drawing.Size(138, 22)
        Me.txt品番.TabIndex = 125
        Me.txt品番.Tag = "67"
        '
        'lblサイズ
        '
        Me.lblサイズ.BackColor = System.Drawing.Color.Transparent
        Me.lblサイズ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ.Location = New System.Drawing.Point(46, 256)
        Me.lblサイズ.Name = "lblサイズ"
        Me.lblサイズ.Size = New System.Drawing.Size(100, 22)
        Me.lblサイズ.TabIndex = 122
        Me.lblサイズ.Text = "サイズ:"
        Me.lblサイズ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblカラー
        '
        Me.lblカラー.BackColor = System.Drawing.Color.Transparent
        Me.lblカラー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラー.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラー.Location = New System.Drawing.Point(46, 234)
        Me.lblカラー.Name = "lblカラー"
        Me.lblカラー.Size = New System.Drawing.Size(100, 22)
        Me.lblカラー.TabIndex = 123
        Me.lblカラー.Text = "カラー:"
        Me.lblカラー.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl品番
        '
        Me.lbl品番.BackColor = System.Drawing.Color.Transparent
        Me.lbl品番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番.Location = New System.Drawing.Point(46, 212)
        Me.lbl品番.Name = "lbl品番"
        Me.lbl品番.Size = New System.Drawing.Size(100, 22)
        Me.lbl品番.TabIndex = 124
        Me.lbl品番.Text = "品番:"
        Me.lbl品番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGAZOU
        '
        Me.txtGAZOU.AcceptsReturn = True
        Me.txtGAZOU.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGAZOU.HideSelection = False
        Me.txtGAZOU.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGAZOU.Location = New System.Drawing.Point(742, 390)
        Me.txtGAZOU.MaxLength = 50
        Me.txtGAZOU.Name = "txtGAZOU"
        Me.txtGAZOU.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txtGAZOU.NnsDecimal = 0
        Me.txtGAZOU.NnsDefault = ""
        Me.txtGAZOU.NnsErrValue = False
        Me.txtGAZOU.NnsExitCheck = True
        Me.txtGAZOU.NnsFormat = ""
        Me.txtGAZOU.NnsMaxByte = 30
        Me.txtGAZOU.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGAZOU.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGAZOU.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Any
        Me.txtGAZOU.NnsMsg = "入力は半角30文字以内です。"
        Me.txtGAZOU.NnsNextFocus = True
        Me.txtGAZOU.NnsOnlyChar = ""
        Me.txtGAZOU.NnsSelAll = True
        Me.txtGAZOU.Nnsﾏｲﾅｽ = False
        Me.txtGAZOU.Size = New System.Drawing.Size(253, 22)
        Me.txtGAZOU.TabIndex = 118
        Me.txtGAZOU.Tag = "8"
        '
        'txtメモ
        '
        Me.txtメモ.AcceptsReturn = True
        Me.txtメモ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメモ.HideSelection = False
        Me.txtメモ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtメモ.Location = New System.Drawing.Point(166, 39)
        Me.txtメモ.MaxLength = 50
        Me.txtメモ.Name = "txtメモ"
        Me.txtメモ.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txtメモ.NnsDecimal = 0
        Me.txtメモ.NnsDefault = ""
        Me.txtメモ.NnsErrValue = False
        Me.txtメモ.NnsExitCheck = True
        Me.txtメモ.NnsFormat = ""
        Me.txtメモ.NnsMaxByte = 50
        Me.txtメモ.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメモ.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメモ.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Any
        Me.txtメモ.NnsMsg = "入力は半角50文字以内です。"
        Me.txtメモ.NnsNextFocus = True
        Me.txtメモ.NnsOnlyChar = ""
        Me.txtメモ.NnsSelAll = True
        Me.txtメモ.Nnsﾏｲﾅｽ = False
        Me.txtメモ.Size = New System.Drawing.Size(408, 22)
        Me.txtメモ.TabIndex = 118
        Me.txtメモ.Tag = "8"
        '
        'lblGAZOU
        '
        Me.lblGAZOU.BackColor = System.Drawing.Color.Transparent
        Me.lblGAZOU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGAZOU.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGAZOU.Location = New System.Drawing.Point(584, 390)
        Me.lblGAZOU.Name = "lblGAZOU"
        Me.lblGAZOU.Size = New System.Drawing.Size(152, 22)
        Me.lblGAZOU.TabIndex = 117
        Me.lblGAZOU.Text = "画像ファイル名:"
        Me.lblGAZOU.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblメモ
        '
        Me.lblメモ.BackColor = System.Drawing.Color.Transparent
        Me.lblメモ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメモ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメモ.Location = New System.Drawing.Point(58, 39)
        Me.lblメモ.Name = "lblメモ"
        Me.lblメモ.Size = New System.Drawing.Size(100, 22)
        Me.lblメモ.TabIndex = 117
        Me.lblメモ.Text = "メモ:"
        Me.lblメモ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl単位名
        '
        Me.lbl単位名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl単位名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl単位名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl単位名.Location = New System.Drawing.Point(192, 160)
        Me.lbl単位名.Name = "lbl単位名"
        Me.lbl単位名.Size = New System.Drawing.Size(117, 22)
        Me.lbl単位名.TabIndex = 105
        Me.lbl単位名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl企画コード名6
        '
        Me.lbl企画コード名6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl企画コード名6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード名6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード名6.Location = New System.Drawing.Point(537, 327)
        Me.lbl企画コード名6.Name = "lbl企画コード名6"
        Me.lbl企画コード名6.Size = New System.Drawing.Size(120, 22)
        Me.lbl企画コード名6.TabIndex = 116
        Me.lbl企画コード名6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl企画コード名5
        '
        Me.lbl企画コード名5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl企画コード名5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード名5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード名5.Location = New System.Drawing.Point(537, 296)
        Me.lbl企画コード名5.Name = "lbl企画コード名5"
        Me.lbl企画コード名5.Size = New System.Drawing.Size(120, 22)
        Me.lbl企画コード名5.TabIndex = 116
        Me.lbl企画コード名5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl企画コード名4
        '
        Me.lbl企画コード名4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl企画コード名4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード名4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード名4.Location = New System.Drawing.Point(537, 264)
        Me.lbl企画コード名4.Name = "lbl企画コード名4"
        Me.lbl企画コード名4.Size = New System.Drawing.Size(120, 22)
        Me.lbl企画コード名4.TabIndex = 116
        Me.lbl企画コード名4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl企画コード名3
        '
        Me.lbl企画コード名3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl企画コード名3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード名3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード名3.Location = New System.Drawing.Point(537, 232)
        Me.lbl企画コード名3.Name = "lbl企画コード名3"
        Me.lbl企画コード名3.Size = New System.Drawing.Size(120, 22)
        Me.lbl企画コード名3.TabIndex = 116
        Me.lbl企画コード名3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl企画コード名2
        '
        Me.lbl企画コード名2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl企画コード名2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード名2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード名2.Location = New System.Drawing.Point(537, 201)
        Me.lbl企画コード名2.Name = "lbl企画コード名2"
        Me.lbl企画コード名2.Size = New System.Drawing.Size(120, 22)
        Me.lbl企画コード名2.TabIndex = 116
        Me.lbl企画コード名2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl企画コード名1
        '
        Me.lbl企画コード名1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl企画コード名1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl企画コード名1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl企画コード名1.Location = New System.Drawing.Point(537, 168)
        Me.lbl企画コード名1.Name = "lbl企画コード名1"
        Me.lbl企画コード名1.Size = New System.Drawing.Size(120, 22)
        Me.lbl企画コード名1.TabIndex = 116
        Me.lbl企画コード名1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl酒級名
        '
        Me.lbl酒級名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl酒級名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl酒級名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl酒級名.Location = New System.Drawing.Point(190, 60)
        Me.lbl酒級名.Name = "lbl酒級名"
        Me.lbl酒級名.Size = New System.Drawing.Size(117, 22)
        Me.lbl酒級名.TabIndex = 116
        Me.lbl酒級名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt単位
        '
        Me.txt単位.AcceptsReturn = True
        Me.txt単位.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt単位.HideSelection = False
        Me.txt単位.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt単位.Location = New System.Drawing.Point(166, 161)
        Me.txt単位.MaxLength = 2
        Me.txt単位.Name = "txt単位"
        Me.txt単位.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt単位.NnsDecimal = 0
        Me.txt単位.NnsDefault = "0"
        Me.txt単位.NnsErrValue = False
        Me.txt単位.NnsExitCheck = True
        Me.txt単位.NnsFormat = ""
        Me.txt単位.NnsMaxByte = 2
        Me.txt単位.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt単位.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt単位.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Integer
        Me.txt単位.NnsMsg = "入力は 0-99 です。"
        Me.txt単位.NnsNextFocus = True
        Me.txt単位.NnsOnlyChar = ""
        Me.txt単位.NnsSelAll = True
        Me.txt単位.Nnsﾏｲﾅｽ = False
        Me.txt単位.Size = New System.Drawing.Size(22, 22)
        Me.txt単位.TabIndex = 115
        Me.txt単位.Tag = "25"
        Me.txt単位.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt入り数
        '
        Me.txt入り数.AcceptsReturn = True
        Me.txt入り数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt入り数.HideSelection = False
        Me.txt入り数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt入り数.Location = New System.Drawing.Point(166, 132)
        Me.txt入り数.MaxLength = 14
        Me.txt入り数.Name = "txt入り数"
        Me.txt入り数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt入り数.NnsDecimal = 2
        Me.txt入り数.NnsDefault = "0"
        Me.txt入り数.NnsErrValue = False
        Me.txt入り数.NnsExitCheck = True
        Me.txt入り数.NnsFormat = "#,##0.00"
        Me.txt入り数.NnsMaxByte = 11
        Me.txt入り数.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt入り数.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt入り数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Integer
        Me.txt入り数.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt入り数.NnsNextFocus = True
        Me.txt入り数.NnsOnlyChar = ""
        Me.txt入り数.NnsSelAll = True
        Me.txt入り数.Nnsﾏｲﾅｽ = False
        Me.txt入り数.Size = New System.Drawing.Size(103, 22)
        Me.txt入り数.TabIndex = 113
        Me.txt入り数.Tag = "24"
        Me.txt入り数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt容量
        '
        Me.txt容量.AcceptsReturn = True
        Me.txt容量.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt容量.HideSelection = False
        Me.txt容量.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt容量.Location = New System.Drawing.Point(166, 110)
        Me.txt容量.MaxLength = 8
        Me.txt容量.Name = "txt容量"
        Me.txt容量.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt容量.NnsDecimal = 2
        Me.txt容量.NnsDefault = "0"
        Me.txt容量.NnsErrValue = False
        Me.txt容量.NnsExitCheck = True
        Me.txt容量.NnsFormat = "#####0.00"
        Me.txt容量.NnsMaxByte = 8
        Me.txt容量.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 131072})
        Me.txt容量.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt容量.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Integer
        Me.txt容量.NnsMsg = "入力は 0-999999.99 です。"
        Me.txt容量.NnsNextFocus = True
        Me.txt容量.NnsOnlyChar = ""
        Me.txt容量.NnsSelAll = True
        Me.txt容量.Nnsﾏｲﾅｽ = False
        Me.txt容量.Size = New System.Drawing.Size(79, 22)
        Me.txt容量.TabIndex = 112
        Me.txt容量.Tag = "23"
        Me.txt容量.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt度数
        '
        Me.txt度数.AcceptsReturn = True
        Me.txt度数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt度数.HideSelection = False
        Me.txt度数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt度数.Location = New System.Drawing.Point(166, 84)
        Me.txt度数.MaxLength = 5
        Me.txt度数.Name = "txt度数"
        Me.txt度数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt度数.NnsDecimal = 2
        Me.txt度数.NnsDefault = "0"
        Me.txt度数.NnsErrValue = False
        Me.txt度数.NnsExitCheck = True
        Me.txt度数.NnsFormat = "#0.00"
        Me.txt度数.NnsMaxByte = 4
        Me.txt度数.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txt度数.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt度数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Integer
        Me.txt度数.NnsMsg = "入力は 0-99.99 です。"
        Me.txt度数.NnsNextFocus = True
        Me.txt度数.NnsOnlyChar = ""
        Me.txt度数.NnsSelAll = True
        Me.txt度数.Nnsﾏｲﾅｽ = False
        Me.txt度数.Size = New System.Drawing.Size(46, 22)
        Me.txt度数.TabIndex = 110
        Me.txt度数.Tag = "22"
        Me.txt度数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt酒級
        '
        Me.txt酒級.AcceptsReturn = True
        Me.txt酒級.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt酒級.HideSelection = False
        Me.txt酒級.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt酒級.Location = New System.Drawing.Point(164, 61)
        Me.txt酒級.MaxLength = 2
        Me.txt酒級.Name = "txt酒級"
        Me.txt酒級.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt酒級.NnsDecimal = 0
        Me.txt酒級.NnsDefault = "0"
        Me.txt酒級.NnsErrValue = False
        Me.txt酒級.NnsExitCheck = True
        Me.txt酒級.NnsFormat = ""
        Me.txt酒級.NnsMaxByte = 2
        Me.txt酒級.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt酒級.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt酒級.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Integer
        Me.txt酒級.NnsMsg = "入力は 0-99 です。"
        Me.txt酒級.NnsNextFocus = True
        Me.txt酒級.NnsOnlyChar = ""
        Me.txt酒級.NnsSelAll = True
        Me.txt酒級.Nnsﾏｲﾅｽ = False
        Me.txt酒級.Size = New System.Drawing.Size(22, 22)
        Me.txt酒級.TabIndex = 107
        Me.txt酒級.Tag = "21"
        Me.txt酒級.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl単位
        '
        Me.lbl単位.BackColor = System.Drawing.Color.Transparent
        Me.lbl単位.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl単位.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl単位.Location = New System.Drawing.Point(61, 161)
        Me.lbl単位.Name = "lbl単位"
        Me.lbl単位.Size = New System.Drawing.Size(100, 22)
        Me.lbl単位.TabIndex = 114
        Me.lbl単位.Text = "単位:"
        Me.lbl単位.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl入り数
        '
        Me.lbl入り数.BackColor = System.Drawing.Color.Transparent
        Me.lbl入り数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl入り数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl入り数.Location = New System.Drawing.Point(61, 132)
        Me.lbl入り数.Name = "lbl入り数"
        Me.lbl入り数.Size = New System.Drawing.Size(100, 22)
        Me.lbl入り数.TabIndex = 111
        Me.lbl入り数.Text = "入り数:"
        Me.lbl入り数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl容量
        '
        Me.lbl容量.BackColor = System.Drawing.Color.Transparent
        Me.lbl容量.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl容量.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl容量.Location = New System.Drawing.Point(61, 110)
        Me.lbl容量.Name = "lbl容量"
        Me.lbl容量.Size = New System.Drawing.Size(100, 22)
        Me.lbl容量.TabIndex = 106
        Me.lbl容量.Text = "容量:"
        Me.lbl容量.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl度数
        '
        Me.lbl度数.BackColor = System.Drawing.Color.Transparent
        Me.lbl度数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl度数.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl度数.Location = New System.Drawing.Point(61, 84)
        Me.lbl度数.Name = "lbl度数"
        Me.lbl度数.Size = New System.Drawing.Size(100, 22)
        Me.lbl度数.TabIndex = 108
        Me.lbl度数.Text = "度数:"
        Me.lbl度数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl酒級
        '
        Me.lbl酒級.BackColor = System.Drawing.Color.Transparent
        Me.lbl酒級.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl酒級.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl酒級.Location = New System.Drawing.Point(59, 61)
        Me.lbl酒級.Name = "lbl酒級"
        Me.lbl酒級.Size = New System.Drawing.Size(100, 22)
        Me.lbl酒級.TabIndex = 109
        Me.lbl酒級.Text = "酒級:"
        Me.lbl酒級.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt締切日
        '
        Me.txt締切日.AcceptsReturn = True
        Me.txt締切日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt締切日.HideSelection = False
        Me.txt締切日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt締切日.Location = New System.Drawing.Point(840, 332)
        Me.txt締切日.MaxLength = 16
        Me.txt締切日.Name = "txt締切日"
        Me.txt締切日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt締切日.NnsDecimal = 0
        Me.txt締切日.NnsDefault = "0"
        Me.txt締切日.NnsErrValue = False
        Me.txt締切日.NnsExitCheck = True
        Me.txt締切日.NnsFormat = "0000/00/00"
        Me.txt締切日.NnsMaxByte = 10
        Me.txt締切日.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt締切日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt締切日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Date
        Me.txt締切日.NnsMsg = "入力は 日付 です。"
        Me.txt締切日.NnsNextFocus = True
        Me.txt締切日.NnsOnlyChar = ""
        Me.txt締切日.NnsSelAll = True
        Me.txt締切日.Nnsﾏｲﾅｽ = False
        Me.txt締切日.Size = New System.Drawing.Size(126, 22)
        Me.txt締切日.TabIndex = 104
        Me.txt締切日.Tag = "73"
        Me.txt締切日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl締切日
        '
        Me.lbl締切日.BackColor = System.Drawing.Color.Transparent
        Me.lbl締切日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl締切日.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl締切日.Location = New System.Drawing.Point(682, 332)
        Me.lbl締切日.Name = "lbl締切日"
        Me.lbl締切日.Size = New System.Drawing.Size(152, 22)
        Me.lbl締切日.TabIndex = 103
        Me.lbl締切日.Text = "決済日付"
        Me.lbl締切日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt発売日
        '
        Me.txt発売日.AcceptsReturn = True
        Me.txt発売日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発売日.HideSelection = False
        Me.txt発売日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt発売日.Location = New System.Drawing.Point(840, 308)
        Me.txt発売日.MaxLength = 16
        Me.txt発売日.Name = "txt発売日"
        Me.txt発売日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt発売日.NnsDecimal = 0
        Me.txt発売日.NnsDefault = "0"
        Me.txt発売日.NnsErrValue = False
        Me.txt発売日.NnsExitCheck = True
        Me.txt発売日.NnsFormat = "0000/00/00"
        Me.txt発売日.NnsMaxByte = 10
        Me.txt発売日.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt発売日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt発売日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Date
        Me.txt発売日.NnsMsg = "入力は 日付 です。"
        Me.txt発売日.NnsNextFocus = True
        Me.txt発売日.NnsOnlyChar = ""
        Me.txt発売日.NnsSelAll = True
        Me.txt発売日.Nnsﾏｲﾅｽ = False
        Me.txt発売日.Size = New System.Drawing.Size(126, 22)
        Me.txt発売日.TabIndex = 102
        Me.txt発売日.Tag = "73"
        Me.txt発売日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl発売日
        '
        Me.lbl発売日.BackColor = System.Drawing.Color.Transparent
        Me.lbl発売日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発売日.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発売日.Location = New System.Drawing.Point(682, 308)
        Me.lbl発売日.Name = "lbl発売日"
        Me.lbl発売日.Size = New System.Drawing.Size(152, 22)
        Me.lbl発売日.TabIndex = 101
        Me.lbl発売日.Text = "発売日"
        Me.lbl発売日.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt決済日付
        '
        Me.txt決済日付.AcceptsReturn = True
        Me.txt決済日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt決済日付.HideSelection = False
        Me.txt決済日付.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt決済日付.Location = New System.Drawing.Point(840, 284)
        Me.txt決済日付.MaxLength = 16
        Me.txt決済日付.Name = "txt決済日付"
        Me.txt決済日付.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt決済日付.NnsDecimal = 0
        Me.txt決済日付.NnsDefault = "0"
        Me.txt決済日付.NnsErrValue = False
        Me.txt決済日付.NnsExitCheck = True
        Me.txt決済日付.NnsFormat = "0000/00/00"
        Me.txt決済日付.NnsMaxByte = 10
        Me.txt決済日付.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt決済日付.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt決済日付.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Date
        Me.txt決済日付.NnsMsg = "入力は 日付 です。"
        Me.txt決済日付.NnsNextFocus = True
        Me.txt決済日付.NnsOnlyChar = ""
        Me.txt決済日付.NnsSelAll = True
        Me.txt決済日付.Nnsﾏｲﾅｽ = False
        Me.txt決済日付.Size = New System.Drawing.Size(126, 22)
        Me.txt決済日付.TabIndex = 100
        Me.txt決済日付.Tag = "73"
        Me.txt決済日付.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl決済日付
        '
        Me.lbl決済日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl決済日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl決済日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl決済日付.Location = New System.Drawing.Point(682, 284)
        Me.lbl決済日付.Name = "lbl決済日付"
        Me.lbl決済日付.Size = New System.Drawing.Size(152, 22)
        Me.lbl決済日付.TabIndex = 99
        Me.lbl決済日付.Text = "決済日付"
        Me.lbl決済日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl値引対象１コメント
        '
        Me.lbl値引対象１コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl値引対象１コメント.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl値引対象１コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl値引対象１コメント.Location = New System.Drawing.Point(512, 60)
        Me.lbl値引対象１コメント.Name = "lbl値引対象１コメント"
        Me.lbl値引対象１コメント.Size = New System.Drawing.Size(157, 22)
        Me.lbl値引対象１コメント.TabIndex = 98
        Me.lbl値引対象１コメント.Text = "0-ポイント対象外　1-デフォルト"
        Me.lbl値引対象１コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt最終仕入
        '
        Me.txt最終仕入.AcceptsReturn = True
        Me.txt最終仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最終仕入.HideSelection = False
        Me.txt最終仕入.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最終仕入.Location = New System.Drawing.Point(840, 256)
        Me.txt最終仕入.MaxLength = 16
        Me.txt最終仕入.Name = "txt最終仕入"
        Me.txt最終仕入.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt最終仕入.NnsDecimal = 0
        Me.txt最終仕入.NnsDefault = "0"
        Me.txt最終仕入.NnsErrValue = False
        Me.txt最終仕入.NnsExitCheck = True
        Me.txt最終仕入.NnsFormat = "0000/00/00"
        Me.txt最終仕入.NnsMaxByte = 10
        Me.txt最終仕入.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt最終仕入.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt最終仕入.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Date
        Me.txt最終仕入.NnsMsg = "入力は 日付 です。"
        Me.txt最終仕入.NnsNextFocus = True
        Me.txt最終仕入.NnsOnlyChar = ""
        Me.txt最終仕入.NnsSelAll = True
        Me.txt最終仕入.Nnsﾏｲﾅｽ = False
        Me.txt最終仕入.Size = New System.Drawing.Size(126, 22)
        Me.txt最終仕入.TabIndex = 97
        Me.txt最終仕入.Tag = "73"
        Me.txt最終仕入.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl最終仕入
        '
        Me.lbl最終仕入.BackColor = System.Drawing.Color.Transparent
        Me.lbl最終仕入.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最終仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最終仕入.Location = New System.Drawing.Point(682, 256)
        Me.lbl最終仕入.Name = "lbl最終仕入"
        Me.lbl最終仕入.Size = New System.Drawing.Size(152, 22)
        Me.lbl最終仕入.TabIndex = 96
        Me.lbl最終仕入.Text = "最終仕入日"
        Me.lbl最終仕入.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt最初仕入
        '
        Me.txt最初仕入.AcceptsReturn = True
        Me.txt最初仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最初仕入.HideSelection = False
        Me.txt最初仕入.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最初仕入.Location = New System.Drawing.Point(840, 228)
        Me.txt最初仕入.MaxLength = 16
        Me.txt最初仕入.Name = "txt最初仕入"
        Me.txt最初仕入.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt最初仕入.NnsDecimal = 0
        Me.txt最初仕入.NnsDefault = "0"
        Me.txt最初仕入.NnsErrValue = False
        Me.txt最初仕入.NnsExitCheck = True
        Me.txt最初仕入.NnsFormat = "0000/00/00"
        Me.txt最初仕入.NnsMaxByte = 10
        Me.txt最初仕入.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt最初仕入.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt最初仕入.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Date
        Me.txt最初仕入.NnsMsg = "入力は 日付 です。"
        Me.txt最初仕入.NnsNextFocus = True
        Me.txt最初仕入.NnsOnlyChar = ""
        Me.txt最初仕入.NnsSelAll = True
        Me.txt最初仕入.Nnsﾏｲﾅｽ = False
        Me.txt最初仕入.Size = New System.Drawing.Size(126, 22)
        Me.txt最初仕入.TabIndex = 95
        Me.txt最初仕入.Tag = "73"
        Me.txt最初仕入.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl最初仕入
        '
        Me.lbl最初仕入.BackColor = System.Drawing.Color.Transparent
        Me.lbl最初仕入.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最初仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最初仕入.Location = New System.Drawing.Point(682, 228)
        Me.lbl最初仕入.Name = "lbl最初仕入"
        Me.lbl最初仕入.Size = New System.Drawing.Size(152, 22)
        Me.lbl最初仕入.TabIndex = 94
        Me.lbl最初仕入.Text = "最初仕入日"
        Me.lbl最初仕入.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt原価
        '
        Me.txt原価.AcceptsReturn = True
        Me.txt原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt原価.HideSelection = False
        Me.txt原価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt原価.Location = New System.Drawing.Point(624, 370)
        Me.txt原価.Name = "txt原価"
        Me.txt原価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt原価.NnsDecimal = 0
        Me.txt原価.NnsDefault = "0"
        Me.txt原価.NnsErrValue = False
        Me.txt原価.NnsExitCheck = True
        Me.txt原価.NnsFormat = "#,##0"
        Me.txt原価.NnsMaxByte = 9
        Me.txt原価.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt原価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt原価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Integer
        Me.txt原価.NnsMsg = "入力は 0-999999999 です。"
        Me.txt原価.NnsNextFocus = True
        Me.txt原価.NnsOnlyChar = ""
        Me.txt原価.NnsSelAll = True
        Me.txt原価.Nnsﾏｲﾅｽ = False
        Me.txt原価.Size = New System.Drawing.Size(126, 22)
        Me.txt原価.TabIndex = 93
        Me.txt原価.Tag = "13"
        Me.txt原価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl原価
        '
        Me.lbl原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl原価.Location = New System.Drawing.Point(472, 372)
        Me.lbl原価.Name = "lbl原価"
        Me.lbl原価.Size = New System.Drawing.Size(152, 22)
        Me.lbl原価.TabIndex = 92
        Me.lbl原価.Text = "原価:"
        Me.lbl原価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl品番区分名２
        '
        Me.lbl品番区分名２.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl品番区分名２.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番区分名２.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番区分名２.Location = New System.Drawing.Point(878, 198)
        Me.lbl品番区分名２.Name = "lbl品番区分名２"
        Me.lbl品番区分名２.Size = New System.Drawing.Size(120, 22)
        Me.lbl品番区分名２.TabIndex = 91
        Me.lbl品番区分名２.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl品番区分名1
        '
        Me.lbl品番区分名1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl品番区分名1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番区分名1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番区分名1.Location = New System.Drawing.Point(878, 164)
        Me.lbl品番区分名1.Name = "lbl品番区分名1"
        Me.lbl品番区分名1.Size = New System.Drawing.Size(120, 22)
        Me.lbl品番区分名1.TabIndex = 90
        Me.lbl品番区分名1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt品番区分2
        '
        Me.txt品番区分2.AcceptsReturn = True
        Me.txt品番区分2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt品番区分2.HideSelection = False
        Me.txt品番区分2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt品番区分2.Location = New System.Drawing.Point(838, 198)
        Me.txt品番区分2.MaxLength = 3
        Me.txt品番区分2.Name = "txt品番区分2"
        Me.txt品番区分2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NO_CHAR
        Me.txt品番区分2.NnsDecimal = 0
        Me.txt品番区分2.NnsDefault = "0"
        Me.txt品番区分2.NnsErrValue = False
        Me.txt品番区分2.NnsExitCheck = True
        Me.txt品番区分2.NnsFormat = ""
        Me.txt品番区分2.NnsMaxByte = 3
        Me.txt品番区分2.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt品番区分2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt品番区分2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.F_Integer
        Me.txt品番区分2.NnsMsg = "入力は 0-999 です。"
        Me.txt品番区分2.NnsNextFocus = True
        Me.txt品番区分2.NnsOnlyChar = ""
        Me.txt品番区分2.NnsSelAll = True
        Me.txt品番区分2.Nnsﾏｲﾅｽ = False
        Me.txt品番区分2.Size = New System.Drawing.Size(34, 22)
        Me.txt品番区分2.TabIndex = 86
        Me.txt品番区分2.Tag = "72"
        Me.txt品番区分2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt品番区分1
        '
        Me.txt品番区分1.AcceptsReturn = True
    End Sub

End Class
