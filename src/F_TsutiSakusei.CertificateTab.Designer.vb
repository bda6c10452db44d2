Partial Class F_TsutiSakusei
    Inherits TsutiMainForm
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeCertificateTab()
        Me.btnSyuHensyu3.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu3.Location = New System.Drawing.Point(392, 8)
        Me.btnSyuHensyu3.Name = "btnSyuHensyu3"
        Me.btnSyuHensyu3.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu3.TabIndex = 1
        Me.btnSyuHensyu3.Text = "編集"
        Me.btnSyuHensyu3.UseVisualStyleBackColor = False
        '
        'chkSyuHeikinTaii
        '
        Me.chkSyuHeikinTaii.AutoSize = True
        Me.chkSyuHeikinTaii.Checked = True
        Me.chkSyuHeikinTaii.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuHeikinTaii.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuHeikinTaii.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuHeikinTaii.Location = New System.Drawing.Point(8, 8)
        Me.chkSyuHeikinTaii.MoveType = ComControl.ComCheckBox.遷移タイプ.上下移動
        Me.chkSyuHeikinTaii.Name = "chkSyuHeikinTaii"
        Me.chkSyuHeikinTaii.Size = New System.Drawing.Size(208, 18)
        Me.chkSyuHeikinTaii.TabIndex = 0
        Me.chkSyuHeikinTaii.Text = "前年度小学校児童の平均体位"
        Me.chkSyuHeikinTaii.UseVisualStyleBackColor = True
        Me.chkSyuHeikinTaii.ページ番号 = 4
        Me.chkSyuHeikinTaii.図形プロパティ = "HeikinTaiiUmu"
        Me.chkSyuHeikinTaii.図形名 = "修了証_小学校児童の平均体位"
        Me.chkSyuHeikinTaii.関連コントロール1 = Me.btnSyuHensyu3
        '
        'Label33
        '
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label33.Location = New System.Drawing.Point(8, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(456, 1)
        Me.Label33.TabIndex = 28
        '
        'pnlPatternSyuB
        '
        Me.pnlPatternSyuB.Controls.Add(Me.btnSyuHensyu2)
        Me.pnlPatternSyuB.Controls.Add(Me.chkSyuMikata)
        Me.pnlPatternSyuB.Controls.Add(Me.Label32)
        Me.pnlPatternSyuB.Location = New System.Drawing.Point(0, 40)
        Me.pnlPatternSyuB.Name = "pnlPatternSyuB"
        Me.pnlPatternSyuB.Size = New System.Drawing.Size(472, 40)
        Me.pnlPatternSyuB.TabIndex = 2
        '
        'btnSyuHensyu2
        '
        Me.btnSyuHensyu2.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnSyuHensyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnSyuHensyu2.ForeColor = System.Drawing.Color.White
        Me.btnSyuHensyu2.Location = New System.Drawing.Point(392, 8)
        Me.btnSyuHensyu2.Name = "btnSyuHensyu2"
        Me.btnSyuHensyu2.Size = New System.Drawing.Size(64, 24)
        Me.btnSyuHensyu2.TabIndex = 1
        Me.btnSyuHensyu2.Text = "編集"
        Me.btnSyuHensyu2.UseVisualStyleBackColor = False
        '
        'chkSyuMikata
        '
        Me.chkSyuMikata.AutoSize = True
        Me.chkSyuMikata.Checked = True
        Me.chkSyuMikata.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuMikata.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuMikata.ForeColor = System.Drawing.Color.Maroon
        Me.chkSyuMikata.Location = New System.Drawing.Point(8, 8)
        Me.chkSyuMikata.MoveType = ComControl.ComCheckBox.遷移タイプ.上下移動
        Me.chkSyuMikata.Name = "chkSyuMikata"
        Me.chkSyuMikata.Size = New System.Drawing.Size(110, 18)
        Me.chkSyuMikata.TabIndex = 0
        Me.chkSyuMikata.Text = "通知表の見方"
        Me.chkSyuMikata.UseVisualStyleBackColor = True
        Me.chkSyuMikata.ページ番号 = 4
        Me.chkSyuMikata.図形プロパティ = "MikataUmu"
        Me.chkSyuMikata.図形名 = "修了証_通知表の見方"
        Me.chkSyuMikata.関連コントロール1 = Me.btnSyuHensyu2
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label32.Location = New System.Drawing.Point(8, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(456, 1)
        Me.Label32.TabIndex = 25
        '
        'pnlSyuPattern
        '
        Me.pnlSyuPattern.BackColor = System.Drawing.Color.White
        Me.pnlSyuPattern.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSyuPattern.Controls.Add(Me.Label24)
        Me.pnlSyuPattern.Controls.Add(Me.Label25)
        Me.pnlSyuPattern.Controls.Add(Me.Label26)
        Me.pnlSyuPattern.Controls.Add(Me.rdbSyuPatternC)
        Me.pnlSyuPattern.Controls.Add(Me.rdbSyuPatternB)
        Me.pnlSyuPattern.Controls.Add(Me.rdbSyuPatternA)
        Me.pnlSyuPattern.Location = New System.Drawing.Point(8, 56)
        Me.pnlSyuPattern.Name = "pnlSyuPattern"
        Me.pnlSyuPattern.Size = New System.Drawing.Size(472, 40)
        Me.pnlSyuPattern.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(352, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 12)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "(平均体位あり)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(176, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(113, 12)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "(通知表の見方あり)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(0, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 12)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "(通知表の見方なし)"
        '
        'rdbSyuPatternC
        '
        Me.rdbSyuPatternC.AutoSize = True
        Me.rdbSyuPatternC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdbSyuPatternC.Location = New System.Drawing.Point(352, 0)
        Me.rdbSyuPatternC.Name = "rdbSyuPatternC"
        Me.rdbSyuPatternC.Size = New System.Drawing.Size(88, 16)
        Me.rdbSyuPatternC.TabIndex = 2
        Me.rdbSyuPatternC.Text = "Ｃパターン"
        Me.rdbSyuPatternC.UseVisualStyleBackColor = True
        '
        'rdbSyuPatternB
        '
        Me.rdbSyuPatternB.AutoSize = True
        Me.rdbSyuPatternB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdbSyuPatternB.Location = New System.Drawing.Point(184, 0)
        Me.rdbSyuPatternB.Name = "rdbSyuPatternB"
        Me.rdbSyuPatternB.Size = New System.Drawing.Size(88, 16)
        Me.rdbSyuPatternB.TabIndex = 1
        Me.rdbSyuPatternB.Text = "Ｂパターン"
        Me.rdbSyuPatternB.UseVisualStyleBackColor = True
        '
        'rdbSyuPatternA
        '
        Me.rdbSyuPatternA.AutoSize = True
        Me.rdbSyuPatternA.Checked = True
        Me.rdbSyuPatternA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdbSyuPatternA.Location = New System.Drawing.Point(8, 0)
        Me.rdbSyuPatternA.Name = "rdbSyuPatternA"
        Me.rdbSyuPatternA.Size = New System.Drawing.Size(88, 16)
        Me.rdbSyuPatternA.TabIndex = 0
        Me.rdbSyuPatternA.TabStop = True
        Me.rdbSyuPatternA.Text = "Ａパターン"
        Me.rdbSyuPatternA.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label27.Location = New System.Drawing.Point(8, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(92, 15)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "【修了証】"
        '
        'pnlSyuReport
        '
        Me.pnlSyuReport.BackColor = System.Drawing.Color.White
        Me.pnlSyuReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSyuReport.Controls.Add(Me.rdbSyuReportNenkan)
        Me.pnlSyuReport.Controls.Add(Me.rdbSyuReportGakki)
        Me.pnlSyuReport.Location = New System.Drawing.Point(264, 8)
        Me.pnlSyuReport.Name = "pnlSyuReport"
        Me.pnlSyuReport.Size = New System.Drawing.Size(216, 24)
        Me.pnlSyuReport.TabIndex = 0
        '
        'rdbSyuReportNenkan
        '
        Me.rdbSyuReportNenkan.AutoSize = True
        Me.rdbSyuReportNenkan.Checked = True
        Me.rdbSyuReportNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSyuReportNenkan.Location = New System.Drawing.Point(112, 2)
        Me.rdbSyuReportNenkan.Name = "rdbSyuReportNenkan"
        Me.rdbSyuReportNenkan.Size = New System.Drawing.Size(85, 18)
        Me.rdbSyuReportNenkan.TabIndex = 1
        Me.rdbSyuReportNenkan.TabStop = True
        Me.rdbSyuReportNenkan.Text = "年間表示"
        Me.rdbSyuReportNenkan.UseVisualStyleBackColor = True
        '
        'rdbSyuReportGakki
        '
        Me.rdbSyuReportGakki.AutoSize = True
        Me.rdbSyuReportGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSyuReportGakki.Location = New System.Drawing.Point(8, 2)
        Me.rdbSyuReportGakki.Name = "rdbSyuReportGakki"
        Me.rdbSyuReportGakki.Size = New System.Drawing.Size(85, 18)
        Me.rdbSyuReportGakki.TabIndex = 0
        Me.rdbSyuReportGakki.Text = "学期表示"
        Me.rdbSyuReportGakki.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label28.Location = New System.Drawing.Point(168, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(91, 14)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "【表示形式】"
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMain.Controls.Add(Me.pnlBackGround)
        Me.pnlMain.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(502, 32)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(436, 614)
        Me.pnlMain.TabIndex = 3
        '
        'pnlBackGround
        '
        Me.pnlBackGround.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlBackGround.Controls.Add(Me.pnlMargin)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(436, 614)
        Me.pnlBackGround.TabIndex = 0
        '
        'pnlMargin
        '
        Me.pnlMargin.BackColor = System.Drawing.Color.White
        Me.pnlMargin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMargin.Controls.Add(Me.pnlPreview1)
        Me.pnlMargin.Controls.Add(Me.pnlPreview5)
        Me.pnlMargin.Controls.Add(Me.pnlPreviewWait)
        Me.pnlMargin.Controls.Add(Me.pnlEmpty)
        Me.pnlMargin.Location = New System.Drawing.Point(9, 12)
        Me.pnlMargin.Name = "pnlMargin"
        Me.pnlMargin.Size = New System.Drawing.Size(412, 584)
        Me.pnlMargin.TabIndex = 0
        '
        'pnlPreview1
        '
        Me.pnlPreview1.BackColor = System.Drawing.Color.White
        Me.pnlPreview1.CopiedEntity = Nothing
        Me.pnlPreview1.Location = New System.Drawing.Point(17, 17)
        Me.pnlPreview1.Name = "pnlPreview1"
        Me.pnlPreview1.Size = New System.Drawing.Size(376, 548)
        Me.pnlPreview1.TabIndex = 0
        '
        'pnlPreview5
        '
        Me.pnlPreview5.BackColor = System.Drawing.Color.White
        Me.pnlPreview5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPreview5.Location = New System.Drawing.Point(17, 17)
        Me.pnlPreview5.Name = "pnlPreview5"
        Me.pnlPreview5.Size = New System.Drawing.Size(788, 548)
        Me.pnlPreview5.TabIndex = 4
        Me.pnlPreview5.Visible = False
        '
        'pnlPreviewWait
        '
        Me.pnlPreviewWait.BackColor = System.Drawing.Color.White
        Me.pnlPreviewWait.Location = New System.Drawing.Point(17, 17)
        Me.pnlPreviewWait.Name = "pnlPreviewWait"
        Me.pnlPreviewWait.Size = New System.Drawing.Size(376, 548)
        Me.pnlPreviewWait.TabIndex = 12
        '
        'pnlEmpty
        '
        Me.pnlEmpty.BackColor = System.Drawing.Color.White
        Me.pnlEmpty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEmpty.Location = New System.Drawing.Point(17, 17)
        Me.pnlEmpty.Name = "pnlEmpty"
        Me.pnlEmpty.Size = New System.Drawing.Size(376, 548)
        Me.pnlEmpty.TabIndex = 13
        Me.pnlEmpty.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightPink
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.chkKakutei)
        Me.Panel6.Location = New System.Drawing.Point(2, 24)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(96, 24)
        Me.Panel6.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(15, 4)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 14)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "確　定"
        '
        'chkKakutei
        '
        Me.chkKakutei.AutoSize = True
        Me.chkKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkKakutei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkKakutei.Location = New System.Drawing.Point(72, 4)
        Me.chkKakutei.Name = "chkKakutei"
        Me.chkKakutei.Size = New System.Drawing.Size(15, 14)
        Me.chkKakutei.TabIndex = 0
        Me.chkKakutei.UseVisualStyleBackColor = True
        '
        'btnSyoshikiSave2
        '
        Me.btnSyoshikiSave2.BackColor = System.Drawing.Color.Azure
        Me.btnSyoshikiSave2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSyoshikiSave2.ForeColor = System.Drawing.Color.MediumBlue
        Me.btnSyoshikiSave2.Location = New System.Drawing.Point(11, 540)
        Me.btnSyoshikiSave2.Name = "btnSyoshikiSave2"
        Me.btnSyoshikiSave2.Size = New System.Drawing.Size(80, 32)
        Me.btnSyoshikiSave2.TabIndex = 10
        Me.btnSyoshikiSave2.Text = "上書き保存"
        Me.btnSyoshikiSave2.UseVisualStyleBackColor = False
        '
        'btnSyoshikiSave1
        '
        Me.btnSyoshikiSave1.BackColor = System.Drawing.Color.Azure
        Me.btnSyoshikiSave1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSyoshikiSave1.ForeColor = System.Drawing.Color.MediumBlue
        Me.btnSyoshikiSave1.Location = New System.Drawing.Point(11, 572)
        Me.btnSyoshikiSave1.Name = "btnSyoshikiSave1"
        Me.btnSyoshikiSave1.Size = New System.Drawing.Size(80, 32)
        Me.btnSyoshikiSave1.TabIndex = 11
        Me.btnSyoshikiSave1.Text = "新規保存"
        Me.btnSyoshikiSave1.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.MistyRose
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.Red
        Me.btnCancel.Location = New System.Drawing.Point(11, 616)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 32)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "閉じる"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label38.Location = New System.Drawing.Point(684, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(101, 24)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "書式名"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSyoshiki
        '
        Me.lblSyoshiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSyoshiki.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSyoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblSyoshiki.Location = New System.Drawing.Point(779, 1)
        Me.lblSyoshiki.Name = "lblSyoshiki"
        Me.lblSyoshiki.Size = New System.Drawing.Size(176, 24)
        Me.lblSyoshiki.TabIndex = 1532
        Me.lblSyoshiki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(682, 25)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(103, 24)
        Me.Label39.TabIndex = 1533
        Me.Label39.Text = "【基本フォント】"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbFont
        '
        Me.cmbFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFont.FirstBrank = False
        Me.cmbFont.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFont.FormattingEnabled = True
        Me.cmbFont.IntegralHeight = False
        Me.cmbFont.Location = New System.Drawing.Point(779, 27)
        Me.cmbFont.MoveType = ComControl.ComClassicComboBox.遷移タイプ.上下移動
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Size = New System.Drawing.Size(176, 20)
        Me.cmbFont.TabIndex = 0
        Me.cmbFont.Value = ""
        '
        'btnSyoshikiCopy
        '
        Me.btnSyoshikiCopy.BackColor = System.Drawing.SystemColors.Control
        Me.btnSyoshikiCopy.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnSyoshikiCopy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSyoshikiCopy.Location = New System.Drawing.Point(11, 66)
        Me.btnSyoshikiCopy.Name = "btnSyoshikiCopy"
        Me.btnSyoshikiCopy.Size = New System.Drawing.Size(80, 32)
        Me.btnSyoshikiCopy.TabIndex = 1
        Me.btnSyoshikiCopy.Text = "書式のｺﾋﾟｰ"
        Me.btnSyoshikiCopy.UseVisualStyleBackColor = False
        '
        'btnMasDisp
        '
        Me.btnMasDisp.BackColor = System.Drawing.Color.Honeydew
        Me.btnMasDisp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnMasDisp.ForeColor = System.Drawing.Color.Green
        Me.btnMasDisp.Location = New System.Drawing.Point(11, 262)
        Me.btnMasDisp.Name = "btnMasDisp"
        Me.btnMasDisp.Size = New System.Drawing.Size(80, 32)
        Me.btnMasDisp.TabIndex = 3
        Me.btnMasDisp.Text = "ﾏｽ目非表示"
        Me.btnMasDisp.UseVisualStyleBackColor = False
        '
        'btnZoom
        '
        Me.btnZoom.BackColor = System.Drawing.Color.Honeydew
        Me.btnZoom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnZoom.ForeColor = System.Drawing.Color.Green
        Me.btnZoom.Location = New System.Drawing.Point(11, 294)
        Me.btnZoom.Name = "btnZoom"
        Me.btnZoom.Size = New System.Drawing.Size(80, 32)
        Me.btnZoom.TabIndex = 4
        Me.btnZoom.Text = "拡大表示"
        Me.btnZoom.UseVisualStyleBackColor = False
        '
        'btnEnhanc
        '
        Me.btnEnhanc.BackColor = System.Drawing.Color.Honeydew
        Me.btnEnhanc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnEnhanc.ForeColor = System.Drawing.Color.Green
        Me.btnEnhanc.Location = New System.Drawing.Point(11, 326)
        Me.btnEnhanc.Name = "btnEnhanc"
        Me.btnEnhanc.Size = New System.Drawing.Size(80, 32)
        Me.btnEnhanc.TabIndex = 5
        Me.btnEnhanc.Text = "拡　張"
        Me.btnEnhanc.UseVisualStyleBackColor = False
        '
        'btnUndo
        '
        Me.btnUndo.BackColor = System.Drawing.SystemColors.Control
        Me.btnUndo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnUndo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUndo.Location = New System.Drawing.Point(11, 370)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(80, 32)
        Me.btnUndo.TabIndex = 6
        Me.btnUndo.Text = "ひとつ戻す"
        Me.btnUndo.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.Control
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBack.Location = New System.Drawing.Point(11, 414)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(80, 40)
        Me.btnBack.TabIndex = 7
        Me.btnBack.Text = "用紙選択" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面に戻る"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'cmbTGaki
        '
        Me.cmbTGaki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTGaki.FirstBrank = False
        Me.cmbTGaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.cmbTGaki.FormattingEnabled = True
        Me.cmbTGaki.IntegralHeight = False
        Me.cmbTGaki.Location = New System.Drawing.Point(837, 0)
        Me.cmbTGaki.MoveType = ComControl.ComClassicComboBox.遷移タイプ.上下移動
        Me.cmbTGaki.Name = "cmbTGaki"
        Me.cmbTGaki.Size = New System.Drawing.Size(100, 23)
        Me.cmbTGaki.TabIndex = 2
        Me.cmbTGaki.Value = ""
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.MistyRose
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrint.ForeColor = System.Drawing.Color.Red
        Me.btnPrint.Location = New System.Drawing.Point(11, 465)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 32)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "印　刷"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnSyoshikiHaifu
        '
        Me.btnSyoshikiHaifu.BackColor = System.Drawing.Color.MistyRose
        Me.btnSyoshikiHaifu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnSyoshikiHaifu.ForeColor = System.Drawing.Color.Red
        Me.btnSyoshikiHaifu.Location = New System.Drawing.Point(11, 497)
        Me.btnSyoshikiHaifu.Name = "btnSyoshikiHaifu"
        Me.btnSyoshikiHaifu.Size = New System.Drawing.Size(80, 32)
        Me.btnSyoshikiHaifu.TabIndex = 9
        Me.btnSyoshikiHaifu.Text = "書式の配布"
        Me.btnSyoshikiHaifu.UseVisualStyleBackColor = False
        '
        'sprKakutei
        '
        Me.sprKakutei.AccessibleDescription = "sprKakutei, Sheet1, Row 0, Column 0, １年"
        Me.sprKakutei.AllowUserToTouchZoom = False
        Me.sprKakutei.AllowUserZoom = False
        Me.sprKakutei.BackColor = System.Drawing.Color.LightYellow
        Me.sprKakutei.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprKakutei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprKakutei.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprKakutei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprKakutei.Location = New System.Drawing.Point(11, 100)
        Me.sprKakutei.Name = "sprKakutei"
        Me.sprKakutei.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Off
        Me.sprKakutei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sprKakutei.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprKakutei.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprKakutei_Sheet1})
        Me.sprKakutei.ShowGrippersInEditingStatus = False
        Me.sprKakutei.Size = New System.Drawing.Size(79, 146)
        Me.sprKakutei.TabIndex = 2
        Me.sprKakutei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        '
        'sprKakutei_Sheet1
        '
        Me.sprKakutei_Sheet1.Reset()
        Me.sprKakutei_Sheet1.SheetName = "Sheet1"
        Me.sprKakutei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprKakutei_Sheet1.ColumnCount = 5
        Me.sprKakutei_Sheet1.RowCount = 6
        Me.sprKakutei_Sheet1.Cells.Get(0, 0).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.White))
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType1.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprKakutei_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.sprKakutei_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(0, 0).Value = "１年"
        Me.sprKakutei_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(0, 1).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType2.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprKakutei_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(0, 2).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType3.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprKakutei_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(0, 3).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType4.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.sprKakutei_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(0, 4).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType5.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(0, 4).CellType = TextCellType5
        Me.sprKakutei_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(1, 0).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.White))
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType6.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(1, 0).CellType = TextCellType6
        Me.sprKakutei_Sheet1.Cells.Get(1, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.sprKakutei_Sheet1.Cells.Get(1, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(1, 0).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(1, 0).Value = "２年"
        Me.sprKakutei_Sheet1.Cells.Get(1, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(1, 1).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType7.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(1, 1).CellType = TextCellType7
        Me.sprKakutei_Sheet1.Cells.Get(1, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(1, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(1, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(1, 2).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType8 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType8.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(1, 2).CellType = TextCellType8
        Me.sprKakutei_Sheet1.Cells.Get(1, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(1, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(1, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(1, 3).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType9 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType9.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(1, 3).CellType = TextCellType9
        Me.sprKakutei_Sheet1.Cells.Get(1, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(1, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(1, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(1, 4).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType10 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType10.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(1, 4).CellType = TextCellType10
        Me.sprKakutei_Sheet1.Cells.Get(1, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(1, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(1, 4).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(1, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(2, 0).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle), System.Drawing.Color.White))
        Dim TextCellType11 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType11.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(2, 0).CellType = TextCellType11
        Me.sprKakutei_Sheet1.Cells.Get(2, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.sprKakutei_Sheet1.Cells.Get(2, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(2, 0).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(2, 0).Value = "３年"
        Me.sprKakutei_Sheet1.Cells.Get(2, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(2, 1).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType12 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType12.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(2, 1).CellType = TextCellType12
        Me.sprKakutei_Sheet1.Cells.Get(2, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(2, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(2, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(2, 2).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType13 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType13.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(2, 2).CellType = TextCellType13
        Me.sprKakutei_Sheet1.Cells.Get(2, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(2, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(2, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(2, 3).Border = New FarPoint.Win.ComplexBorder(New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)), New FarPoint.Win.ComplexBorderSide(CType(6, FarPoint.Win.ComplexBorderSideStyle)))
        Dim TextCellType14 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        TextCellType14.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(2, 3).CellType = TextCellType14
        Me.sprKakutei_Sheet1.Cells.Get(2, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(2, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
    End Sub


End Class
