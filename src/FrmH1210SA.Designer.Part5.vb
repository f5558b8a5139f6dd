Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.txtクラス.HideSelection = False
        Me.txtクラス.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtクラス.Location = New System.Drawing.Point(171, 110)
        Me.txtクラス.MaxLength = 4
        Me.txtクラス.Name = "txtクラス"
        Me.txtクラス.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txtクラス.NnsDecimal = 0
        Me.txtクラス.NnsDefault = "0"
        Me.txtクラス.NnsErrValue = False
        Me.txtクラス.NnsExitCheck = True
        Me.txtクラス.NnsFormat = ""
        Me.txtクラス.NnsMaxByte = 4
        Me.txtクラス.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtクラス.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtクラス.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txtクラス.NnsMsg = "入力は 0-9999 です。"
        Me.txtクラス.NnsNextFocus = True
        Me.txtクラス.NnsOnlyChar = ""
        Me.txtクラス.NnsSelAll = True
        Me.txtクラス.Nnsﾏｲﾅｽ = False
        Me.txtクラス.Size = New System.Drawing.Size(40, 22)
        Me.txtクラス.TabIndex = 6
        Me.txtクラス.Tag = "10"
        Me.txtクラス.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtカナ
        '
        Me.txtカナ.AcceptsReturn = True
        Me.txtカナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtカナ.HideSelection = False
        Me.txtカナ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtカナ.Location = New System.Drawing.Point(171, 60)
        Me.txtカナ.MaxLength = 32
        Me.txtカナ.Name = "txtカナ"
        Me.txtカナ.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txtカナ.NnsDecimal = 0
        Me.txtカナ.NnsDefault = ""
        Me.txtカナ.NnsErrValue = False
        Me.txtカナ.NnsExitCheck = True
        Me.txtカナ.NnsFormat = ""
        Me.txtカナ.NnsMaxByte = 32
        Me.txtカナ.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtカナ.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtカナ.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.カナ
        Me.txtカナ.NnsMsg = "入力は半角32文字以内です。"
        Me.txtカナ.NnsNextFocus = True
        Me.txtカナ.NnsOnlyChar = ""
        Me.txtカナ.NnsSelAll = True
        Me.txtカナ.Nnsﾏｲﾅｽ = False
        Me.txtカナ.Size = New System.Drawing.Size(260, 22)
        Me.txtカナ.TabIndex = 5
        Me.txtカナ.Tag = "9"
        '
        'txt商品名
        '
        Me.txt商品名.AcceptsReturn = True
        Me.txt商品名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品名.HideSelection = False
        Me.txt商品名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt商品名.Location = New System.Drawing.Point(171, 35)
        Me.txt商品名.MaxLength = 50
        Me.txt商品名.Name = "txt商品名"
        Me.txt商品名.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt商品名.NnsDecimal = 0
        Me.txt商品名.NnsDefault = ""
        Me.txt商品名.NnsErrValue = False
        Me.txt商品名.NnsExitCheck = True
        Me.txt商品名.NnsFormat = ""
        Me.txt商品名.NnsMaxByte = 50
        Me.txt商品名.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品名.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品名.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.文字
        Me.txt商品名.NnsMsg = "入力は半角50文字以内です。"
        Me.txt商品名.NnsNextFocus = True
        Me.txt商品名.NnsOnlyChar = ""
        Me.txt商品名.NnsSelAll = True
        Me.txt商品名.Nnsﾏｲﾅｽ = False
        Me.txt商品名.Size = New System.Drawing.Size(408, 22)
        Me.txt商品名.TabIndex = 4
        Me.txt商品名.Tag = "8"
        '
        'txtサブ商品
        '
        Me.txtサブ商品.AcceptsReturn = True
        Me.txtサブ商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtサブ商品.HideSelection = False
        Me.txtサブ商品.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtサブ商品.Location = New System.Drawing.Point(171, 10)
        Me.txtサブ商品.MaxLength = 13
        Me.txtサブ商品.Name = "txtサブ商品"
        Me.txtサブ商品.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txtサブ商品.NnsDecimal = 0
        Me.txtサブ商品.NnsDefault = ""
        Me.txtサブ商品.NnsErrValue = False
        Me.txtサブ商品.NnsExitCheck = True
        Me.txtサブ商品.NnsFormat = ""
        Me.txtサブ商品.NnsMaxByte = 14
        Me.txtサブ商品.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtサブ商品.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtサブ商品.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txtサブ商品.NnsMsg = "入力は 0-99999999999999 です。"
        Me.txtサブ商品.NnsNextFocus = True
        Me.txtサブ商品.NnsOnlyChar = ""
        Me.txtサブ商品.NnsSelAll = True
        Me.txtサブ商品.Nnsﾏｲﾅｽ = False
        Me.txtサブ商品.Size = New System.Drawing.Size(116, 22)
        Me.txtサブ商品.TabIndex = 3
        Me.txtサブ商品.Tag = "7"
        Me.txtサブ商品.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl移動平均原価
        '
        Me.lbl移動平均原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl移動平均原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl移動平均原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl移動平均原価.Location = New System.Drawing.Point(737, 260)
        Me.lbl移動平均原価.Name = "lbl移動平均原価"
        Me.lbl移動平均原価.Size = New System.Drawing.Size(130, 22)
        Me.lbl移動平均原価.TabIndex = 12
        Me.lbl移動平均原価.Text = "移動平均原価:"
        Me.lbl移動平均原価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl棚番号
        '
        Me.lbl棚番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl棚番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl棚番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl棚番号.Location = New System.Drawing.Point(440, 160)
        Me.lbl棚番号.Name = "lbl棚番号"
        Me.lbl棚番号.Size = New System.Drawing.Size(130, 22)
        Me.lbl棚番号.TabIndex = 13
        Me.lbl棚番号.Text = "棚番号:"
        Me.lbl棚番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblミックスマッチ
        '
        Me.lblミックスマッチ.BackColor = System.Drawing.Color.Transparent
        Me.lblミックスマッチ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblミックスマッチ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblミックスマッチ.Location = New System.Drawing.Point(440, 185)
        Me.lblミックスマッチ.Name = "lblミックスマッチ"
        Me.lblミックスマッチ.Size = New System.Drawing.Size(130, 22)
        Me.lblミックスマッチ.TabIndex = 0
        Me.lblミックスマッチ.Text = "ﾐｯｸｽﾏｯﾁ:"
        Me.lblミックスマッチ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblセット物区分
        '
        Me.lblセット物区分.BackColor = System.Drawing.Color.Transparent
        Me.lblセット物区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblセット物区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblセット物区分.Location = New System.Drawing.Point(440, 135)
        Me.lblセット物区分.Name = "lblセット物区分"
        Me.lblセット物区分.Size = New System.Drawing.Size(130, 22)
        Me.lblセット物区分.TabIndex = 11
        Me.lblセット物区分.Text = "ｾｯﾄ区分:"
        Me.lblセット物区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl委託区分
        '
        Me.lbl委託区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl委託区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl委託区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託区分.Location = New System.Drawing.Point(440, 110)
        Me.lbl委託区分.Name = "lbl委託区分"
        Me.lbl委託区分.Size = New System.Drawing.Size(130, 22)
        Me.lbl委託区分.TabIndex = 8
        Me.lbl委託区分.Text = "委託区分:"
        Me.lbl委託区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税区分仕入
        '
        Me.lbl税区分仕入.BackColor = System.Drawing.Color.Transparent
        Me.lbl税区分仕入.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税区分仕入.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税区分仕入.Location = New System.Drawing.Point(440, 60)
        Me.lbl税区分仕入.Name = "lbl税区分仕入"
        Me.lbl税区分仕入.Size = New System.Drawing.Size(130, 22)
        Me.lbl税区分仕入.TabIndex = 9
        Me.lbl税区分仕入.Text = "（仕入）:"
        Me.lbl税区分仕入.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税区分売上
        '
        Me.lbl税区分売上.BackColor = System.Drawing.Color.Transparent
        Me.lbl税区分売上.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税区分売上.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税区分売上.Location = New System.Drawing.Point(440, 85)
        Me.lbl税区分売上.Name = "lbl税区分売上"
        Me.lbl税区分売上.Size = New System.Drawing.Size(130, 22)
        Me.lbl税区分売上.TabIndex = 10
        Me.lbl税区分売上.Text = "税区分（売上）:"
        Me.lbl税区分売上.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl定価
        '
        Me.lbl定価.BackColor = System.Drawing.Color.Transparent
        Me.lbl定価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl定価.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl定価.Location = New System.Drawing.Point(42, 185)
        Me.lbl定価.Name = "lbl定価"
        Me.lbl定価.Size = New System.Drawing.Size(130, 22)
        Me.lbl定価.TabIndex = 5
        Me.lbl定価.Text = "定価:"
        Me.lbl定価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblメーカー
        '
        Me.lblメーカー.BackColor = System.Drawing.Color.Transparent
        Me.lblメーカー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカー.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカー.Location = New System.Drawing.Point(42, 160)
        Me.lblメーカー.Name = "lblメーカー"
        Me.lblメーカー.Size = New System.Drawing.Size(130, 22)
        Me.lblメーカー.TabIndex = 6
        Me.lblメーカー.Text = "メーカーコード:"
        Me.lblメーカー.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl部門
        '
        Me.lbl部門.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門.Location = New System.Drawing.Point(42, 135)
        Me.lbl部門.Name = "lbl部門"
        Me.lbl部門.Size = New System.Drawing.Size(130, 22)
        Me.lbl部門.TabIndex = 7
        Me.lbl部門.Text = "部門コード:"
        Me.lbl部門.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblクラス
        '
        Me.lblクラス.BackColor = System.Drawing.Color.Transparent
        Me.lblクラス.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラス.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラス.Location = New System.Drawing.Point(42, 110)
        Me.lblクラス.Name = "lblクラス"
        Me.lblクラス.Size = New System.Drawing.Size(130, 22)
        Me.lblクラス.TabIndex = 4
        Me.lblクラス.Text = "クラスコード:"
        Me.lblクラス.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblカナ
        '
        Me.lblカナ.BackColor = System.Drawing.Color.Transparent
        Me.lblカナ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカナ.Location = New System.Drawing.Point(42, 60)
        Me.lblカナ.Name = "lblカナ"
        Me.lblカナ.Size = New System.Drawing.Size(130, 22)
        Me.lblカナ.TabIndex = 1
        Me.lblカナ.Text = "カナ:"
        Me.lblカナ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl商品名
        '
        Me.lbl商品名.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品名.Location = New System.Drawing.Point(42, 35)
        Me.lbl商品名.Name = "lbl商品名"
        Me.lbl商品名.Size = New System.Drawing.Size(130, 22)
        Me.lbl商品名.TabIndex = 2
        Me.lbl商品名.Text = "商品名:"
        Me.lbl商品名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblサブ商品CD
        '
        Me.lblサブ商品CD.BackColor = System.Drawing.Color.Transparent
        Me.lblサブ商品CD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサブ商品CD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサブ商品CD.Location = New System.Drawing.Point(42, 10)
        Me.lblサブ商品CD.Name = "lblサブ商品CD"
        Me.lblサブ商品CD.Size = New System.Drawing.Size(130, 22)
        Me.lblサブ商品CD.TabIndex = 3
        Me.lblサブ商品CD.Text = "サブ商品コード:"
        Me.lblサブ商品CD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblレポート
        '
        Me.lblレポート.BackColor = System.Drawing.Color.Transparent
        Me.lblレポート.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレポート.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレポート.Location = New System.Drawing.Point(440, 235)
        Me.lblレポート.Name = "lblレポート"
        Me.lblレポート.Size = New System.Drawing.Size(130, 22)
        Me.lblレポート.TabIndex = 85
        Me.lblレポート.Text = "レポート:"
        Me.lblレポート.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRecipt
        '
        Me.lblRecipt.AutoSize = True
        Me.lblRecipt.BackColor = System.Drawing.Color.Transparent
        Me.lblRecipt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRecipt.Location = New System.Drawing.Point(356, 14)
        Me.lblRecipt.Name = "lblRecipt"
        Me.lblRecipt.Size = New System.Drawing.Size(23, 15)
        Me.lblRecipt.TabIndex = 91
        Me.lblRecipt.Text = "▼"
        Me.lblRecipt.Visible = False
        '
        'Tab価格設定
        '
        Me.Tab価格設定.Controls.Add(Me.lbl仕入単品CD3)
        Me.Tab価格設定.Controls.Add(Me.lbl仕入単品CD2)
        Me.Tab価格設定.Controls.Add(Me.txt仕入単品CD3)
        Me.Tab価格設定.Controls.Add(Me.txt仕入単品CD2)
        Me.Tab価格設定.Controls.Add(Me.lbl税率3_1_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称3_1_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税率3_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称3_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類3_原価)
        Me.Tab価格設定.Controls.Add(Me.txt税分類3_1_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税抜原価3)
        Me.Tab価格設定.Controls.Add(Me.lbl税込原価3)
        Me.Tab価格設定.Controls.Add(Me.txt税抜原価3_1)
        Me.Tab価格設定.Controls.Add(Me.txt税込原価3_1)
        Me.Tab価格設定.Controls.Add(Me.lbl税率3_1_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称3_1_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税率3_売価)
        Me.Tab価格設定.Controls.Add(Me.txt税分類3_1_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称3_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類3_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税抜売単価3)
        Me.Tab価格設定.Controls.Add(Me.lbl税込売単価3)
        Me.Tab価格設定.Controls.Add(Me.txt税抜売価3_1)
        Me.Tab価格設定.Controls.Add(Me.txt税込売価3_1)
        Me.Tab価格設定.Controls.Add(Me.lbl税率3_2_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称3_2_売価)
        Me.Tab価格設定.Controls.Add(Me.txt税分類3_2_売価)
        Me.Tab価格設定.Controls.Add(Me.txt税抜売価3_2)
        Me.Tab価格設定.Controls.Add(Me.txt税込売価3_2)
        Me.Tab価格設定.Controls.Add(Me.lbl税率2_1_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称2_1_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税率2_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称2_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類2_原価)
        Me.Tab価格設定.Controls.Add(Me.txt税分類2_1_原価)
        Me.Tab価格設定.Controls.Add(Me.lbl税抜原価2)
        Me.Tab価格設定.Controls.Add(Me.lbl税込原価2)
        Me.Tab価格設定.Controls.Add(Me.txt税抜原価2_1)
        Me.Tab価格設定.Controls.Add(Me.txt税込原価2_1)
        Me.Tab価格設定.Controls.Add(Me.lbl税率2_1_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称2_1_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税率2_売価)
        Me.Tab価格設定.Controls.Add(Me.txt税分類2_1_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称2_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類2_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税抜売単価2)
        Me.Tab価格設定.Controls.Add(Me.lbl税込売単価2)
        Me.Tab価格設定.Controls.Add(Me.txt税抜売価2_1)
        Me.Tab価格設定.Controls.Add(Me.txt税込売価2_1)
        Me.Tab価格設定.Controls.Add(Me.lbl税率2_2_売価)
        Me.Tab価格設定.Controls.Add(Me.lbl税分類名称2_2_売価)
        Me.Tab価格設定.Controls.Add(Me.txt税分類2_2_売価)
        Me.Tab価格設定.Controls.Add(Me.txt税抜売価2_2)
        Me.Tab価格設定.Controls.Add(Me.txt税込売価2_2)
        Me.Tab価格設定.Controls.Add(Me.txt仕入先名3)
        Me.Tab価格設定.Controls.Add(Me.txt仕入先3)
        Me.Tab価格設定.Controls.Add(Me.lbl仕入先名3)
        Me.Tab価格設定.Controls.Add(Me.lbl仕入先3)
        Me.Tab価格設定.Controls.Add(Me.txt仕入先名2)
        Me.Tab価格設定.Controls.Add(Me.txt仕入先2)
        Me.Tab価格設定.Controls.Add(Me.lbl仕入先名2)
        Me.Tab価格設定.Controls.Add(Me.lbl仕入先2)
        Me.Tab価格設定.Location = New System.Drawing.Point(4, 26)
        Me.Tab価格設定.Name = "Tab価格設定"
        Me.Tab価格設定.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab価格設定.Size = New System.Drawing.Size(1007, 412)
        Me.Tab価格設定.TabIndex = 5
        Me.Tab価格設定.Text = "価格設定"
        Me.Tab価格設定.UseVisualStyleBackColor = True
        '
        'lbl仕入単品CD3
        '
        Me.lbl仕入単品CD3.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入単品CD3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入単品CD3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入単品CD3.Location = New System.Drawing.Point(349, 170)
        Me.lbl仕入単品CD3.Name = "lbl仕入単品CD3"
        Me.lbl仕入単品CD3.Size = New System.Drawing.Size(116, 22)
        Me.lbl仕入単品CD3.TabIndex = 404
        Me.lbl仕入単品CD3.Text = "仕入単品ｺｰﾄﾞ"
        Me.lbl仕入単品CD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl仕入単品CD2
        '
        Me.lbl仕入単品CD2.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入単品CD2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入単品CD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入単品CD2.Location = New System.Drawing.Point(349, 31)
        Me.lbl仕入単品CD2.Name = "lbl仕入単品CD2"
        Me.lbl仕入単品CD2.Size = New System.Drawing.Size(116, 22)
        Me.lbl仕入単品CD2.TabIndex = 403
        Me.lbl仕入単品CD2.Text = "仕入単品ｺｰﾄﾞ"
        Me.lbl仕入単品CD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt仕入単品CD3
        '
        Me.txt仕入単品CD3.AcceptsReturn = True
        Me.txt仕入単品CD3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入単品CD3.HideSelection = False
        Me.txt仕入単品CD3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入単品CD3.Location = New System.Drawing.Point(349, 195)
        Me.txt仕入単品CD3.MaxLength = 14
        Me.txt仕入単品CD3.Name = "txt仕入単品CD3"
        Me.txt仕入単品CD3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt仕入単品CD3.NnsDecimal = 0
        Me.txt仕入単品CD3.NnsDefault = "0"
        Me.txt仕入単品CD3.NnsErrValue = False
        Me.txt仕入単品CD3.NnsExitCheck = True
        Me.txt仕入単品CD3.NnsFormat = ""
        Me.txt仕入単品CD3.NnsMaxByte = 14
        Me.txt仕入単品CD3.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt仕入単品CD3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入単品CD3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt仕入単品CD3.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt仕入単品CD3.NnsNextFocus = True
        Me.txt仕入単品CD3.NnsOnlyChar = ""
        Me.txt仕入単品CD3.NnsSelAll = True
        Me.txt仕入単品CD3.Nnsﾏｲﾅｽ = False
        Me.txt仕入単品CD3.Size = New System.Drawing.Size(116, 22)
        Me.txt仕入単品CD3.TabIndex = 402
        Me.txt仕入単品CD3.Tag = "29"
        Me.txt仕入単品CD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt仕入単品CD2
        '
        Me.txt仕入単品CD2.AcceptsReturn = True
        Me.txt仕入単品CD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入単品CD2.HideSelection = False
        Me.txt仕入単品CD2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入単品CD2.Location = New System.Drawing.Point(349, 56)
        Me.txt仕入単品CD2.MaxLength = 14
        Me.txt仕入単品CD2.Name = "txt仕入単品CD2"
        Me.txt仕入単品CD2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt仕入単品CD2.NnsDecimal = 0
        Me.txt仕入単品CD2.NnsDefault = "0"
        Me.txt仕入単品CD2.NnsErrValue = False
        Me.txt仕入単品CD2.NnsExitCheck = True
        Me.txt仕入単品CD2.NnsFormat = ""
        Me.txt仕入単品CD2.NnsMaxByte = 14
        Me.txt仕入単品CD2.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt仕入単品CD2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入単品CD2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt仕入単品CD2.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt仕入単品CD2.NnsNextFocus = True
        Me.txt仕入単品CD2.NnsOnlyChar = ""
        Me.txt仕入単品CD2.NnsSelAll = True
        Me.txt仕入単品CD2.Nnsﾏｲﾅｽ = False
        Me.txt仕入単品CD2.Size = New System.Drawing.Size(116, 22)
        Me.txt仕入単品CD2.TabIndex = 401
        Me.txt仕入単品CD2.Tag = "29"
        Me.txt仕入単品CD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税率3_1_原価
        '
        Me.lbl税率3_1_原価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率3_1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率3_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率3_1_原価.Location = New System.Drawing.Point(731, 259)
        Me.lbl税率3_1_原価.Name = "lbl税率3_1_原価"
        Me.lbl税率3_1_原価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率3_1_原価.TabIndex = 400
        Me.lbl税率3_1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称3_1_原価
        '
        Me.lbl税分類名称3_1_原価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称3_1_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称3_1_原価.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl税分類名称3_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称3_1_原価.Location = New System.Drawing.Point(617, 259)
        Me.lbl税分類名称3_1_原価.Name = "lbl税分類名称3_1_原価"
        Me.lbl税分類名称3_1_原価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称3_1_原価.TabIndex = 399
        Me.lbl税分類名称3_1_原価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税率3_原価
        '
        Me.lbl税率3_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税率3_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率3_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税率3_原価.Location = New System.Drawing.Point(731, 220)
        Me.lbl税率3_原価.Name = "lbl税率3_原価"
        Me.lbl税率3_原価.Size = New System.Drawing.Size(59, 39)
        Me.lbl税率3_原価.TabIndex = 398
        Me.lbl税率3_原価.Text = "税率"
        Me.lbl税率3_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類名称3_原価
        '
        Me.lbl税分類名称3_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類名称3_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称3_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類名称3_原価.Location = New System.Drawing.Point(617, 220)
        Me.lbl税分類名称3_原価.Name = "lbl税分類名称3_原価"
        Me.lbl税分類名称3_原価.Size = New System.Drawing.Size(112, 39)
        Me.lbl税分類名称3_原価.TabIndex = 397
        Me.lbl税分類名称3_原価.Text = "税分類名称"
        Me.lbl税分類名称3_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類3_原価
        '
        Me.lbl税分類3_原価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類3_原価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類3_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類3_原価.Location = New System.Drawing.Point(547, 220)
        Me.lbl税分類3_原価.Name = "lbl税分類3_原価"
        Me.lbl税分類3_原価.Size = New System.Drawing.Size(68, 39)
        Me.lbl税分類3_原価.TabIndex = 396
        Me.lbl税分類3_原価.Text = "税分類コード"
        Me.lbl税分類3_原価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税分類3_1_原価
        '
        Me.txt税分類3_1_原価.AcceptsReturn = True
        Me.txt税分類3_1_原価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類3_1_原価.HideSelection = False
        Me.txt税分類3_1_原価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類3_1_原価.Location = New System.Drawing.Point(547, 259)
        Me.txt税分類3_1_原価.MaxLength = 14
        Me.txt税分類3_1_原価.Name = "txt税分類3_1_原価"
        Me.txt税分類3_1_原価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt税分類3_1_原価.NnsDecimal = 0
        Me.txt税分類3_1_原価.NnsDefault = "0"
        Me.txt税分類3_1_原価.NnsErrValue = False
        Me.txt税分類3_1_原価.NnsExitCheck = True
        Me.txt税分類3_1_原価.NnsFormat = ""
        Me.txt税分類3_1_原価.NnsMaxByte = 14
        Me.txt税分類3_1_原価.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt税分類3_1_原価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類3_1_原価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt税分類3_1_原価.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt税分類3_1_原価.NnsNextFocus = True
        Me.txt税分類3_1_原価.NnsOnlyChar = ""
        Me.txt税分類3_1_原価.NnsSelAll = True
        Me.txt税分類3_1_原価.Nnsﾏｲﾅｽ = False
        Me.txt税分類3_1_原価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類3_1_原価.TabIndex = 395
        Me.txt税分類3_1_原価.Tag = "0"
        Me.txt税分類3_1_原価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税抜原価3
        '
        Me.lbl税抜原価3.BackColor = System.Drawing.Color.Transparent
        Me.lbl税抜原価3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜原価3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜原価3.Location = New System.Drawing.Point(880, 220)
        Me.lbl税抜原価3.Name = "lbl税抜原価3"
        Me.lbl税抜原価3.Size = New System.Drawing.Size(86, 39)
        Me.lbl税抜原価3.TabIndex = 394
        Me.lbl税抜原価3.Text = "原単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税抜）"
        Me.lbl税抜原価3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込原価3
        '
        Me.lbl税込原価3.BackColor = System.Drawing.Color.Transparent
        Me.lbl税込原価3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込原価3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込原価3.Location = New System.Drawing.Point(792, 220)
        Me.lbl税込原価3.Name = "lbl税込原価3"
        Me.lbl税込原価3.Size = New System.Drawing.Size(86, 39)
        Me.lbl税込原価3.TabIndex = 393
        Me.lbl税込原価3.Text = "原単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税込）"
        Me.lbl税込原価3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税抜原価3_1
        '
        Me.txt税抜原価3_1.AcceptsReturn = True
        Me.txt税抜原価3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜原価3_1.HideSelection = False
        Me.txt税抜原価3_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜原価3_1.Location = New System.Drawing.Point(880, 259)
        Me.txt税抜原価3_1.MaxLength = 16
        Me.txt税抜原価3_1.Name = "txt税抜原価3_1"
        Me.txt税抜原価3_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt税抜原価3_1.NnsDecimal = 2
        Me.txt税抜原価3_1.NnsDefault = "0"
        Me.txt税抜原価3_1.NnsErrValue = False
        Me.txt税抜原価3_1.NnsExitCheck = True
        Me.txt税抜原価3_1.NnsFormat = "#,##0.00"
        Me.txt税抜原価3_1.NnsMaxByte = 11
        Me.txt税抜原価3_1.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税抜原価3_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜原価3_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt税抜原価3_1.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税抜原価3_1.NnsNextFocus = True
        Me.txt税抜原価3_1.NnsOnlyChar = ""
        Me.txt税抜原価3_1.NnsSelAll = True
        Me.txt税抜原価3_1.Nnsﾏｲﾅｽ = False
        Me.txt税抜原価3_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜原価3_1.TabIndex = 391
        Me.txt税抜原価3_1.Tag = "37"
        Me.txt税抜原価3_1.Text = "12,345,678"
        Me.txt税抜原価3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込原価3_1
        '
        Me.txt税込原価3_1.AcceptsReturn = True
        Me.txt税込原価3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込原価3_1.HideSelection = False
        Me.txt税込原価3_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込原価3_1.Location = New System.Drawing.Point(792, 259)
        Me.txt税込原価3_1.MaxLength = 16
        Me.txt税込原価3_1.Name = "txt税込原価3_1"
        Me.txt税込原価3_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt税込原価3_1.NnsDecimal = 2
        Me.txt税込原価3_1.NnsDefault = "0"
        Me.txt税込原価3_1.NnsErrValue = False
        Me.txt税込原価3_1.NnsExitCheck = True
        Me.txt税込原価3_1.NnsFormat = "#,##0.00"
        Me.txt税込原価3_1.NnsMaxByte = 11
        Me.txt税込原価3_1.NnsMaxValue = New Decimal(New Integer() {1215752191, 23, 0, 131072})
        Me.txt税込原価3_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込原価3_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt税込原価3_1.NnsMsg = "入力は 0-999999999.99 です。"
        Me.txt税込原価3_1.NnsNextFocus = True
        Me.txt税込原価3_1.NnsOnlyChar = ""
        Me.txt税込原価3_1.NnsSelAll = True
        Me.txt税込原価3_1.Nnsﾏｲﾅｽ = False
        Me.txt税込原価3_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税込原価3_1.TabIndex = 392
        Me.txt税込原価3_1.Tag = "36"
        Me.txt税込原価3_1.Text = "12,345,678"
        Me.txt税込原価3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税率3_1_売価
        '
        Me.lbl税率3_1_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税率3_1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率3_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税率3_1_売価.Location = New System.Drawing.Point(306, 259)
        Me.lbl税率3_1_売価.Name = "lbl税率3_1_売価"
        Me.lbl税率3_1_売価.Size = New System.Drawing.Size(59, 22)
        Me.lbl税率3_1_売価.TabIndex = 390
        Me.lbl税率3_1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl税分類名称3_1_売価
        '
        Me.lbl税分類名称3_1_売価.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl税分類名称3_1_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称3_1_売価.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl税分類名称3_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lbl税分類名称3_1_売価.Location = New System.Drawing.Point(192, 259)
        Me.lbl税分類名称3_1_売価.Name = "lbl税分類名称3_1_売価"
        Me.lbl税分類名称3_1_売価.Size = New System.Drawing.Size(112, 22)
        Me.lbl税分類名称3_1_売価.TabIndex = 389
        Me.lbl税分類名称3_1_売価.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl税率3_売価
        '
        Me.lbl税率3_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税率3_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税率3_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税率3_売価.Location = New System.Drawing.Point(306, 220)
        Me.lbl税率3_売価.Name = "lbl税率3_売価"
        Me.lbl税率3_売価.Size = New System.Drawing.Size(59, 39)
        Me.lbl税率3_売価.TabIndex = 388
        Me.lbl税率3_売価.Text = "税率"
        Me.lbl税率3_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税分類3_1_売価
        '
        Me.txt税分類3_1_売価.AcceptsReturn = True
        Me.txt税分類3_1_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税分類3_1_売価.HideSelection = False
        Me.txt税分類3_1_売価.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税分類3_1_売価.Location = New System.Drawing.Point(122, 259)
        Me.txt税分類3_1_売価.MaxLength = 14
        Me.txt税分類3_1_売価.Name = "txt税分類3_1_売価"
        Me.txt税分類3_1_売価.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt税分類3_1_売価.NnsDecimal = 0
        Me.txt税分類3_1_売価.NnsDefault = "0"
        Me.txt税分類3_1_売価.NnsErrValue = False
        Me.txt税分類3_1_売価.NnsExitCheck = True
        Me.txt税分類3_1_売価.NnsFormat = ""
        Me.txt税分類3_1_売価.NnsMaxByte = 3
        Me.txt税分類3_1_売価.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt税分類3_1_売価.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税分類3_1_売価.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt税分類3_1_売価.NnsMsg = "入力は 0-999 です。"
        Me.txt税分類3_1_売価.NnsNextFocus = True
        Me.txt税分類3_1_売価.NnsOnlyChar = ""
        Me.txt税分類3_1_売価.NnsSelAll = True
        Me.txt税分類3_1_売価.Nnsﾏｲﾅｽ = False
        Me.txt税分類3_1_売価.Size = New System.Drawing.Size(68, 22)
        Me.txt税分類3_1_売価.TabIndex = 381
        Me.txt税分類3_1_売価.Tag = "0"
        Me.txt税分類3_1_売価.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl税分類名称3_売価
        '
        Me.lbl税分類名称3_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類名称3_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類名称3_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類名称3_売価.Location = New System.Drawing.Point(192, 220)
        Me.lbl税分類名称3_売価.Name = "lbl税分類名称3_売価"
        Me.lbl税分類名称3_売価.Size = New System.Drawing.Size(112, 39)
        Me.lbl税分類名称3_売価.TabIndex = 387
        Me.lbl税分類名称3_売価.Text = "税分類名称"
        Me.lbl税分類名称3_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税分類3_売価
        '
        Me.lbl税分類3_売価.BackColor = System.Drawing.Color.Transparent
        Me.lbl税分類3_売価.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税分類3_売価.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税分類3_売価.Location = New System.Drawing.Point(122, 220)
        Me.lbl税分類3_売価.Name = "lbl税分類3_売価"
        Me.lbl税分類3_売価.Size = New System.Drawing.Size(68, 39)
        Me.lbl税分類3_売価.TabIndex = 386
        Me.lbl税分類3_売価.Text = "税分類コード"
        Me.lbl税分類3_売価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税抜売単価3
        '
        Me.lbl税抜売単価3.BackColor = System.Drawing.Color.Transparent
        Me.lbl税抜売単価3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税抜売単価3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税抜売単価3.Location = New System.Drawing.Point(455, 220)
        Me.lbl税抜売単価3.Name = "lbl税抜売単価3"
        Me.lbl税抜売単価3.Size = New System.Drawing.Size(86, 39)
        Me.lbl税抜売単価3.TabIndex = 385
        Me.lbl税抜売単価3.Text = "売単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税抜）"
        Me.lbl税抜売単価3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl税込売単価3
        '
        Me.lbl税込売単価3.BackColor = System.Drawing.Color.Transparent
        Me.lbl税込売単価3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl税込売単価3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl税込売単価3.Location = New System.Drawing.Point(367, 220)
        Me.lbl税込売単価3.Name = "lbl税込売単価3"
        Me.lbl税込売単価3.Size = New System.Drawing.Size(86, 39)
        Me.lbl税込売単価3.TabIndex = 384
        Me.lbl税込売単価3.Text = "売単価" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（税込）"
        Me.lbl税込売単価3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt税抜売価3_1
        '
        Me.txt税抜売価3_1.AcceptsReturn = True
        Me.txt税抜売価3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税抜売価3_1.HideSelection = False
        Me.txt税抜売価3_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税抜売価3_1.Location = New System.Drawing.Point(455, 259)
        Me.txt税抜売価3_1.MaxLength = 16
        Me.txt税抜売価3_1.Name = "txt税抜売価3_1"
        Me.txt税抜売価3_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt税抜売価3_1.NnsDecimal = 0
        Me.txt税抜売価3_1.NnsDefault = "0"
        Me.txt税抜売価3_1.NnsErrValue = False
        Me.txt税抜売価3_1.NnsExitCheck = True
        Me.txt税抜売価3_1.NnsFormat = "#,##0"
        Me.txt税抜売価3_1.NnsMaxByte = 9
        Me.txt税抜売価3_1.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税抜売価3_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税抜売価3_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt税抜売価3_1.NnsMsg = "入力は 0-999999999 です。"
        Me.txt税抜売価3_1.NnsNextFocus = True
        Me.txt税抜売価3_1.NnsOnlyChar = ""
        Me.txt税抜売価3_1.NnsSelAll = True
        Me.txt税抜売価3_1.Nnsﾏｲﾅｽ = False
        Me.txt税抜売価3_1.Size = New System.Drawing.Size(86, 22)
        Me.txt税抜売価3_1.TabIndex = 382
        Me.txt税抜売価3_1.Tag = ""
        Me.txt税抜売価3_1.Text = "12,345,678"
        Me.txt税抜売価3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt税込売価3_1
        '
        Me.txt税込売価3_1.AcceptsReturn = True
        Me.txt税込売価3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt税込売価3_1.HideSelection = False
        Me.txt税込売価3_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt税込売価3_1.Location = New System.Drawing.Point(367, 259)
        Me.txt税込売価3_1.MaxLength = 11
        Me.txt税込売価3_1.Name = "txt税込売価3_1"
        Me.txt税込売価3_1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角禁止
        Me.txt税込売価3_1.NnsDecimal = 0
        Me.txt税込売価3_1.NnsDefault = "0"
        Me.txt税込売価3_1.NnsErrValue = False
        Me.txt税込売価3_1.NnsExitCheck = True
        Me.txt税込売価3_1.NnsFormat = "#,##0"
        Me.txt税込売価3_1.NnsMaxByte = 9
        Me.txt税込売価3_1.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt税込売価3_1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt税込売価3_1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.txt税込売価3_1.NnsMsg = "入力は 0-999999999 です。"
    End Sub

End Class
