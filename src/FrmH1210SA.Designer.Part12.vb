Partial Class FrmH1210SA
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        '
        'chkUseLabel
        '
        Me.chkUseLabel.AutoSize = True
        Me.chkUseLabel.BackColor = System.Drawing.Color.Thistle
        Me.chkUseLabel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkUseLabel.Location = New System.Drawing.Point(230, 68)
        Me.chkUseLabel.Name = "chkUseLabel"
        Me.chkUseLabel.Size = New System.Drawing.Size(194, 19)
        Me.chkUseLabel.TabIndex = 59
        Me.chkUseLabel.TabStop = False
        Me.chkUseLabel.Text = "実行後にラベルを印刷する"
        Me.chkUseLabel.UseVisualStyleBackColor = False
        Me.chkUseLabel.Visible = False
        '
        'lbl在庫数
        '
        Me.lbl在庫数.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl在庫数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl在庫数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl在庫数.Location = New System.Drawing.Point(476, 36)
        Me.lbl在庫数.Name = "lbl在庫数"
        Me.lbl在庫数.Size = New System.Drawing.Size(93, 22)
        Me.lbl在庫数.TabIndex = 48
        Me.lbl在庫数.Text = "速報在庫数"
        Me.lbl在庫数.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl在庫数.Visible = False
        '
        'txt在庫数
        '
        Me.txt在庫数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt在庫数.HideSelection = False
        Me.txt在庫数.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt在庫数.Location = New System.Drawing.Point(476, 58)
        Me.txt在庫数.Name = "txt在庫数"
        Me.txt在庫数.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字のみ
        Me.txt在庫数.NnsDecimal = 0
        Me.txt在庫数.NnsDefault = ""
        Me.txt在庫数.NnsErrValue = False
        Me.txt在庫数.NnsExitCheck = True
        Me.txt在庫数.NnsFormat = ""
        Me.txt在庫数.NnsMaxByte = 8
        Me.txt在庫数.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt在庫数.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt在庫数.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_0
        Me.txt在庫数.NnsMsg = ""
        Me.txt在庫数.NnsNextFocus = True
        Me.txt在庫数.NnsOnlyChar = ""
        Me.txt在庫数.NnsSelAll = True
        Me.txt在庫数.Nnsﾏｲﾅｽ = False
        Me.txt在庫数.ReadOnly = True
        Me.txt在庫数.Size = New System.Drawing.Size(93, 22)
        Me.txt在庫数.TabIndex = 47
        Me.txt在庫数.TabStop = False
        Me.txt在庫数.Tag = "4"
        Me.txt在庫数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt在庫数.Visible = False
        '
        'lblCopyTenpo
        '
        Me.lblCopyTenpo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCopyTenpo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCopyTenpo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCopyTenpo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCopyTenpo.Location = New System.Drawing.Point(570, 13)
        Me.lblCopyTenpo.Name = "lblCopyTenpo"
        Me.lblCopyTenpo.Size = New System.Drawing.Size(280, 22)
        Me.lblCopyTenpo.TabIndex = 58
        Me.lblCopyTenpo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl削除日
        '
        Me.lbl削除日.BackColor = System.Drawing.Color.Red
        Me.lbl削除日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl削除日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl削除日.ForeColor = System.Drawing.Color.White
        Me.lbl削除日.Location = New System.Drawing.Point(756, 36)
        Me.lbl削除日.Name = "lbl削除日"
        Me.lbl削除日.Size = New System.Drawing.Size(93, 22)
        Me.lbl削除日.TabIndex = 57
        Me.lbl削除日.Text = "削除日"
        Me.lbl削除日.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl最終買上日
        '
        Me.lbl最終買上日.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl最終買上日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最終買上日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最終買上日.Location = New System.Drawing.Point(663, 36)
        Me.lbl最終買上日.Name = "lbl最終買上日"
        Me.lbl最終買上日.Size = New System.Drawing.Size(93, 22)
        Me.lbl最終買上日.TabIndex = 56
        Me.lbl最終買上日.Text = "最終買上日"
        Me.lbl最終買上日.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl登録日
        '
        Me.lbl登録日.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl登録日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl登録日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl登録日.Location = New System.Drawing.Point(570, 36)
        Me.lbl登録日.Name = "lbl登録日"
        Me.lbl登録日.Size = New System.Drawing.Size(93, 22)
        Me.lbl登録日.TabIndex = 46
        Me.lbl登録日.Text = "登録日"
        Me.lbl登録日.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt削除日
        '
        Me.txt削除日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt削除日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt削除日.Location = New System.Drawing.Point(756, 58)
        Me.txt削除日.Name = "txt削除日"
        Me.txt削除日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字のみ
        Me.txt削除日.NnsDecimal = 0
        Me.txt削除日.NnsDefault = ""
        Me.txt削除日.NnsErrValue = False
        Me.txt削除日.NnsExitCheck = True
        Me.txt削除日.NnsFormat = "0000/00/00"
        Me.txt削除日.NnsMaxByte = 8
        Me.txt削除日.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt削除日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt削除日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_2
        Me.txt削除日.NnsMsg = "入力は　日付 です。"
        Me.txt削除日.NnsNextFocus = True
        Me.txt削除日.NnsOnlyChar = ""
        Me.txt削除日.NnsSelAll = True
        Me.txt削除日.Nnsﾏｲﾅｽ = False
        Me.txt削除日.Size = New System.Drawing.Size(93, 22)
        Me.txt削除日.TabIndex = 0
        Me.txt削除日.Tag = "666"
        Me.txt削除日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt最終買上日
        '
        Me.txt最終買上日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最終買上日.HideSelection = False
        Me.txt最終買上日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt最終買上日.Location = New System.Drawing.Point(663, 58)
        Me.txt最終買上日.Name = "txt最終買上日"
        Me.txt最終買上日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字のみ
        Me.txt最終買上日.NnsDecimal = 0
        Me.txt最終買上日.NnsDefault = ""
        Me.txt最終買上日.NnsErrValue = False
        Me.txt最終買上日.NnsExitCheck = True
        Me.txt最終買上日.NnsFormat = "0000/00/00"
        Me.txt最終買上日.NnsMaxByte = 8
        Me.txt最終買上日.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt最終買上日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt最終買上日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_2
        Me.txt最終買上日.NnsMsg = "入力は　日付 です。"
        Me.txt最終買上日.NnsNextFocus = True
        Me.txt最終買上日.NnsOnlyChar = ""
        Me.txt最終買上日.NnsSelAll = True
        Me.txt最終買上日.Nnsﾏｲﾅｽ = False
        Me.txt最終買上日.ReadOnly = True
        Me.txt最終買上日.Size = New System.Drawing.Size(93, 22)
        Me.txt最終買上日.TabIndex = 0
        Me.txt最終買上日.TabStop = False
        Me.txt最終買上日.Tag = "5"
        Me.txt最終買上日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt登録日
        '
        Me.txt登録日.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt登録日.HideSelection = False
        Me.txt登録日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt登録日.Location = New System.Drawing.Point(570, 58)
        Me.txt登録日.Name = "txt登録日"
        Me.txt登録日.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字のみ
        Me.txt登録日.NnsDecimal = 0
        Me.txt登録日.NnsDefault = ""
        Me.txt登録日.NnsErrValue = False
        Me.txt登録日.NnsExitCheck = True
        Me.txt登録日.NnsFormat = "0000/00/00"
        Me.txt登録日.NnsMaxByte = 8
        Me.txt登録日.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt登録日.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt登録日.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_2
        Me.txt登録日.NnsMsg = "入力は　日付 です。"
        Me.txt登録日.NnsNextFocus = True
        Me.txt登録日.NnsOnlyChar = ""
        Me.txt登録日.NnsSelAll = True
        Me.txt登録日.Nnsﾏｲﾅｽ = False
        Me.txt登録日.ReadOnly = True
        Me.txt登録日.Size = New System.Drawing.Size(93, 22)
        Me.txt登録日.TabIndex = 0
        Me.txt登録日.TabStop = False
        Me.txt登録日.Tag = "4"
        Me.txt登録日.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl商品コメント
        '
        Me.lbl商品コメント.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品コメント.ForeColor = System.Drawing.Color.Gray
        Me.lbl商品コメント.Location = New System.Drawing.Point(230, 35)
        Me.lbl商品コメント.Name = "lbl商品コメント"
        Me.lbl商品コメント.Size = New System.Drawing.Size(200, 22)
        Me.lbl商品コメント.TabIndex = 55
        Me.lbl商品コメント.Text = "※Endキー：チェックディジット自動計算"
        Me.lbl商品コメント.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt商品
        '
        Me.txt商品.AcceptsReturn = True
        Me.txt商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品.HideSelection = False
        Me.txt商品.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt商品.Location = New System.Drawing.Point(112, 35)
        Me.txt商品.MaxLength = 14
        Me.txt商品.Name = "txt商品"
        Me.txt商品.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字のみ
        Me.txt商品.NnsDecimal = 0
        Me.txt商品.NnsDefault = ""
        Me.txt商品.NnsErrValue = False
        Me.txt商品.NnsExitCheck = True
        Me.txt商品.NnsFormat = ""
        Me.txt商品.NnsMaxByte = 14
        Me.txt商品.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt商品.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商品.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_1
        Me.txt商品.NnsMsg = "入力は 1-99999999999999 です。"
        Me.txt商品.NnsNextFocus = True
        Me.txt商品.NnsOnlyChar = ""
        Me.txt商品.NnsSelAll = True
        Me.txt商品.Nnsﾏｲﾅｽ = False
        Me.txt商品.Size = New System.Drawing.Size(116, 22)
        Me.txt商品.TabIndex = 2
        Me.txt商品.Tag = "3"
        Me.txt商品.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl商品
        '
        Me.lbl商品.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品.Location = New System.Drawing.Point(12, 35)
        Me.lbl商品.Name = "lbl商品"
        Me.lbl商品.Size = New System.Drawing.Size(100, 22)
        Me.lbl商品.TabIndex = 47
        Me.lbl商品.Text = "商品コード:"
        Me.lbl商品.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl店舗名
        '
        Me.lbl店舗名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗名.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗名.Location = New System.Drawing.Point(158, 8)
        Me.lbl店舗名.Name = "lbl店舗名"
        Me.lbl店舗名.Size = New System.Drawing.Size(272, 22)
        Me.lbl店舗名.TabIndex = 54
        Me.lbl店舗名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt店舗
        '
        Me.txt店舗.AcceptsReturn = True
        Me.txt店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt店舗.Location = New System.Drawing.Point(112, 8)
        Me.txt店舗.Name = "txt店舗"
        Me.txt店舗.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字のみ
        Me.txt店舗.NnsDecimal = 0
        Me.txt店舗.NnsDefault = ""
        Me.txt店舗.NnsErrValue = False
        Me.txt店舗.NnsExitCheck = True
        Me.txt店舗.NnsFormat = ""
        Me.txt店舗.NnsMaxByte = 4
        Me.txt店舗.NnsMaxValue = New Decimal(New Integer() {99998, 0, 0, 0})
        Me.txt店舗.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt店舗.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_1
        Me.txt店舗.NnsMsg = "入力は 1-99998 です。"
        Me.txt店舗.NnsNextFocus = True
        Me.txt店舗.NnsOnlyChar = ""
        Me.txt店舗.NnsSelAll = True
        Me.txt店舗.Nnsﾏｲﾅｽ = False
        Me.txt店舗.Size = New System.Drawing.Size(44, 22)
        Me.txt店舗.TabIndex = 1
        Me.txt店舗.Tag = "2"
        Me.txt店舗.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl店舗
        '
        Me.lbl店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗.Location = New System.Drawing.Point(10, 8)
        Me.lbl店舗.Name = "lbl店舗"
        Me.lbl店舗.Size = New System.Drawing.Size(100, 22)
        Me.lbl店舗.TabIndex = 51
        Me.lbl店舗.Text = "店舗コード:"
        Me.lbl店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.LightGreen
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(1, 56)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(230, 32)
        Me.lbl処理区分.TabIndex = 2
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, -4)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 6
        Me.CntHP.TabStop = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 7
        Me.CntFP.TabStop = False
        '
        'Mrsセット物一覧
        '
        Me.Mrsセット物一覧.AllowUserToAddRows = False
        Me.Mrsセット物一覧.AllowUserToDeleteRows = False
        Me.Mrsセット物一覧.AllowUserToResize = False
        Me.Mrsセット物一覧.AllowUserToZoom = False
        Me.Mrsセット物一覧.Location = New System.Drawing.Point(8, 56)
        Me.Mrsセット物一覧.MultiSelect = False
        Me.Mrsセット物一覧.Name = "Mrsセット物一覧"
        Me.Mrsセット物一覧.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Mrsセット物一覧.Size = New System.Drawing.Size(992, 272)
        Me.Mrsセット物一覧.TabIndex = 81
        Me.Mrsセット物一覧.Template = Me.Template13
        Me.Mrsセット物一覧.Text = "GcMultiRow1"
        '
        'FrmH1210SA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.Tab商品)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.FrmKey)
        Me.KeyPreview = True
        Me.Name = "FrmH1210SA"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.Tab商品.ResumeLayout(False)
        Me.tabメイン.ResumeLayout(False)
        Me.tabメイン.PerformLayout()
        Me.PnlMulti_0.ResumeLayout(False)
        Me.PnlMulti_0.PerformLayout()
        Me.PnlMulti_1.ResumeLayout(False)
        Me.PnlMulti_1.PerformLayout()
        Me.Tab価格設定.ResumeLayout(False)
        Me.Tab価格設定.PerformLayout()
        Me.tab発注.ResumeLayout(False)
        Me.tab発注.PerformLayout()
        Me.tabセット物.ResumeLayout(False)
        Me.tabセット物.PerformLayout()
        Me.tabその他.ResumeLayout(False)
        Me.tabその他.PerformLayout()
        Me.Tab顧客売価.ResumeLayout(False)
        Me.Tab顧客売価.PerformLayout()
        Me.FrmKey.ResumeLayout(False)
        Me.FrmKey.PerformLayout()
        CType(Me.PicImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mrsセット物一覧, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
