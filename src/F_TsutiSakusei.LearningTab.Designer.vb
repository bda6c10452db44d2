Partial Class F_TsutiSakusei
    Inherits PRJ_TsutiSakusei.TsutiMainForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeLearningTab()
        '
        'rdbGakGakusyuSyokenGak
        '
        Me.rdbGakGakusyuSyokenGak.Text = "学習所見の表示"
        Me.rdbGakGakusyuSyokenGak.UseVisualStyleBackColor = True
        Me.rdbGakGakusyuSyokenGak.ページ番号 = 2
        Me.rdbGakGakusyuSyokenGak.図形プロパティ = "SyokenType"
        Me.rdbGakGakusyuSyokenGak.図形名 = "学習_学習所見"
        '
        'chkGakGakusyuHyotei
        '
        Me.chkGakGakusyuHyotei.AutoSize = True
        Me.chkGakGakusyuHyotei.Checked = True
        Me.chkGakGakusyuHyotei.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakGakusyuHyotei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakGakusyuHyotei.ForeColor = System.Drawing.Color.Maroon
        Me.chkGakGakusyuHyotei.Location = New System.Drawing.Point(28, 181)
        Me.chkGakGakusyuHyotei.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkGakGakusyuHyotei.Name = "chkGakGakusyuHyotei"
        Me.chkGakGakusyuHyotei.Size = New System.Drawing.Size(96, 18)
        Me.chkGakGakusyuHyotei.TabIndex = 6
        Me.chkGakGakusyuHyotei.Text = "評定の表示"
        Me.chkGakGakusyuHyotei.UseVisualStyleBackColor = True
        Me.chkGakGakusyuHyotei.ページ番号 = 2
        Me.chkGakGakusyuHyotei.図形プロパティ = "GakusyuHyoteiUmu"
        Me.chkGakGakusyuHyotei.図形名 = "学習_学習のようす評定,学習_学習のようす"
        Me.chkGakGakusyuHyotei.関連コントロール1 = Me.btnGakHensyu4
        '
        'chkGakGakusyuHyoka
        '
        Me.chkGakGakusyuHyoka.AutoSize = True
        Me.chkGakGakusyuHyoka.Checked = True
        Me.chkGakGakusyuHyoka.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakGakusyuHyoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakGakusyuHyoka.ForeColor = System.Drawing.Color.Maroon
        Me.chkGakGakusyuHyoka.Location = New System.Drawing.Point(28, 77)
        Me.chkGakGakusyuHyoka.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkGakGakusyuHyoka.Name = "chkGakGakusyuHyoka"
        Me.chkGakGakusyuHyoka.Size = New System.Drawing.Size(96, 18)
        Me.chkGakGakusyuHyoka.TabIndex = 3
        Me.chkGakGakusyuHyoka.Text = "評価の表示"
        Me.chkGakGakusyuHyoka.UseVisualStyleBackColor = True
        Me.chkGakGakusyuHyoka.ページ番号 = 2
        Me.chkGakGakusyuHyoka.図形プロパティ = "GakusyuHyokaUmu"
        Me.chkGakGakusyuHyoka.図形名 = "学習_学習のようす評価,学習_学習のようす"
        Me.chkGakGakusyuHyoka.関連コントロール1 = Me.pnlGakGakusyuHyoka
        Me.chkGakGakusyuHyoka.関連コントロール2 = Me.btnGakHensyu2
        '
        'pnlGakGakusyuHyoka
        '
        Me.pnlGakGakusyuHyoka.BackColor = System.Drawing.Color.White
        Me.pnlGakGakusyuHyoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGakGakusyuHyoka.Controls.Add(Me.btnGakHensyu3)
        Me.pnlGakGakusyuHyoka.Controls.Add(Me.rdbGakGakusyuHyoka3)
        Me.pnlGakGakusyuHyoka.Controls.Add(Me.rdbGakGakusyuHyoka1)
        Me.pnlGakGakusyuHyoka.Location = New System.Drawing.Point(28, 85)
        Me.pnlGakGakusyuHyoka.Name = "pnlGakGakusyuHyoka"
        Me.pnlGakGakusyuHyoka.Size = New System.Drawing.Size(436, 80)
        Me.pnlGakGakusyuHyoka.TabIndex = 5
        '
        'btnGakHensyu3
        '
        Me.btnGakHensyu3.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu3.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu3.Location = New System.Drawing.Point(364, 48)
        Me.btnGakHensyu3.Name = "btnGakHensyu3"
        Me.btnGakHensyu3.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu3.TabIndex = 16
        Me.btnGakHensyu3.Text = "編集"
        Me.btnGakHensyu3.UseVisualStyleBackColor = False
        Me.btnGakHensyu3.Visible = False
        '
        'rdbGakGakusyuHyoka3
        '
        Me.rdbGakGakusyuHyoka3.AutoSize = True
        Me.rdbGakGakusyuHyoka3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakGakusyuHyoka3.Location = New System.Drawing.Point(8, 48)
        Me.rdbGakGakusyuHyoka3.Name = "rdbGakGakusyuHyoka3"
        Me.rdbGakGakusyuHyoka3.Size = New System.Drawing.Size(179, 18)
        Me.rdbGakGakusyuHyoka3.TabIndex = 1
        Me.rdbGakGakusyuHyoka3.Text = "ことばで表示(３列表示)"
        Me.rdbGakGakusyuHyoka3.UseVisualStyleBackColor = True
        '
        'rdbGakGakusyuHyoka1
        '
        Me.rdbGakGakusyuHyoka1.AutoSize = True
        Me.rdbGakGakusyuHyoka1.Checked = True
        Me.rdbGakGakusyuHyoka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakGakusyuHyoka1.Location = New System.Drawing.Point(8, 16)
        Me.rdbGakGakusyuHyoka1.Name = "rdbGakGakusyuHyoka1"
        Me.rdbGakGakusyuHyoka1.Size = New System.Drawing.Size(179, 18)
        Me.rdbGakGakusyuHyoka1.TabIndex = 0
        Me.rdbGakGakusyuHyoka1.TabStop = True
        Me.rdbGakGakusyuHyoka1.Text = "◎○△で表示(１列表示)"
        Me.rdbGakGakusyuHyoka1.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Maroon
        Me.Label42.Location = New System.Drawing.Point(98, 371)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 12)
        Me.Label42.TabIndex = 15
        Me.Label42.Text = "（特別支援）"
        '
        'chkGakGakusyuHensyu
        '
        Me.chkGakGakusyuHensyu.AutoSize = True
        Me.chkGakGakusyuHensyu.Checked = True
        Me.chkGakGakusyuHensyu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakGakusyuHensyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakGakusyuHensyu.ForeColor = System.Drawing.Color.Maroon
        Me.chkGakGakusyuHensyu.Location = New System.Drawing.Point(8, 8)
        Me.chkGakGakusyuHensyu.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkGakGakusyuHensyu.Name = "chkGakGakusyuHensyu"
        Me.chkGakGakusyuHensyu.Size = New System.Drawing.Size(222, 18)
        Me.chkGakGakusyuHensyu.TabIndex = 0
        Me.chkGakGakusyuHensyu.Text = "学習のようす（評価項目など）"
        Me.chkGakGakusyuHensyu.UseVisualStyleBackColor = True
        Me.chkGakGakusyuHensyu.ページ番号 = 2
        Me.chkGakGakusyuHensyu.図形プロパティ = "GakusyuHensyuUmu"
        Me.chkGakGakusyuHensyu.図形名 = "学習_学習のようす,学習_学習のようすタイトル,学習_学習のようす評定,学習_学習のようす評価"
        Me.chkGakGakusyuHensyu.関連コントロール1 = Me.chkGakGakusyuNenkan
        Me.chkGakGakusyuHensyu.関連コントロール2 = Me.rdbGakGakusyuAll
        Me.chkGakGakusyuHensyu.関連コントロール3 = Me.rdbGakGakusyu
        Me.chkGakGakusyuHensyu.関連コントロール4 = Me.btnGakHensyu1
        '
        'chkGakGakusyuNenkan
        '
        Me.chkGakGakusyuNenkan.AutoSize = True
        Me.chkGakGakusyuNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakGakusyuNenkan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakGakusyuNenkan.Location = New System.Drawing.Point(15, 13)
        Me.chkGakGakusyuNenkan.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkGakGakusyuNenkan.Name = "chkGakGakusyuNenkan"
        Me.chkGakGakusyuNenkan.Size = New System.Drawing.Size(124, 18)
        Me.chkGakGakusyuNenkan.TabIndex = 0
        Me.chkGakGakusyuNenkan.Text = "年間評価の表示"
        Me.chkGakGakusyuNenkan.UseVisualStyleBackColor = True
        Me.chkGakGakusyuNenkan.ページ番号 = 2
        Me.chkGakGakusyuNenkan.図形プロパティ = "GakusyuYosu.HeaderKihon.NenkanHyokaFlg"
        Me.chkGakGakusyuNenkan.図形名 = "学習_学習のようす"
        Me.chkGakGakusyuNenkan.関連コントロール1 = Me.rdbGakGakusyuAll
        Me.chkGakGakusyuNenkan.関連コントロール2 = Me.rdbGakGakusyu
        '
        'rdbGakGakusyuAll
        '
        Me.rdbGakGakusyuAll.AutoSize = True
        Me.rdbGakGakusyuAll.Checked = True
        Me.rdbGakGakusyuAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakGakusyuAll.Location = New System.Drawing.Point(153, 12)
        Me.rdbGakGakusyuAll.MoveType = ComControl.ComRadioButton.遷移タイプ.Ｌ横
        Me.rdbGakGakusyuAll.Name = "rdbGakGakusyuAll"
        Me.rdbGakGakusyuAll.Size = New System.Drawing.Size(116, 18)
        Me.rdbGakGakusyuAll.TabIndex = 1
        Me.rdbGakGakusyuAll.TabStop = True
        Me.rdbGakGakusyuAll.Text = "123学期＋年間"
        Me.rdbGakGakusyuAll.UseVisualStyleBackColor = True
        Me.rdbGakGakusyuAll.ページ番号 = 2
        Me.rdbGakGakusyuAll.図形プロパティ = "GakusyuYosu.HeaderKihon.RetsuNenType"
        Me.rdbGakGakusyuAll.図形名 = "学習_学習のようす"
        '
        'rdbGakGakusyu
        '
        Me.rdbGakGakusyu.AutoSize = True
        Me.rdbGakGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakGakusyu.Location = New System.Drawing.Point(287, 12)
        Me.rdbGakGakusyu.MoveType = ComControl.ComRadioButton.遷移タイプ.Ｌ横
        Me.rdbGakGakusyu.Name = "rdbGakGakusyu"
        Me.rdbGakGakusyu.Size = New System.Drawing.Size(109, 18)
        Me.rdbGakGakusyu.TabIndex = 2
        Me.rdbGakGakusyu.Text = "12学期＋年間"
        Me.rdbGakGakusyu.TRUE値 = 1
        Me.rdbGakGakusyu.UseVisualStyleBackColor = True
        Me.rdbGakGakusyu.ページ番号 = 2
        Me.rdbGakGakusyu.図形プロパティ = "GakusyuYosu.HeaderKihon.RetsuNenType"
        Me.rdbGakGakusyu.図形名 = "学習_学習のようす"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(8, 351)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(456, 1)
        Me.Label11.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(28, 205)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(436, 1)
        Me.Label10.TabIndex = 7
        '
        'pnlGakHyoka
        '
        Me.pnlGakHyoka.BackColor = System.Drawing.Color.White
        Me.pnlGakHyoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGakHyoka.Controls.Add(Me.rdbGakGakusyu)
        Me.pnlGakHyoka.Controls.Add(Me.rdbGakGakusyuAll)
        Me.pnlGakHyoka.Controls.Add(Me.chkGakGakusyuNenkan)
        Me.pnlGakHyoka.Location = New System.Drawing.Point(8, 17)
        Me.pnlGakHyoka.Name = "pnlGakHyoka"
        Me.pnlGakHyoka.Size = New System.Drawing.Size(456, 48)
        Me.pnlGakHyoka.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(8, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 15)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "【学習のようす】"
        '
        'pnlGakReport
        '
        Me.pnlGakReport.BackColor = System.Drawing.Color.White
        Me.pnlGakReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGakReport.Controls.Add(Me.rdbGakReportNenkan)
        Me.pnlGakReport.Controls.Add(Me.rdbGakReportGakki)
        Me.pnlGakReport.Location = New System.Drawing.Point(264, 8)
        Me.pnlGakReport.Name = "pnlGakReport"
        Me.pnlGakReport.Size = New System.Drawing.Size(216, 24)
        Me.pnlGakReport.TabIndex = 0
        '
        'rdbGakReportNenkan
        '
        Me.rdbGakReportNenkan.AutoSize = True
        Me.rdbGakReportNenkan.Checked = True
        Me.rdbGakReportNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakReportNenkan.Location = New System.Drawing.Point(112, 2)
        Me.rdbGakReportNenkan.Name = "rdbGakReportNenkan"
        Me.rdbGakReportNenkan.Size = New System.Drawing.Size(85, 18)
        Me.rdbGakReportNenkan.TabIndex = 1
        Me.rdbGakReportNenkan.TabStop = True
        Me.rdbGakReportNenkan.Text = "年間表示"
        Me.rdbGakReportNenkan.UseVisualStyleBackColor = True
        '
        'rdbGakReportGakki
        '
        Me.rdbGakReportGakki.AutoSize = True
        Me.rdbGakReportGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakReportGakki.Location = New System.Drawing.Point(8, 2)
        Me.rdbGakReportGakki.Name = "rdbGakReportGakki"
        Me.rdbGakReportGakki.Size = New System.Drawing.Size(85, 18)
        Me.rdbGakReportGakki.TabIndex = 0
        Me.rdbGakReportGakki.Text = "学期表示"
        Me.rdbGakReportGakki.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(168, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 14)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "【表示形式】"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.pnlSei)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(488, 608)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "学校生活のようす"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'pnlSei
        '
        Me.pnlSei.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.pnlSei.Controls.Add(Me.Label19)
        Me.pnlSei.Controls.Add(Me.btnKomokuAdd3)
        Me.pnlSei.Controls.Add(Me.Label14)
        Me.pnlSei.Controls.Add(Me.pnlSeiSeikatsu)
        Me.pnlSei.Controls.Add(Me.Label17)
        Me.pnlSei.Controls.Add(Me.pnlSeiReport)
        Me.pnlSei.Controls.Add(Me.Label18)
        Me.pnlSei.Location = New System.Drawing.Point(0, 0)
        Me.pnlSei.Name = "pnlSei"
        Me.pnlSei.Size = New System.Drawing.Size(488, 605)
        Me.pnlSei.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(8, 587)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(341, 12)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "(右クリックメニューで「削除」を選択すると削除されます。)"
        '
        'btnKomokuAdd3
        '
        Me.btnKomokuAdd3.BackColor = System.Drawing.SystemColors.Control
        Me.btnKomokuAdd3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnKomokuAdd3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnKomokuAdd3.Location = New System.Drawing.Point(384, 575)
        Me.btnKomokuAdd3.Name = "btnKomokuAdd3"
        Me.btnKomokuAdd3.Size = New System.Drawing.Size(96, 24)
        Me.btnKomokuAdd3.TabIndex = 2
        Me.btnKomokuAdd3.Text = "項目の追加"
        Me.btnKomokuAdd3.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(8, 570)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(203, 14)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "画面にない項目を追加します。"
        '
        'pnlSeiSeikatsu
        '
        Me.pnlSeiSeikatsu.BackColor = System.Drawing.Color.White
        Me.pnlSeiSeikatsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label44)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu12)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu11)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu9)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiDokusyoSatsusu)
        Me.pnlSeiSeikatsu.Controls.Add(Me.TsutiCheckBox1)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiKoryuSyoken)
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label41)
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label23)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu7)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiSyukketsu)
        Me.pnlSeiSeikatsu.Controls.Add(Me.pnlSeiSyukketsu)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu5)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiSogoSyoken)
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label22)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu3)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiGaikokugo)
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label21)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu2)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiSogoGakusyu)
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label20)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu10)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu8)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu6)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu4)
        Me.pnlSeiSeikatsu.Controls.Add(Me.btnSeiHensyu1)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiJidoInfo)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiMitomein)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiKateiRenraku)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiTokkatsu)
        Me.pnlSeiSeikatsu.Controls.Add(Me.chkSeiSeikatsuHensyu)
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label15)
        Me.pnlSeiSeikatsu.Controls.Add(Me.Label16)
        Me.pnlSeiSeikatsu.Controls.Add(Me.pnlSeiMitomein)
        Me.pnlSeiSeikatsu.Controls.Add(Me.pnlSeiTokkatsu)
        Me.pnlSeiSeikatsu.Controls.Add(Me.pnlSeiHyoka)
        Me.pnlSeiSeikatsu.Location = New System.Drawing.Point(8, 56)
        Me.pnlSeiSeikatsu.Name = "pnlSeiSeikatsu"
        Me.pnlSeiSeikatsu.Size = New System.Drawing.Size(472, 507)
        Me.pnlSeiSeikatsu.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Maroon
        Me.Label44.Location = New System.Drawing.Point(181, 481)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(77, 12)
        Me.Label44.TabIndex = 35
        Me.Label44.Text = "（特別支援）"
        '
        'btnSeiHensyu12
        '
        Me.btnSeiHensyu12.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu12.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu12.Location = New System.Drawing.Point(392, 70)
        Me.btnSeiHensyu12.Name = "btnSeiHensyu12"
        Me.btnSeiHensyu12.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu12.TabIndex = 25
        Me.btnSeiHensyu12.Text = "編集"
        Me.btnSeiHensyu12.UseVisualStyleBackColor = False
        '
        'btnSeiHensyu11
        '
        Me.btnSeiHensyu11.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu11.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu11.Location = New System.Drawing.Point(392, 479)
        Me.btnSeiHensyu11.Name = "btnSeiHensyu11"
        Me.btnSeiHensyu11.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu11.TabIndex = 25
        Me.btnSeiHensyu11.Text = "編集"
        Me.btnSeiHensyu11.UseVisualStyleBackColor = False
        '
        'btnSeiHensyu9
        '
        Me.btnSeiHensyu9.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu9.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu9.Location = New System.Drawing.Point(392, 408)
        Me.btnSeiHensyu9.Name = "btnSeiHensyu9"
        Me.btnSeiHensyu9.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu9.TabIndex = 21
        Me.btnSeiHensyu9.Text = "編集"
        Me.btnSeiHensyu9.UseVisualStyleBackColor = False
        '
        'chkSeiDokusyoSatsusu
        '
        Me.chkSeiDokusyoSatsusu.AutoSize = True
        Me.chkSeiDokusyoSatsusu.Checked = True
        Me.chkSeiDokusyoSatsusu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiDokusyoSatsusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiDokusyoSatsusu.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiDokusyoSatsusu.Location = New System.Drawing.Point(8, 411)
        Me.chkSeiDokusyoSatsusu.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkSeiDokusyoSatsusu.Name = "chkSeiDokusyoSatsusu"
        Me.chkSeiDokusyoSatsusu.Size = New System.Drawing.Size(82, 18)
        Me.chkSeiDokusyoSatsusu.TabIndex = 20
        Me.chkSeiDokusyoSatsusu.Text = "読書冊数"
        Me.chkSeiDokusyoSatsusu.UseVisualStyleBackColor = True
        Me.chkSeiDokusyoSatsusu.ページ番号 = 3
        Me.chkSeiDokusyoSatsusu.図形プロパティ = "DokusyoSatsusuUmu"
        Me.chkSeiDokusyoSatsusu.図形名 = "生活_読書冊数"
        Me.chkSeiDokusyoSatsusu.関連コントロール1 = Me.btnSeiHensyu9
        '
        'TsutiCheckBox1
        '
        Me.TsutiCheckBox1.AutoSize = True
        Me.TsutiCheckBox1.Checked = True
        Me.TsutiCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TsutiCheckBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.TsutiCheckBox1.ForeColor = System.Drawing.Color.Maroon
        Me.TsutiCheckBox1.Location = New System.Drawing.Point(8, 73)
        Me.TsutiCheckBox1.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.TsutiCheckBox1.Name = "TsutiCheckBox1"
        Me.TsutiCheckBox1.Size = New System.Drawing.Size(138, 18)
        Me.TsutiCheckBox1.TabIndex = 24
        Me.TsutiCheckBox1.Text = "特別の教科　道徳"
        Me.TsutiCheckBox1.UseVisualStyleBackColor = True
        Me.TsutiCheckBox1.ページ番号 = 3
        Me.TsutiCheckBox1.図形プロパティ = "DotokuUmu"
        Me.TsutiCheckBox1.図形名 = "生活_道徳"
        Me.TsutiCheckBox1.関連コントロール1 = Me.btnSeiHensyu12
        '
        'chkSeiKoryuSyoken
        '
        Me.chkSeiKoryuSyoken.AutoSize = True
        Me.chkSeiKoryuSyoken.Checked = True
        Me.chkSeiKoryuSyoken.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiKoryuSyoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiKoryuSyoken.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiKoryuSyoken.Location = New System.Drawing.Point(8, 479)
        Me.chkSeiKoryuSyoken.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkSeiKoryuSyoken.Name = "chkSeiKoryuSyoken"
        Me.chkSeiKoryuSyoken.Size = New System.Drawing.Size(180, 18)
        Me.chkSeiKoryuSyoken.TabIndex = 24
        Me.chkSeiKoryuSyoken.Text = "交流学級担任からの所見"
        Me.chkSeiKoryuSyoken.UseVisualStyleBackColor = True
        Me.chkSeiKoryuSyoken.ページ番号 = 3
        Me.chkSeiKoryuSyoken.図形プロパティ = "KoryuSyokenUmu"
        Me.chkSeiKoryuSyoken.図形名 = "生活_交流級所見"
        Me.chkSeiKoryuSyoken.関連コントロール1 = Me.btnSeiHensyu11
        '
        'Label41
        '
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label41.Location = New System.Drawing.Point(8, 471)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(456, 1)
        Me.Label41.TabIndex = 34
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(8, 95)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(456, 1)
        Me.Label23.TabIndex = 31
        '
        'btnSeiHensyu7
        '
        Me.btnSeiHensyu7.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu7.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu7.Location = New System.Drawing.Point(392, 290)
        Me.btnSeiHensyu7.Name = "btnSeiHensyu7"
        Me.btnSeiHensyu7.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu7.TabIndex = 15
        Me.btnSeiHensyu7.Text = "編集"
        Me.btnSeiHensyu7.UseVisualStyleBackColor = False
        '
        'chkSeiSyukketsu
        '
        Me.chkSeiSyukketsu.AutoSize = True
        Me.chkSeiSyukketsu.Checked = True
        Me.chkSeiSyukketsu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiSyukketsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiSyukketsu.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiSyukketsu.Location = New System.Drawing.Point(8, 290)
        Me.chkSeiSyukketsu.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkSeiSyukketsu.Name = "chkSeiSyukketsu"
        Me.chkSeiSyukketsu.Size = New System.Drawing.Size(96, 18)
        Me.chkSeiSyukketsu.TabIndex = 14
        Me.chkSeiSyukketsu.Text = "出欠の記録"
        Me.chkSeiSyukketsu.UseVisualStyleBackColor = True
        Me.chkSeiSyukketsu.ページ番号 = 3
        Me.chkSeiSyukketsu.図形プロパティ = "SyukketsuUmu"
        Me.chkSeiSyukketsu.図形名 = "生活_出欠の記録,生活_出欠備考"
        Me.chkSeiSyukketsu.関連コントロール1 = Me.btnSeiHensyu7
        Me.chkSeiSyukketsu.関連コントロール2 = Me.pnlSeiSyukketsu
        '
        'pnlSeiSyukketsu
        '
        Me.pnlSeiSyukketsu.BackColor = System.Drawing.Color.White
        Me.pnlSeiSyukketsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSeiSyukketsu.Controls.Add(Me.rdbSeiSyukketsuSyukeiGakki)
        Me.pnlSeiSyukketsu.Controls.Add(Me.rdbSeiSyukketsuSyukeiTsuki)
        Me.pnlSeiSyukketsu.Location = New System.Drawing.Point(8, 298)
        Me.pnlSeiSyukketsu.Name = "pnlSeiSyukketsu"
        Me.pnlSeiSyukketsu.Size = New System.Drawing.Size(456, 48)
        Me.pnlSeiSyukketsu.TabIndex = 16
        '
        'rdbSeiSyukketsuSyukeiGakki
        '
        Me.rdbSeiSyukketsuSyukeiGakki.AutoSize = True
        Me.rdbSeiSyukketsuSyukeiGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiSyukketsuSyukeiGakki.Location = New System.Drawing.Point(208, 16)
        Me.rdbSeiSyukketsuSyukeiGakki.MoveType = ComControl.ComRadioButton.遷移タイプ.Ｌ横
        Me.rdbSeiSyukketsuSyukeiGakki.Name = "rdbSeiSyukketsuSyukeiGakki"
        Me.rdbSeiSyukketsuSyukeiGakki.Size = New System.Drawing.Size(67, 18)
        Me.rdbSeiSyukketsuSyukeiGakki.TabIndex = 1
        Me.rdbSeiSyukketsuSyukeiGakki.Text = "学期別"
        Me.rdbSeiSyukketsuSyukeiGakki.TRUE値 = 1
        Me.rdbSeiSyukketsuSyukeiGakki.UseVisualStyleBackColor = True
        Me.rdbSeiSyukketsuSyukeiGakki.ページ番号 = 3
        Me.rdbSeiSyukketsuSyukeiGakki.全ページ更新対象 = True
        Me.rdbSeiSyukketsuSyukeiGakki.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbSeiSyukketsuSyukeiGakki.図形名 = "{P}_出欠の記録"
        '
        'rdbSeiSyukketsuSyukeiTsuki
        '
        Me.rdbSeiSyukketsuSyukeiTsuki.AutoSize = True
        Me.rdbSeiSyukketsuSyukeiTsuki.Checked = True
        Me.rdbSeiSyukketsuSyukeiTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiSyukketsuSyukeiTsuki.Location = New System.Drawing.Point(72, 16)
        Me.rdbSeiSyukketsuSyukeiTsuki.MoveType = ComControl.ComRadioButton.遷移タイプ.Ｌ横
        Me.rdbSeiSyukketsuSyukeiTsuki.Name = "rdbSeiSyukketsuSyukeiTsuki"
        Me.rdbSeiSyukketsuSyukeiTsuki.Size = New System.Drawing.Size(53, 18)
        Me.rdbSeiSyukketsuSyukeiTsuki.TabIndex = 0
        Me.rdbSeiSyukketsuSyukeiTsuki.TabStop = True
        Me.rdbSeiSyukketsuSyukeiTsuki.Text = "月別"
        Me.rdbSeiSyukketsuSyukeiTsuki.UseVisualStyleBackColor = True
        Me.rdbSeiSyukketsuSyukeiTsuki.ページ番号 = 3
        Me.rdbSeiSyukketsuSyukeiTsuki.全ページ更新対象 = True
        Me.rdbSeiSyukketsuSyukeiTsuki.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbSeiSyukketsuSyukeiTsuki.図形名 = "{P}_出欠の記録"
        '
        'btnSeiHensyu5
        '
        Me.btnSeiHensyu5.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu5.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu5.Location = New System.Drawing.Point(392, 230)
        Me.btnSeiHensyu5.Name = "btnSeiHensyu5"
        Me.btnSeiHensyu5.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu5.TabIndex = 11
        Me.btnSeiHensyu5.Text = "編集"
        Me.btnSeiHensyu5.UseVisualStyleBackColor = False
        '
        'chkSeiSogoSyoken
        '
        Me.chkSeiSogoSyoken.AutoSize = True
        Me.chkSeiSogoSyoken.Checked = True
        Me.chkSeiSogoSyoken.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiSogoSyoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiSogoSyoken.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiSogoSyoken.Location = New System.Drawing.Point(8, 230)
        Me.chkSeiSogoSyoken.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkSeiSogoSyoken.Name = "chkSeiSogoSyoken"
        Me.chkSeiSogoSyoken.Size = New System.Drawing.Size(82, 18)
        Me.chkSeiSogoSyoken.TabIndex = 10
        Me.chkSeiSogoSyoken.Text = "総合所見"
        Me.chkSeiSogoSyoken.UseVisualStyleBackColor = True
        Me.chkSeiSogoSyoken.ページ番号 = 3
        Me.chkSeiSogoSyoken.図形プロパティ = "SogoSyokenUmu"
        Me.chkSeiSogoSyoken.図形名 = "生活_総合所見"
        Me.chkSeiSogoSyoken.関連コントロール1 = Me.btnSeiHensyu5
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(8, 254)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(456, 1)
        Me.Label22.TabIndex = 25
        '
        'btnSeiHensyu3
        '
        Me.btnSeiHensyu3.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu3.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu3.Location = New System.Drawing.Point(392, 135)
        Me.btnSeiHensyu3.Name = "btnSeiHensyu3"
        Me.btnSeiHensyu3.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu3.TabIndex = 6
        Me.btnSeiHensyu3.Text = "編集"
        Me.btnSeiHensyu3.UseVisualStyleBackColor = False
        '
        'chkSeiGaikokugo
        '
        Me.chkSeiGaikokugo.AutoSize = True
        Me.chkSeiGaikokugo.Checked = True
        Me.chkSeiGaikokugo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiGaikokugo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiGaikokugo.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiGaikokugo.Location = New System.Drawing.Point(8, 135)
        Me.chkSeiGaikokugo.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkSeiGaikokugo.Name = "chkSeiGaikokugo"
        Me.chkSeiGaikokugo.Size = New System.Drawing.Size(138, 18)
        Me.chkSeiGaikokugo.TabIndex = 5
        Me.chkSeiGaikokugo.Text = "外国語活動の記録"
        Me.chkSeiGaikokugo.UseVisualStyleBackColor = True
        Me.chkSeiGaikokugo.ページ番号 = 3
        Me.chkSeiGaikokugo.図形プロパティ = "GaikokugoUmu"
        Me.chkSeiGaikokugo.図形名 = "生活_外国語活動の記録"
        Me.chkSeiGaikokugo.関連コントロール1 = Me.btnSeiHensyu3
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(8, 159)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(456, 1)
        Me.Label21.TabIndex = 22
        '
        'btnSeiHensyu2
        '
        Me.btnSeiHensyu2.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu2.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu2.Location = New System.Drawing.Point(392, 104)
        Me.btnSeiHensyu2.Name = "btnSeiHensyu2"
        Me.btnSeiHensyu2.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu2.TabIndex = 4
        Me.btnSeiHensyu2.Text = "編集"
        Me.btnSeiHensyu2.UseVisualStyleBackColor = False
        '
        'chkSeiSogoGakusyu
        '
        Me.chkSeiSogoGakusyu.AutoSize = True
        Me.chkSeiSogoGakusyu.Checked = True
        Me.chkSeiSogoGakusyu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiSogoGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiSogoGakusyu.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiSogoGakusyu.Location = New System.Drawing.Point(8, 104)
        Me.chkSeiSogoGakusyu.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkSeiSogoGakusyu.Name = "chkSeiSogoGakusyu"
        Me.chkSeiSogoGakusyu.Size = New System.Drawing.Size(152, 18)
        Me.chkSeiSogoGakusyu.TabIndex = 3
        Me.chkSeiSogoGakusyu.Text = "総合的な学習の時間"
        Me.chkSeiSogoGakusyu.UseVisualStyleBackColor = True
        Me.chkSeiSogoGakusyu.ページ番号 = 3
        Me.chkSeiSogoGakusyu.図形プロパティ = "SogoGakusyuUmu"
        Me.chkSeiSogoGakusyu.図形名 = "生活_総合的な学習の時間"
        Me.chkSeiSogoGakusyu.関連コントロール1 = Me.btnSeiHensyu2
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(8, 128)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(456, 1)
        Me.Label20.TabIndex = 19
        '
        'btnSeiHensyu10
        '
        Me.btnSeiHensyu10.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu10.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu10.Location = New System.Drawing.Point(392, 447)
        Me.btnSeiHensyu10.Name = "btnSeiHensyu10"
        Me.btnSeiHensyu10.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu10.TabIndex = 23
        Me.btnSeiHensyu10.Text = "編集"
        Me.btnSeiHensyu10.UseVisualStyleBackColor = False
        '
        'btnSeiHensyu8
        '
        Me.btnSeiHensyu8.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu8.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu8.Location = New System.Drawing.Point(392, 349)
        Me.btnSeiHensyu8.Name = "btnSeiHensyu8"
        Me.btnSeiHensyu8.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu8.TabIndex = 18
        Me.btnSeiHensyu8.Text = "編集"
        Me.btnSeiHensyu8.UseVisualStyleBackColor = False
        '
        'btnSeiHensyu6
        '
        Me.btnSeiHensyu6.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu6.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu6.Location = New System.Drawing.Point(392, 260)
        Me.btnSeiHensyu6.Name = "btnSeiHensyu6"
        Me.btnSeiHensyu6.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu6.TabIndex = 13
        Me.btnSeiHensyu6.Text = "編集"
        Me.btnSeiHensyu6.UseVisualStyleBackColor = False
        '
        'btnSeiHensyu4
        '
        Me.btnSeiHensyu4.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu4.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu4.Location = New System.Drawing.Point(392, 167)
        Me.btnSeiHensyu4.Name = "btnSeiHensyu4"
        Me.btnSeiHensyu4.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu4.TabIndex = 8
        Me.btnSeiHensyu4.Text = "編集"
        Me.btnSeiHensyu4.UseVisualStyleBackColor = False
        '
        'btnSeiHensyu1
        '
        Me.btnSeiHensyu1.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSeiHensyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSeiHensyu1.ForeColor = System.Drawing.Color.White
        Me.btnSeiHensyu1.Location = New System.Drawing.Point(392, 7)
        Me.btnSeiHensyu1.Name = "btnSeiHensyu1"
        Me.btnSeiHensyu1.Size = New System.Drawing.Size(64, 24)
        Me.btnSeiHensyu1.TabIndex = 1
        Me.btnSeiHensyu1.Text = "編集"
        Me.btnSeiHensyu1.UseVisualStyleBackColor = False
        '
        'chkSeiJidoInfo
        '
        Me.chkSeiJidoInfo.AutoSize = True
        Me.chkSeiJidoInfo.Checked = True
        Me.chkSeiJidoInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiJidoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiJidoInfo.ForeColor = System.Drawing.Color.Maroon
        Me.chkSeiJidoInfo.Location = New System.Drawing.Point(8, 447)
        Me.chkSeiJidoInfo.MoveType = ComControl.ComCheckBox.遷移タイプ.Ｌ横
        Me.chkSeiJidoInfo.Name = "chkSeiJidoInfo"
        Me.chkSeiJidoInfo.Size = New System.Drawing.Size(180, 18)
        Me.chkSeiJidoInfo.TabIndex = 22
        Me.chkSeiJidoInfo.Text = "年組／番号／氏名／学期"
        Me.chkSeiJidoInfo.UseVisualStyleBackColor = True
        Me.chkSeiJidoInfo.ページ番号 = 3
        Me.chkSeiJidoInfo.図形プロパティ = "JidoGakkimeiInfoUmu"
        Me.chkSeiJidoInfo.図形名 = "生活_児童情報,生活_学期名"
        Me.chkSeiJidoInfo.関連コントロール1 = Me.btnSeiHensyu10
        '
        'chkSeiMitomein
        '
        Me.chkSeiMitomein.AutoSize = True
        Me.chkSeiMitomein.Checked = True
        Me.chkSeiMitomein.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

End Class
