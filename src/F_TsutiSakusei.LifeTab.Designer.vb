Partial Class F_TsutiSakusei
    Inherits TsutiMainForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeLifeTab()
        '
        'chkSeiMitomein
        '
        Me.chkSeiMitomein.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiMitomein.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiMitomein.Location = New System.Drawing.Point(8, 349)
        Me.chkSeiMitomein.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiMitomein.Name = "chkSeiMitomein"
        Me.chkSeiMitomein.Size = New System.Drawing.Size(54, 18)
        Me.chkSeiMitomein.TabIndex = 17
        Me.chkSeiMitomein.Text = "認印"
        Me.chkSeiMitomein.UseVisualStyleBackColor = True
        Me.chkSeiMitomein.ページ番号 = 3
        Me.chkSeiMitomein.図形プロパティ = "MitomeinUmu"
        Me.chkSeiMitomein.図形名 = "生活_認印"
        Me.chkSeiMitomein.関連コントロール1 = Me.pnlSeiMitomein
        Me.chkSeiMitomein.関連コントロール2 = Me.btnSeiHensyu8
        '
        'pnlSeiMitomein
        '
        Me.pnlSeiMitomein.BackColor = System.Drawing.Color.White
        Me.pnlSeiMitomein.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSeiMitomein.Controls.Add(Me.chkSeiMitomeinHogosya)
        Me.pnlSeiMitomein.Controls.Add(Me.chkSeiMitomeinTannin)
        Me.pnlSeiMitomein.Controls.Add(Me.chkSeiMitomeinKocho)
        Me.pnlSeiMitomein.Location = New System.Drawing.Point(8, 355)
        Me.pnlSeiMitomein.Name = "pnlSeiMitomein"
        Me.pnlSeiMitomein.Size = New System.Drawing.Size(456, 48)
        Me.pnlSeiMitomein.TabIndex = 19
        '
        'chkSeiMitomeinHogosya
        '
        Me.chkSeiMitomeinHogosya.AutoSize = True
        Me.chkSeiMitomeinHogosya.Checked = True
        Me.chkSeiMitomeinHogosya.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiMitomeinHogosya.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiMitomeinHogosya.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiMitomeinHogosya.Location = New System.Drawing.Point(264, 16)
        Me.chkSeiMitomeinHogosya.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiMitomeinHogosya.Name = "chkSeiMitomeinHogosya"
        Me.chkSeiMitomeinHogosya.Size = New System.Drawing.Size(68, 18)
        Me.chkSeiMitomeinHogosya.TabIndex = 2
        Me.chkSeiMitomeinHogosya.Text = "保護者"
        Me.chkSeiMitomeinHogosya.UseVisualStyleBackColor = True
        Me.chkSeiMitomeinHogosya.ページ番号 = 3
        Me.chkSeiMitomeinHogosya.全ページ更新対象 = True
        Me.chkSeiMitomeinHogosya.図形プロパティ = "MitomeinUmuHogosya"
        Me.chkSeiMitomeinHogosya.図形名 = "{P}_認印"
        '
        'chkSeiMitomeinTannin
        '
        Me.chkSeiMitomeinTannin.AutoSize = True
        Me.chkSeiMitomeinTannin.Checked = True
        Me.chkSeiMitomeinTannin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiMitomeinTannin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiMitomeinTannin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiMitomeinTannin.Location = New System.Drawing.Point(168, 16)
        Me.chkSeiMitomeinTannin.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiMitomeinTannin.Name = "chkSeiMitomeinTannin"
        Me.chkSeiMitomeinTannin.Size = New System.Drawing.Size(54, 18)
        Me.chkSeiMitomeinTannin.TabIndex = 1
        Me.chkSeiMitomeinTannin.Text = "担任"
        Me.chkSeiMitomeinTannin.UseVisualStyleBackColor = True
        Me.chkSeiMitomeinTannin.ページ番号 = 3
        Me.chkSeiMitomeinTannin.全ページ更新対象 = True
        Me.chkSeiMitomeinTannin.図形プロパティ = "MitomeinUmuTannin"
        Me.chkSeiMitomeinTannin.図形名 = "{P}_認印"
        '
        'chkSeiMitomeinKocho
        '
        Me.chkSeiMitomeinKocho.AutoSize = True
        Me.chkSeiMitomeinKocho.Checked = True
        Me.chkSeiMitomeinKocho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiMitomeinKocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiMitomeinKocho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiMitomeinKocho.Location = New System.Drawing.Point(72, 16)
        Me.chkSeiMitomeinKocho.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiMitomeinKocho.Name = "chkSeiMitomeinKocho"
        Me.chkSeiMitomeinKocho.Size = New System.Drawing.Size(54, 18)
        Me.chkSeiMitomeinKocho.TabIndex = 0
        Me.chkSeiMitomeinKocho.Text = "校長"
        Me.chkSeiMitomeinKocho.UseVisualStyleBackColor = True
        Me.chkSeiMitomeinKocho.ページ番号 = 3
        Me.chkSeiMitomeinKocho.全ページ更新対象 = True
        Me.chkSeiMitomeinKocho.図形プロパティ = "MitomeinUmuKocho"
        Me.chkSeiMitomeinKocho.図形名 = "{P}_認印"
        '
        'chkSeiKateiRenraku
        '
        Me.chkSeiKateiRenraku.AutoSize = True
        Me.chkSeiKateiRenraku.Checked = True
        Me.chkSeiKateiRenraku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiKateiRenraku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiKateiRenraku.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiKateiRenraku.Location = New System.Drawing.Point(8, 260)
        Me.chkSeiKateiRenraku.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiKateiRenraku.Name = "chkSeiKateiRenraku"
        Me.chkSeiKateiRenraku.Size = New System.Drawing.Size(124, 18)
        Me.chkSeiKateiRenraku.TabIndex = 12
        Me.chkSeiKateiRenraku.Text = "家庭からの連絡"
        Me.chkSeiKateiRenraku.UseVisualStyleBackColor = True
        Me.chkSeiKateiRenraku.ページ番号 = 3
        Me.chkSeiKateiRenraku.図形プロパティ = "KateiRenrakuUmu"
        Me.chkSeiKateiRenraku.図形名 = "生活_家庭からの連絡"
        Me.chkSeiKateiRenraku.関連コントロール1 = Me.btnSeiHensyu6
        '
        'chkSeiTokkatsu
        '
        Me.chkSeiTokkatsu.AutoSize = True
        Me.chkSeiTokkatsu.Checked = True
        Me.chkSeiTokkatsu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiTokkatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiTokkatsu.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiTokkatsu.Location = New System.Drawing.Point(8, 167)
        Me.chkSeiTokkatsu.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiTokkatsu.Name = "chkSeiTokkatsu"
        Me.chkSeiTokkatsu.Size = New System.Drawing.Size(124, 18)
        Me.chkSeiTokkatsu.TabIndex = 7
        Me.chkSeiTokkatsu.Text = "特別活動の記録"
        Me.chkSeiTokkatsu.UseVisualStyleBackColor = True
        Me.chkSeiTokkatsu.ページ番号 = 3
        Me.chkSeiTokkatsu.図形プロパティ = "TokkatsuUmu"
        Me.chkSeiTokkatsu.図形名 = "生活_特別活動の記録,生活_活動のようす"
        Me.chkSeiTokkatsu.関連コントロール1 = Me.btnSeiHensyu4
        Me.chkSeiTokkatsu.関連コントロール2 = Me.pnlSeiTokkatsu
        '
        'pnlSeiTokkatsu
        '
        Me.pnlSeiTokkatsu.BackColor = System.Drawing.Color.White
        Me.pnlSeiTokkatsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSeiTokkatsu.Controls.Add(Me.chkSeiTokkatsuKatsudo)
        Me.pnlSeiTokkatsu.Controls.Add(Me.chkSeiTokkatsuKakari)
        Me.pnlSeiTokkatsu.Location = New System.Drawing.Point(8, 175)
        Me.pnlSeiTokkatsu.Name = "pnlSeiTokkatsu"
        Me.pnlSeiTokkatsu.Size = New System.Drawing.Size(456, 48)
        Me.pnlSeiTokkatsu.TabIndex = 9
        '
        'chkSeiTokkatsuKatsudo
        '
        Me.chkSeiTokkatsuKatsudo.AutoSize = True
        Me.chkSeiTokkatsuKatsudo.Checked = True
        Me.chkSeiTokkatsuKatsudo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiTokkatsuKatsudo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiTokkatsuKatsudo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiTokkatsuKatsudo.Location = New System.Drawing.Point(224, 16)
        Me.chkSeiTokkatsuKatsudo.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiTokkatsuKatsudo.Name = "chkSeiTokkatsuKatsudo"
        Me.chkSeiTokkatsuKatsudo.Size = New System.Drawing.Size(110, 18)
        Me.chkSeiTokkatsuKatsudo.TabIndex = 1
        Me.chkSeiTokkatsuKatsudo.Text = "活動のようす"
        Me.chkSeiTokkatsuKatsudo.UseVisualStyleBackColor = True
        Me.chkSeiTokkatsuKatsudo.ページ番号 = 3
        Me.chkSeiTokkatsuKatsudo.図形プロパティ = "TokkatsuUmuKatsudo"
        Me.chkSeiTokkatsuKatsudo.図形名 = "生活_活動のようす"
        '
        'chkSeiTokkatsuKakari
        '
        Me.chkSeiTokkatsuKakari.AutoSize = True
        Me.chkSeiTokkatsuKakari.Checked = True
        Me.chkSeiTokkatsuKakari.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiTokkatsuKakari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiTokkatsuKakari.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiTokkatsuKakari.Location = New System.Drawing.Point(72, 16)
        Me.chkSeiTokkatsuKakari.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiTokkatsuKakari.Name = "chkSeiTokkatsuKakari"
        Me.chkSeiTokkatsuKakari.Size = New System.Drawing.Size(124, 18)
        Me.chkSeiTokkatsuKakari.TabIndex = 0
        Me.chkSeiTokkatsuKakari.Text = "係・委員会など"
        Me.chkSeiTokkatsuKakari.UseVisualStyleBackColor = True
        Me.chkSeiTokkatsuKakari.ページ番号 = 3
        Me.chkSeiTokkatsuKakari.図形プロパティ = "TokkatsuUmuKakari"
        Me.chkSeiTokkatsuKakari.図形名 = "生活_特別活動の記録,生活_活動のようす"
        '
        'chkSeiSeikatsuHensyu
        '
        Me.chkSeiSeikatsuHensyu.AutoSize = True
        Me.chkSeiSeikatsuHensyu.Checked = True
        Me.chkSeiSeikatsuHensyu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiSeikatsuHensyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiSeikatsuHensyu.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiSeikatsuHensyu.Location = New System.Drawing.Point(8, 8)
        Me.chkSeiSeikatsuHensyu.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiSeikatsuHensyu.Name = "chkSeiSeikatsuHensyu"
        Me.chkSeiSeikatsuHensyu.Size = New System.Drawing.Size(250, 18)
        Me.chkSeiSeikatsuHensyu.TabIndex = 0
        Me.chkSeiSeikatsuHensyu.Text = "学校生活のようす（評価項目など）"
        Me.chkSeiSeikatsuHensyu.UseVisualStyleBackColor = True
        Me.chkSeiSeikatsuHensyu.ページ番号 = 3
        Me.chkSeiSeikatsuHensyu.図形プロパティ = "SeikatsuHensyuUmu"
        Me.chkSeiSeikatsuHensyu.図形名 = "生活_学校生活のようす"
        Me.chkSeiSeikatsuHensyu.関連コントロール1 = Me.pnlSeiHyoka
        Me.chkSeiSeikatsuHensyu.関連コントロール2 = Me.btnSeiHensyu1
        '
        'pnlSeiHyoka
        '
        Me.pnlSeiHyoka.BackColor = System.Drawing.Color.White
        Me.pnlSeiHyoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSeiHyoka.Controls.Add(Me.rdbSeiSeikatsu)
        Me.pnlSeiHyoka.Controls.Add(Me.rdbSeiSeikatsuAll)
        Me.pnlSeiHyoka.Controls.Add(Me.chkSeiSeikatsuNenkan)
        Me.pnlSeiHyoka.Location = New System.Drawing.Point(8, 17)
        Me.pnlSeiHyoka.Name = "pnlSeiHyoka"
        Me.pnlSeiHyoka.Size = New System.Drawing.Size(456, 48)
        Me.pnlSeiHyoka.TabIndex = 2
        '
        'rdbSeiSeikatsu
        '
        Me.rdbSeiSeikatsu.AutoSize = True
        Me.rdbSeiSeikatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiSeikatsu.Location = New System.Drawing.Point(287, 12)
        Me.rdbSeiSeikatsu.MoveType = ComControl.ComRadioButton.遷移タイプ.非遷移
        Me.rdbSeiSeikatsu.Name = "rdbSeiSeikatsu"
        Me.rdbSeiSeikatsu.Size = New System.Drawing.Size(109, 18)
        Me.rdbSeiSeikatsu.TabIndex = 2
        Me.rdbSeiSeikatsu.Text = "12学期＋年間"
        Me.rdbSeiSeikatsu.TRUE値 = 1
        Me.rdbSeiSeikatsu.UseVisualStyleBackColor = True
        Me.rdbSeiSeikatsu.ページ番号 = 3
        Me.rdbSeiSeikatsu.図形プロパティ = "SeikatsuYosu.HeaderKihon.RetsuNenType"
        Me.rdbSeiSeikatsu.図形名 = "生活_学校生活のようす"
        '
        'rdbSeiSeikatsuAll
        '
        Me.rdbSeiSeikatsuAll.AutoSize = True
        Me.rdbSeiSeikatsuAll.Checked = True
        Me.rdbSeiSeikatsuAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiSeikatsuAll.Location = New System.Drawing.Point(153, 12)
        Me.rdbSeiSeikatsuAll.MoveType = ComControl.ComRadioButton.遷移タイプ.非遷移
        Me.rdbSeiSeikatsuAll.Name = "rdbSeiSeikatsuAll"
        Me.rdbSeiSeikatsuAll.Size = New System.Drawing.Size(116, 18)
        Me.rdbSeiSeikatsuAll.TabIndex = 1
        Me.rdbSeiSeikatsuAll.TabStop = True
        Me.rdbSeiSeikatsuAll.Text = "123学期＋年間"
        Me.rdbSeiSeikatsuAll.UseVisualStyleBackColor = True
        Me.rdbSeiSeikatsuAll.ページ番号 = 3
        Me.rdbSeiSeikatsuAll.リアルタイム再描画 = False
        Me.rdbSeiSeikatsuAll.図形プロパティ = "SeikatsuYosu.HeaderKihon.RetsuNenType"
        Me.rdbSeiSeikatsuAll.図形名 = "生活_学校生活のようす"
        '
        'chkSeiSeikatsuNenkan
        '
        Me.chkSeiSeikatsuNenkan.AutoSize = True
        Me.chkSeiSeikatsuNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiSeikatsuNenkan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiSeikatsuNenkan.Location = New System.Drawing.Point(15, 13)
        Me.chkSeiSeikatsuNenkan.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSeiSeikatsuNenkan.Name = "chkSeiSeikatsuNenkan"
        Me.chkSeiSeikatsuNenkan.Size = New System.Drawing.Size(124, 18)
        Me.chkSeiSeikatsuNenkan.TabIndex = 0
        Me.chkSeiSeikatsuNenkan.Text = "年間評価の表示"
        Me.chkSeiSeikatsuNenkan.UseVisualStyleBackColor = True
        Me.chkSeiSeikatsuNenkan.ページ番号 = 3
        Me.chkSeiSeikatsuNenkan.図形プロパティ = "SeikatsuYosu.HeaderKihon.NenkanHyokaFlg"
        Me.chkSeiSeikatsuNenkan.図形名 = "生活_学校生活のようす"
        Me.chkSeiSeikatsuNenkan.関連コントロール1 = Me.rdbSeiSeikatsuAll
        Me.chkSeiSeikatsuNenkan.関連コントロール2 = Me.rdbSeiSeikatsu
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(8, 434)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(456, 1)
        Me.Label15.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(8, 284)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(456, 1)
        Me.Label16.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Location = New System.Drawing.Point(8, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(177, 15)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "【学校生活のようす】"
        '
        'pnlSeiReport
        '
        Me.pnlSeiReport.BackColor = System.Drawing.Color.White
        Me.pnlSeiReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSeiReport.Controls.Add(Me.rdbSeiReportNenkan)
        Me.pnlSeiReport.Controls.Add(Me.rdbSeiReportGakki)
        Me.pnlSeiReport.Location = New System.Drawing.Point(264, 8)
        Me.pnlSeiReport.Name = "pnlSeiReport"
        Me.pnlSeiReport.Size = New System.Drawing.Size(216, 24)
        Me.pnlSeiReport.TabIndex = 0
        '
        'rdbSeiReportNenkan
        '
        Me.rdbSeiReportNenkan.AutoSize = True
        Me.rdbSeiReportNenkan.Checked = True
        Me.rdbSeiReportNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiReportNenkan.Location = New System.Drawing.Point(112, 2)
        Me.rdbSeiReportNenkan.Name = "rdbSeiReportNenkan"
        Me.rdbSeiReportNenkan.Size = New System.Drawing.Size(85, 18)
        Me.rdbSeiReportNenkan.TabIndex = 1
        Me.rdbSeiReportNenkan.TabStop = True
        Me.rdbSeiReportNenkan.Text = "年間表示"
        Me.rdbSeiReportNenkan.UseVisualStyleBackColor = True
        '
        'rdbSeiReportGakki
        '
        Me.rdbSeiReportGakki.AutoSize = True
        Me.rdbSeiReportGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiReportGakki.Location = New System.Drawing.Point(8, 2)
        Me.rdbSeiReportGakki.Name = "rdbSeiReportGakki"
        Me.rdbSeiReportGakki.Size = New System.Drawing.Size(85, 18)
        Me.rdbSeiReportGakki.TabIndex = 0
        Me.rdbSeiReportGakki.Text = "学期表示"
        Me.rdbSeiReportGakki.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(168, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(91, 14)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "【表示形式】"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.pnlSyu)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(488, 608)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "修了証"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'pnlSyu
        '
        Me.pnlSyu.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.pnlSyu.Controls.Add(Me.Label29)
        Me.pnlSyu.Controls.Add(Me.btnKomokuAdd4)
        Me.pnlSyu.Controls.Add(Me.Label30)
        Me.pnlSyu.Controls.Add(Me.pnlSyuSyuryosyo)
        Me.pnlSyu.Controls.Add(Me.pnlSyuPattern)
        Me.pnlSyu.Controls.Add(Me.Label27)
        Me.pnlSyu.Controls.Add(Me.pnlSyuReport)
        Me.pnlSyu.Controls.Add(Me.Label28)
        Me.pnlSyu.Location = New System.Drawing.Point(0, 0)
        Me.pnlSyu.Name = "pnlSyu"
        Me.pnlSyu.Size = New System.Drawing.Size(488, 605)
        Me.pnlSyu.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(8, 587)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(341, 12)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "(右クリックメニューで「削除」を選択すると削除されます。)"
        '
        'btnKomokuAdd4
        '
        Me.btnKomokuAdd4.BackColor = System.Drawing.SystemColors.Control
        Me.btnKomokuAdd4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnKomokuAdd4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnKomokuAdd4.Location = New System.Drawing.Point(384, 575)
        Me.btnKomokuAdd4.Name = "btnKomokuAdd4"
        Me.btnKomokuAdd4.Size = New System.Drawing.Size(96, 24)
        Me.btnKomokuAdd4.TabIndex = 3
        Me.btnKomokuAdd4.Text = "項目の追加"
        Me.btnKomokuAdd4.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label30.Location = New System.Drawing.Point(8, 570)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(203, 14)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "画面にない項目を追加します。"
        '
        'pnlSyuSyuryosyo
        '
        Me.pnlSyuSyuryosyo.BackColor = System.Drawing.Color.White
        Me.pnlSyuSyuryosyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSyuSyuryosyo.Controls.Add(Me.btnSyuHensyu1)
        Me.pnlSyuSyuryosyo.Controls.Add(Me.chkSyuSyuryosyo)
        Me.pnlSyuSyuryosyo.Controls.Add(Me.Label31)
        Me.pnlSyuSyuryosyo.Controls.Add(Me.pnlPatternSyuC)
        Me.pnlSyuSyuryosyo.Controls.Add(Me.pnlPatternSyuB)
        Me.pnlSyuSyuryosyo.Location = New System.Drawing.Point(8, 112)
        Me.pnlSyuSyuryosyo.Name = "pnlSyuSyuryosyo"
        Me.pnlSyuSyuryosyo.Size = New System.Drawing.Size(472, 452)
        Me.pnlSyuSyuryosyo.TabIndex = 2
        '
        'btnSyuHensyu1
        '
        Me.btnSyuHensyu1.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSyuHensyu1.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu1.Location = New System.Drawing.Point(392, 8)
        Me.btnSyuHensyu1.Name = "btnSyuHensyu1"
        Me.btnSyuHensyu1.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu1.TabIndex = 1
        Me.btnSyuHensyu1.Text = "編集"
        Me.btnSyuHensyu1.UseVisualStyleBackColor = False
        '
        'chkSyuSyuryosyo
        '
        Me.chkSyuSyuryosyo.AutoSize = True
        Me.chkSyuSyuryosyo.Checked = True
        Me.chkSyuSyuryosyo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuSyuryosyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuSyuryosyo.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuSyuryosyo.Location = New System.Drawing.Point(8, 8)
        Me.chkSyuSyuryosyo.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuSyuryosyo.Name = "chkSyuSyuryosyo"
        Me.chkSyuSyuryosyo.Size = New System.Drawing.Size(110, 18)
        Me.chkSyuSyuryosyo.TabIndex = 0
        Me.chkSyuSyuryosyo.Text = "修了証の項目"
        Me.chkSyuSyuryosyo.UseVisualStyleBackColor = True
        Me.chkSyuSyuryosyo.ページ番号 = 4
        Me.chkSyuSyuryosyo.図形プロパティ = "SyuryosyoUmu"
        Me.chkSyuSyuryosyo.図形名 = "修了証_タイトル,修了証_画像,修了証_学校名,修了証_学校名タイトル,修了証_学年,修" &
    "了証_校長名,修了証_校長名タイトル,修了証_児童名,修了証_児童名タイトル,修了証_修了年月日,修了証_生年月日,修了" &
    "証_文章1,修了証_文章2,修了証_文章3,修了証_文章4,修了証_枠"
        Me.chkSyuSyuryosyo.関連コントロール1 = Me.btnSyuHensyu1
        '
        'Label31
        '
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label31.Location = New System.Drawing.Point(8, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(456, 1)
        Me.Label31.TabIndex = 22
        '
        'pnlPatternSyuC
        '
        Me.pnlPatternSyuC.Controls.Add(Me.btnSyuHensyu8)
        Me.pnlPatternSyuC.Controls.Add(Me.chkSyuJidoInfo)
        Me.pnlPatternSyuC.Controls.Add(Me.Label36)
        Me.pnlPatternSyuC.Controls.Add(Me.btnSyuHensyu7)
        Me.pnlPatternSyuC.Controls.Add(Me.chkSyuMitomein)
        Me.pnlPatternSyuC.Controls.Add(Me.pnlSyuMitomein)
        Me.pnlPatternSyuC.Controls.Add(Me.btnSyuHensyu6)
        Me.pnlPatternSyuC.Controls.Add(Me.chkSyuKateiRenraku)
        Me.pnlPatternSyuC.Controls.Add(Me.Label35)
        Me.pnlPatternSyuC.Controls.Add(Me.btnSyuHensyu5)
        Me.pnlPatternSyuC.Controls.Add(Me.chkSyuSyukketsu)
        Me.pnlPatternSyuC.Controls.Add(Me.pnlSyuSyukketsu)
        Me.pnlPatternSyuC.Controls.Add(Me.btnSyuHensyu4)
        Me.pnlPatternSyuC.Controls.Add(Me.chkSyuShintaiSokutei)
        Me.pnlPatternSyuC.Controls.Add(Me.Label34)
        Me.pnlPatternSyuC.Controls.Add(Me.btnSyuHensyu3)
        Me.pnlPatternSyuC.Controls.Add(Me.chkSyuHeikinTaii)
        Me.pnlPatternSyuC.Controls.Add(Me.Label33)
        Me.pnlPatternSyuC.Location = New System.Drawing.Point(0, 80)
        Me.pnlPatternSyuC.Name = "pnlPatternSyuC"
        Me.pnlPatternSyuC.Size = New System.Drawing.Size(472, 312)
        Me.pnlPatternSyuC.TabIndex = 3
        '
        'btnSyuHensyu8
        '
        Me.btnSyuHensyu8.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSyuHensyu8.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu8.Location = New System.Drawing.Point(392, 272)
        Me.btnSyuHensyu8.Name = "btnSyuHensyu8"
        Me.btnSyuHensyu8.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu8.TabIndex = 13
        Me.btnSyuHensyu8.Text = "編集"
        Me.btnSyuHensyu8.UseVisualStyleBackColor = False
        '
        'chkSyuJidoInfo
        '
        Me.chkSyuJidoInfo.AutoSize = True
        Me.chkSyuJidoInfo.Checked = True
        Me.chkSyuJidoInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuJidoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuJidoInfo.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuJidoInfo.Location = New System.Drawing.Point(8, 272)
        Me.chkSyuJidoInfo.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuJidoInfo.Name = "chkSyuJidoInfo"
        Me.chkSyuJidoInfo.Size = New System.Drawing.Size(180, 18)
        Me.chkSyuJidoInfo.TabIndex = 12
        Me.chkSyuJidoInfo.Text = "年組／番号／氏名／学期"
        Me.chkSyuJidoInfo.UseVisualStyleBackColor = True
        Me.chkSyuJidoInfo.ページ番号 = 4
        Me.chkSyuJidoInfo.図形プロパティ = "JidoGakkimeiInfoUmu"
        Me.chkSyuJidoInfo.図形名 = "修了証_児童情報,修了証_学期名"
        Me.chkSyuJidoInfo.関連コントロール1 = Me.btnSyuHensyu8
        '
        'Label36
        '
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label36.Location = New System.Drawing.Point(8, 296)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(456, 1)
        Me.Label36.TabIndex = 43
        '
        'btnSyuHensyu7
        '
        Me.btnSyuHensyu7.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSyuHensyu7.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu7.Location = New System.Drawing.Point(392, 200)
        Me.btnSyuHensyu7.Name = "btnSyuHensyu7"
        Me.btnSyuHensyu7.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu7.TabIndex = 10
        Me.btnSyuHensyu7.Text = "編集"
        Me.btnSyuHensyu7.UseVisualStyleBackColor = False
        '
        'chkSyuMitomein
        '
        Me.chkSyuMitomein.AutoSize = True
        Me.chkSyuMitomein.Checked = True
        Me.chkSyuMitomein.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuMitomein.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuMitomein.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuMitomein.Location = New System.Drawing.Point(8, 200)
        Me.chkSyuMitomein.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuMitomein.Name = "chkSyuMitomein"
        Me.chkSyuMitomein.Size = New System.Drawing.Size(54, 18)
        Me.chkSyuMitomein.TabIndex = 9
        Me.chkSyuMitomein.Text = "認印"
        Me.chkSyuMitomein.UseVisualStyleBackColor = True
        Me.chkSyuMitomein.ページ番号 = 4
        Me.chkSyuMitomein.図形プロパティ = "MitomeinUmu"
        Me.chkSyuMitomein.図形名 = "修了証_認印"
        Me.chkSyuMitomein.関連コントロール1 = Me.btnSyuHensyu7
        Me.chkSyuMitomein.関連コントロール2 = Me.pnlSyuMitomein
        '
        'pnlSyuMitomein
        '
        Me.pnlSyuMitomein.BackColor = System.Drawing.Color.White
        Me.pnlSyuMitomein.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSyuMitomein.Controls.Add(Me.chkSyuMitomeinHogosya)
        Me.pnlSyuMitomein.Controls.Add(Me.chkSyuMitomeinTannin)
        Me.pnlSyuMitomein.Controls.Add(Me.chkSyuMitomeinKocho)
        Me.pnlSyuMitomein.Location = New System.Drawing.Point(8, 208)
        Me.pnlSyuMitomein.Name = "pnlSyuMitomein"
        Me.pnlSyuMitomein.Size = New System.Drawing.Size(456, 48)
        Me.pnlSyuMitomein.TabIndex = 11
        '
        'chkSyuMitomeinHogosya
        '
        Me.chkSyuMitomeinHogosya.AutoSize = True
        Me.chkSyuMitomeinHogosya.Checked = True
        Me.chkSyuMitomeinHogosya.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuMitomeinHogosya.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuMitomeinHogosya.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuMitomeinHogosya.Location = New System.Drawing.Point(264, 16)
        Me.chkSyuMitomeinHogosya.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuMitomeinHogosya.Name = "chkSyuMitomeinHogosya"
        Me.chkSyuMitomeinHogosya.Size = New System.Drawing.Size(68, 18)
        Me.chkSyuMitomeinHogosya.TabIndex = 2
        Me.chkSyuMitomeinHogosya.Text = "保護者"
        Me.chkSyuMitomeinHogosya.UseVisualStyleBackColor = True
        Me.chkSyuMitomeinHogosya.ページ番号 = 4
        Me.chkSyuMitomeinHogosya.全ページ更新対象 = True
        Me.chkSyuMitomeinHogosya.図形プロパティ = "MitomeinUmuHogosya"
        Me.chkSyuMitomeinHogosya.図形名 = "{P}_認印"
        '
        'chkSyuMitomeinTannin
        '
        Me.chkSyuMitomeinTannin.AutoSize = True
        Me.chkSyuMitomeinTannin.Checked = True
        Me.chkSyuMitomeinTannin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuMitomeinTannin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuMitomeinTannin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuMitomeinTannin.Location = New System.Drawing.Point(168, 16)
        Me.chkSyuMitomeinTannin.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuMitomeinTannin.Name = "chkSyuMitomeinTannin"
        Me.chkSyuMitomeinTannin.Size = New System.Drawing.Size(54, 18)
        Me.chkSyuMitomeinTannin.TabIndex = 1
        Me.chkSyuMitomeinTannin.Text = "担任"
        Me.chkSyuMitomeinTannin.UseVisualStyleBackColor = True
        Me.chkSyuMitomeinTannin.ページ番号 = 4
        Me.chkSyuMitomeinTannin.全ページ更新対象 = True
        Me.chkSyuMitomeinTannin.図形プロパティ = "MitomeinUmuTannin"
        Me.chkSyuMitomeinTannin.図形名 = "{P}_認印"
        '
        'chkSyuMitomeinKocho
        '
        Me.chkSyuMitomeinKocho.AutoSize = True
        Me.chkSyuMitomeinKocho.Checked = True
        Me.chkSyuMitomeinKocho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuMitomeinKocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuMitomeinKocho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuMitomeinKocho.Location = New System.Drawing.Point(72, 16)
        Me.chkSyuMitomeinKocho.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuMitomeinKocho.Name = "chkSyuMitomeinKocho"
        Me.chkSyuMitomeinKocho.Size = New System.Drawing.Size(54, 18)
        Me.chkSyuMitomeinKocho.TabIndex = 0
        Me.chkSyuMitomeinKocho.Text = "校長"
        Me.chkSyuMitomeinKocho.UseVisualStyleBackColor = True
        Me.chkSyuMitomeinKocho.ページ番号 = 4
        Me.chkSyuMitomeinKocho.全ページ更新対象 = True
        Me.chkSyuMitomeinKocho.図形プロパティ = "MitomeinUmuKocho"
        Me.chkSyuMitomeinKocho.図形名 = "{P}_認印"
        '
        'btnSyuHensyu6
        '
        Me.btnSyuHensyu6.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSyuHensyu6.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu6.Location = New System.Drawing.Point(392, 160)
        Me.btnSyuHensyu6.Name = "btnSyuHensyu6"
        Me.btnSyuHensyu6.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu6.TabIndex = 8
        Me.btnSyuHensyu6.Text = "編集"
        Me.btnSyuHensyu6.UseVisualStyleBackColor = False
        '
        'chkSyuKateiRenraku
        '
        Me.chkSyuKateiRenraku.AutoSize = True
        Me.chkSyuKateiRenraku.Checked = True
        Me.chkSyuKateiRenraku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuKateiRenraku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuKateiRenraku.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuKateiRenraku.Location = New System.Drawing.Point(8, 160)
        Me.chkSyuKateiRenraku.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuKateiRenraku.Name = "chkSyuKateiRenraku"
        Me.chkSyuKateiRenraku.Size = New System.Drawing.Size(124, 18)
        Me.chkSyuKateiRenraku.TabIndex = 7
        Me.chkSyuKateiRenraku.Text = "家庭からの連絡"
        Me.chkSyuKateiRenraku.UseVisualStyleBackColor = True
        Me.chkSyuKateiRenraku.ページ番号 = 4
        Me.chkSyuKateiRenraku.図形プロパティ = "KateiRenrakuUmu"
        Me.chkSyuKateiRenraku.図形名 = "修了証_家庭からの連絡"
        Me.chkSyuKateiRenraku.関連コントロール1 = Me.btnSyuHensyu6
        '
        'Label35
        '
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label35.Location = New System.Drawing.Point(8, 184)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(456, 1)
        Me.Label35.TabIndex = 37
        '
        'btnSyuHensyu5
        '
        Me.btnSyuHensyu5.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSyuHensyu5.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu5.Location = New System.Drawing.Point(392, 88)
        Me.btnSyuHensyu5.Name = "btnSyuHensyu5"
        Me.btnSyuHensyu5.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu5.TabIndex = 5
        Me.btnSyuHensyu5.Text = "編集"
        Me.btnSyuHensyu5.UseVisualStyleBackColor = False
        '
        'chkSyuSyukketsu
        '
        Me.chkSyuSyukketsu.AutoSize = True
        Me.chkSyuSyukketsu.Checked = True
        Me.chkSyuSyukketsu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuSyukketsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuSyukketsu.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuSyukketsu.Location = New System.Drawing.Point(8, 88)
        Me.chkSyuSyukketsu.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuSyukketsu.Name = "chkSyuSyukketsu"
        Me.chkSyuSyukketsu.Size = New System.Drawing.Size(96, 18)
        Me.chkSyuSyukketsu.TabIndex = 4
        Me.chkSyuSyukketsu.Text = "出欠の記録"
        Me.chkSyuSyukketsu.UseVisualStyleBackColor = True
        Me.chkSyuSyukketsu.ページ番号 = 4
        Me.chkSyuSyukketsu.図形プロパティ = "SyukketsuUmu"
        Me.chkSyuSyukketsu.図形名 = "修了証_出欠の記録,修了証_出欠備考"
        Me.chkSyuSyukketsu.関連コントロール1 = Me.pnlSyuSyukketsu
        Me.chkSyuSyukketsu.関連コントロール2 = Me.btnSyuHensyu5
        '
        'pnlSyuSyukketsu
        '
        Me.pnlSyuSyukketsu.BackColor = System.Drawing.Color.White
        Me.pnlSyuSyukketsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSyuSyukketsu.Controls.Add(Me.rdbSyuSyukketsuSyukeiGakki)
        Me.pnlSyuSyukketsu.Controls.Add(Me.rdbSyuSyukketsuSyukeiTsuki)
        Me.pnlSyuSyukketsu.Location = New System.Drawing.Point(8, 96)
        Me.pnlSyuSyukketsu.Name = "pnlSyuSyukketsu"
        Me.pnlSyuSyukketsu.Size = New System.Drawing.Size(456, 48)
        Me.pnlSyuSyukketsu.TabIndex = 6
        '
        'rdbSyuSyukketsuSyukeiGakki
        '
        Me.rdbSyuSyukketsuSyukeiGakki.AutoSize = True
        Me.rdbSyuSyukketsuSyukeiGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSyuSyukketsuSyukeiGakki.Location = New System.Drawing.Point(208, 16)
        Me.rdbSyuSyukketsuSyukeiGakki.MoveType = ComControl.ComRadioButton.遷移タイプ.非遷移
        Me.rdbSyuSyukketsuSyukeiGakki.Name = "rdbSyuSyukketsuSyukeiGakki"
        Me.rdbSyuSyukketsuSyukeiGakki.Size = New System.Drawing.Size(67, 18)
        Me.rdbSyuSyukketsuSyukeiGakki.TabIndex = 1
        Me.rdbSyuSyukketsuSyukeiGakki.Text = "学期別"
        Me.rdbSyuSyukketsuSyukeiGakki.TRUE値 = 1
        Me.rdbSyuSyukketsuSyukeiGakki.UseVisualStyleBackColor = True
        Me.rdbSyuSyukketsuSyukeiGakki.ページ番号 = 4
        Me.rdbSyuSyukketsuSyukeiGakki.全ページ更新対象 = True
        Me.rdbSyuSyukketsuSyukeiGakki.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbSyuSyukketsuSyukeiGakki.図形名 = "{P}_出欠の記録"
        '
        'rdbSyuSyukketsuSyukeiTsuki
        '
        Me.rdbSyuSyukketsuSyukeiTsuki.AutoSize = True
        Me.rdbSyuSyukketsuSyukeiTsuki.Checked = True
        Me.rdbSyuSyukketsuSyukeiTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSyuSyukketsuSyukeiTsuki.Location = New System.Drawing.Point(72, 16)
        Me.rdbSyuSyukketsuSyukeiTsuki.MoveType = ComControl.ComRadioButton.遷移タイプ.非遷移
        Me.rdbSyuSyukketsuSyukeiTsuki.Name = "rdbSyuSyukketsuSyukeiTsuki"
        Me.rdbSyuSyukketsuSyukeiTsuki.Size = New System.Drawing.Size(53, 18)
        Me.rdbSyuSyukketsuSyukeiTsuki.TabIndex = 0
        Me.rdbSyuSyukketsuSyukeiTsuki.TabStop = True
        Me.rdbSyuSyukketsuSyukeiTsuki.Text = "月別"
        Me.rdbSyuSyukketsuSyukeiTsuki.UseVisualStyleBackColor = True
        Me.rdbSyuSyukketsuSyukeiTsuki.ページ番号 = 4
        Me.rdbSyuSyukketsuSyukeiTsuki.全ページ更新対象 = True
        Me.rdbSyuSyukketsuSyukeiTsuki.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbSyuSyukketsuSyukeiTsuki.図形名 = "{P}_出欠の記録"
        '
        'btnSyuHensyu4
        '
        Me.btnSyuHensyu4.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSyuHensyu4.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu4.Location = New System.Drawing.Point(392, 48)
        Me.btnSyuHensyu4.Name = "btnSyuHensyu4"
        Me.btnSyuHensyu4.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu4.TabIndex = 3
        Me.btnSyuHensyu4.Text = "編集"
        Me.btnSyuHensyu4.UseVisualStyleBackColor = False
        '
        'chkSyuShintaiSokutei
        '
        Me.chkSyuShintaiSokutei.AutoSize = True
        Me.chkSyuShintaiSokutei.Checked = True
        Me.chkSyuShintaiSokutei.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuShintaiSokutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuShintaiSokutei.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuShintaiSokutei.Location = New System.Drawing.Point(8, 48)
        Me.chkSyuShintaiSokutei.MoveType = ComControl.ComCheckBox.遷移タイプ.非遷移
        Me.chkSyuShintaiSokutei.Name = "chkSyuShintaiSokutei"
        Me.chkSyuShintaiSokutei.Size = New System.Drawing.Size(124, 18)
        Me.chkSyuShintaiSokutei.TabIndex = 2
        Me.chkSyuShintaiSokutei.Text = "身体測定の記録"
        Me.chkSyuShintaiSokutei.UseVisualStyleBackColor = True
        Me.chkSyuShintaiSokutei.ページ番号 = 4
        Me.chkSyuShintaiSokutei.図形プロパティ = "ShintaiSokuteiUmu"
        Me.chkSyuShintaiSokutei.図形名 = "修了証_身体測定の記録"
        Me.chkSyuShintaiSokutei.関連コントロール1 = Me.btnSyuHensyu4
        '
        'Label34
        '
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label34.Location = New System.Drawing.Point(8, 72)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(456, 1)
        Me.Label34.TabIndex = 31
        '
        'btnSyuHensyu3
        '
        Me.btnSyuHensyu3.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    End Sub

End Class
