Partial Class F_HensyuHyo1
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeSchoolNameAndTitle()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuHyo1))
        Dim Spin26 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin27 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin28 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        '
        'chkHyoKyoikuTarget
        '
        Me.chkHyoKyoikuTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoKyoikuTarget.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoKyoikuTarget.Location = New System.Drawing.Point(16, 208)
        Me.chkHyoKyoikuTarget.MoveType = ComControl.ComCheckBox.遷移タイプ.改行
        Me.chkHyoKyoikuTarget.Name = "chkHyoKyoikuTarget"
        Me.chkHyoKyoikuTarget.Size = New System.Drawing.Size(110, 18)
        Me.chkHyoKyoikuTarget.TabIndex = 6
        Me.chkHyoKyoikuTarget.Text = "学校教育目標"
        Me.chkHyoKyoikuTarget.UseVisualStyleBackColor = True
        Me.chkHyoKyoikuTarget.図形プロパティ = "KyoikuTargetUmu"
        Me.chkHyoKyoikuTarget.図形名 = "表紙_目標"
        Me.chkHyoKyoikuTarget.関連コントロール1 = Me.txtHyoKyoikuTargetTitle
        Me.chkHyoKyoikuTarget.関連コントロール2 = Me.txtHyoKyoikuTarget
        Me.chkHyoKyoikuTarget.関連コントロール3 = Me.txtHyoKyoikuTargetTitleFontSize
        Me.chkHyoKyoikuTarget.関連コントロール4 = Me.txtHyoKyoikuTargetFontSize
        Me.chkHyoKyoikuTarget.関連コントロール5 = Me.chkHyoKyoikuTargetKeisen
        '
        'pnlHyoGako
        '
        Me.pnlHyoGako.Controls.Add(Me.btnHyoGakoStyle)
        Me.pnlHyoGako.Controls.Add(Me.chkHyoGakoKeisen)
        Me.pnlHyoGako.Controls.Add(Me.Label4)
        Me.pnlHyoGako.Controls.Add(Me.txtHyoGakoFontSize)
        Me.pnlHyoGako.Controls.Add(Me.Label5)
        Me.pnlHyoGako.Controls.Add(Me.txtHyoGako)
        Me.pnlHyoGako.Location = New System.Drawing.Point(96, 153)
        Me.pnlHyoGako.Name = "pnlHyoGako"
        Me.pnlHyoGako.Size = New System.Drawing.Size(336, 48)
        Me.pnlHyoGako.TabIndex = 5
        '
        'btnHyoGakoStyle
        '
        Me.btnHyoGakoStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoGakoStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoGakoStyle.KeisenType = Nothing
        Me.btnHyoGakoStyle.Location = New System.Drawing.Point(184, 24)
        Me.btnHyoGakoStyle.Name = "btnHyoGakoStyle"
        Me.btnHyoGakoStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoGakoStyle.TabIndex = 3
        Me.btnHyoGakoStyle.Text = "スタイル"
        Me.btnHyoGakoStyle.UseVisualStyleBackColor = False
        Me.btnHyoGakoStyle.名称 = "学校名"
        Me.btnHyoGakoStyle.図形プロパティ = "Gako.KeisenType"
        Me.btnHyoGakoStyle.図形名 = "表紙_学校名"
        '
        'chkHyoGakoKeisen
        '
        Me.chkHyoGakoKeisen.AutoSize = True
        Me.chkHyoGakoKeisen.Checked = True
        Me.chkHyoGakoKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoGakoKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoGakoKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoGakoKeisen.Location = New System.Drawing.Point(120, 26)
        Me.chkHyoGakoKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.改行
        Me.chkHyoGakoKeisen.Name = "chkHyoGakoKeisen"
        Me.chkHyoGakoKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoGakoKeisen.TabIndex = 2
        Me.chkHyoGakoKeisen.Text = "罫線"
        Me.chkHyoGakoKeisen.UseVisualStyleBackColor = True
        Me.chkHyoGakoKeisen.図形プロパティ = "Gako.Keisen"
        Me.chkHyoGakoKeisen.図形名 = "表紙_学校名"
        Me.chkHyoGakoKeisen.関連コントロール1 = Me.btnHyoGakoStyle
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(88, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "pt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoGakoFontSize
        '
        Me.txtHyoGakoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoGakoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoGakoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtHyoGakoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoGakoFontSize.Location = New System.Drawing.Point(56, 24)
        Me.txtHyoGakoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoGakoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoGakoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.改行
        Me.txtHyoGakoFontSize.Name = "txtHyoGakoFontSize"
        Me.txtHyoGakoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoGakoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin26.Enabled = False
        Me.txtHyoGakoFontSize.Spin = Spin26
        Me.txtHyoGakoFontSize.TabIndex = 1
        Me.txtHyoGakoFontSize.TagSave = True
        Me.txtHyoGakoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoGakoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.All
        Me.txtHyoGakoFontSize.図形プロパティ = "Gako.FontSize"
        Me.txtHyoGakoFontSize.図形名 = "表紙_学校名"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(0, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 20)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoGako
        '
        Me.txtHyoGako.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoGako.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoGako.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoGako.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoGako.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoGako.HighlightText = True
        Me.txtHyoGako.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoGako.Location = New System.Drawing.Point(0, 0)
        Me.txtHyoGako.MaxLength = 100
        Me.txtHyoGako.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtHyoGako.Name = "txtHyoGako"
        Me.txtHyoGako.NoChangeBackColor = False
        Me.txtHyoGako.ScrollBarControl = True
        Me.txtHyoGako.ShowContextMenu = False
        Me.txtHyoGako.Size = New System.Drawing.Size(288, 20)
        Me.txtHyoGako.TabIndex = 0
        Me.txtHyoGako.TagSave = True
        Me.txtHyoGako.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoGako.WordWrap = False
        Me.txtHyoGako.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoGako.図形プロパティ = "Gako.Text"
        Me.txtHyoGako.図形名 = "表紙_学校名"
        '
        'chkHyoGako
        '
        Me.chkHyoGako.AutoSize = True
        Me.chkHyoGako.Checked = True
        Me.chkHyoGako.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoGako.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoGako.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoGako.Location = New System.Drawing.Point(16, 151)
        Me.chkHyoGako.MoveType = ComControl.ComCheckBox.遷移タイプ.改行
        Me.chkHyoGako.Name = "chkHyoGako"
        Me.chkHyoGako.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoGako.TabIndex = 4
        Me.chkHyoGako.Text = "学校名"
        Me.chkHyoGako.UseVisualStyleBackColor = True
        Me.chkHyoGako.図形プロパティ = "GakoUmu"
        Me.chkHyoGako.図形名 = "表紙_学校名"
        Me.chkHyoGako.関連コントロール1 = Me.txtHyoGako
        Me.chkHyoGako.関連コントロール2 = Me.btnHyoGakoStyle
        Me.chkHyoGako.関連コントロール3 = Me.txtHyoGakoFontSize
        Me.chkHyoGako.関連コントロール4 = Me.chkHyoGakoKeisen
        '
        'chkHyoAyumi
        '
        Me.chkHyoAyumi.AutoSize = True
        Me.chkHyoAyumi.Checked = True
        Me.chkHyoAyumi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoAyumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoAyumi.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoAyumi.Location = New System.Drawing.Point(16, 48)
        Me.chkHyoAyumi.MoveType = ComControl.ComCheckBox.遷移タイプ.改行
        Me.chkHyoAyumi.Name = "chkHyoAyumi"
        Me.chkHyoAyumi.Size = New System.Drawing.Size(110, 18)
        Me.chkHyoAyumi.TabIndex = 2
        Me.chkHyoAyumi.Text = "通知表の名称"
        Me.chkHyoAyumi.UseVisualStyleBackColor = True
        Me.chkHyoAyumi.図形プロパティ = "AyumiUmu"
        Me.chkHyoAyumi.図形名 = "表紙_通知表名_内容,表紙_通知表名_画像"
        Me.chkHyoAyumi.関連コントロール1 = Me.gpbHyoAyumi
        '
        'gpbHyoAyumi
        '
        Me.gpbHyoAyumi.Controls.Add(Me.btnHyoImageClear0)
        Me.gpbHyoAyumi.Controls.Add(Me.btnHyoImageRead0)
        Me.gpbHyoAyumi.Controls.Add(Me.lblHyoImageKakunin0)
        Me.gpbHyoAyumi.Controls.Add(Me.btnHyoAyumiStyle)
        Me.gpbHyoAyumi.Controls.Add(Me.chkHyoAyumiKeisen)
        Me.gpbHyoAyumi.Controls.Add(Me.Label2)
        Me.gpbHyoAyumi.Controls.Add(Me.txtHyoAyumiFontSize)
        Me.gpbHyoAyumi.Controls.Add(Me.Label3)
        Me.gpbHyoAyumi.Controls.Add(Me.cmbAyumiFont)
        Me.gpbHyoAyumi.Controls.Add(Me.txtHyoAyumi)
        Me.gpbHyoAyumi.Controls.Add(Me.rdbHyoAyumi2)
        Me.gpbHyoAyumi.Controls.Add(Me.rdbHyoAyumi1)
        Me.gpbHyoAyumi.Controls.Add(Me.ComButton3)
        Me.gpbHyoAyumi.Controls.Add(Me.ComButton4)
        Me.gpbHyoAyumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHyoAyumi.Location = New System.Drawing.Point(8, 48)
        Me.gpbHyoAyumi.Name = "gpbHyoAyumi"
        Me.gpbHyoAyumi.Size = New System.Drawing.Size(663, 100)
        Me.gpbHyoAyumi.TabIndex = 3
        Me.gpbHyoAyumi.TabStop = False
        '
        'btnHyoImageClear0
        '
        Me.btnHyoImageClear0.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageClear0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoImageClear0.Location = New System.Drawing.Point(264, 72)
        Me.btnHyoImageClear0.Name = "btnHyoImageClear0"
        Me.btnHyoImageClear0.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageClear0.TabIndex = 9
        Me.btnHyoImageClear0.Text = "クリア"
        Me.btnHyoImageClear0.UseVisualStyleBackColor = False
        Me.btnHyoImageClear0.イメージ文言プロパティ = "Ayumi.Image"
        Me.btnHyoImageClear0.イメージ設定プロパティ = "Ayumi.Setting"
        Me.btnHyoImageClear0.図形名 = "表紙_通知表名_画像"
        Me.btnHyoImageClear0.文言ラベル = Me.lblHyoImageKakunin0
        '
        'lblHyoImageKakunin0
        '
        Me.lblHyoImageKakunin0.BackColor = System.Drawing.Color.White
        Me.lblHyoImageKakunin0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHyoImageKakunin0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyoImageKakunin0.Location = New System.Drawing.Point(72, 72)
        Me.lblHyoImageKakunin0.Name = "lblHyoImageKakunin0"
        Me.lblHyoImageKakunin0.Size = New System.Drawing.Size(96, 24)
        Me.lblHyoImageKakunin0.TabIndex = 7
        Me.lblHyoImageKakunin0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHyoImageKakunin0.図形プロパティ = "Ayumi.Image"
        '
        'btnHyoImageRead0
        '
        Me.btnHyoImageRead0.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageRead0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoImageRead0.Location = New System.Drawing.Point(176, 72)
        Me.btnHyoImageRead0.Name = "btnHyoImageRead0"
        Me.btnHyoImageRead0.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageRead0.TabIndex = 8
        Me.btnHyoImageRead0.Text = "読み込み"
        Me.btnHyoImageRead0.UseVisualStyleBackColor = False
        Me.btnHyoImageRead0.イメージファイル名プロパティ = "Ayumi.AddImageFile"
        Me.btnHyoImageRead0.イメージ文言プロパティ = "Ayumi.Image"
        Me.btnHyoImageRead0.イメージ設定プロパティ = "Ayumi.Setting"
        Me.btnHyoImageRead0.図形名 = "表紙_通知表名_画像"
        Me.btnHyoImageRead0.文言ラベル = Me.lblHyoImageKakunin0
        '
        'btnHyoAyumiStyle
        '
        Me.btnHyoAyumiStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoAyumiStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoAyumiStyle.KeisenType = Nothing
        Me.btnHyoAyumiStyle.Location = New System.Drawing.Point(577, 44)
        Me.btnHyoAyumiStyle.Name = "btnHyoAyumiStyle"
        Me.btnHyoAyumiStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoAyumiStyle.TabIndex = 6
        Me.btnHyoAyumiStyle.Text = "スタイル"
        Me.btnHyoAyumiStyle.UseVisualStyleBackColor = False
        Me.btnHyoAyumiStyle.名称 = "通知表の名前"
        Me.btnHyoAyumiStyle.図形プロパティ = "Ayumi.KeisenType"
        Me.btnHyoAyumiStyle.図形名 = "表紙_通知表名_内容"
        '
        'chkHyoAyumiKeisen
        '
        Me.chkHyoAyumiKeisen.AutoSize = True
        Me.chkHyoAyumiKeisen.Checked = True
        Me.chkHyoAyumiKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoAyumiKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoAyumiKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoAyumiKeisen.Location = New System.Drawing.Point(487, 24)
        Me.chkHyoAyumiKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.改行
        Me.chkHyoAyumiKeisen.Name = "chkHyoAyumiKeisen"
        Me.chkHyoAyumiKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoAyumiKeisen.TabIndex = 5
        Me.chkHyoAyumiKeisen.Text = "罫線"
        Me.chkHyoAyumiKeisen.UseVisualStyleBackColor = True
        Me.chkHyoAyumiKeisen.図形プロパティ = "Ayumi.Keisen"
        Me.chkHyoAyumiKeisen.図形名 = "表紙_通知表名_内容"
        Me.chkHyoAyumiKeisen.関連コントロール1 = Me.btnHyoAyumiStyle
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(457, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "pt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoAyumiFontSize
        '
        Me.txtHyoAyumiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoAyumiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoAyumiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtHyoAyumiFontSize.HighlightText = True
        Me.txtHyoAyumiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoAyumiFontSize.Location = New System.Drawing.Point(425, 22)
        Me.txtHyoAyumiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoAyumiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoAyumiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.改行
        Me.txtHyoAyumiFontSize.Name = "txtHyoAyumiFontSize"
        Me.txtHyoAyumiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoAyumiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin27.Enabled = False
        Me.txtHyoAyumiFontSize.Spin = Spin27
        Me.txtHyoAyumiFontSize.TabIndex = 3
        Me.txtHyoAyumiFontSize.TagSave = True
        Me.txtHyoAyumiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoAyumiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.All
        Me.txtHyoAyumiFontSize.図形プロパティ = "Ayumi.FontSize"
        Me.txtHyoAyumiFontSize.図形名 = "表紙_通知表名_内容"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(369, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbAyumiFont
        '
        Me.cmbAyumiFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAyumiFont.FirstBrank = False
        Me.cmbAyumiFont.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbAyumiFont.FormattingEnabled = True
        Me.cmbAyumiFont.IntegralHeight = False
        Me.cmbAyumiFont.Location = New System.Drawing.Point(371, 48)
        Me.cmbAyumiFont.Name = "cmbAyumiFont"
        Me.cmbAyumiFont.Size = New System.Drawing.Size(200, 20)
        Me.cmbAyumiFont.TabIndex = 4
        Me.cmbAyumiFont.Value = ""
        Me.cmbAyumiFont.図形プロパティ = "Ayumi.FontName"
        Me.cmbAyumiFont.図形名 = "表紙_通知表名_内容"
        '
        'txtHyoAyumi
        '
        Me.txtHyoAyumi.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoAyumi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoAyumi.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoAyumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoAyumi.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoAyumi.HighlightText = True
        Me.txtHyoAyumi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoAyumi.Location = New System.Drawing.Point(72, 21)
        Me.txtHyoAyumi.MaxLength = 100
        Me.txtHyoAyumi.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtHyoAyumi.Name = "txtHyoAyumi"
        Me.txtHyoAyumi.NoChangeBackColor = False
        Me.txtHyoAyumi.ScrollBarControl = True
        Me.txtHyoAyumi.ShowContextMenu = False
        Me.txtHyoAyumi.Size = New System.Drawing.Size(288, 20)
        Me.txtHyoAyumi.TabIndex = 2
        Me.txtHyoAyumi.TagSave = True
        Me.txtHyoAyumi.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoAyumi.WordWrap = False
        Me.txtHyoAyumi.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoAyumi.図形プロパティ = "Ayumi.Text"
        Me.txtHyoAyumi.図形名 = "表紙_通知表名_内容"
        '
        'rdbHyoAyumi2
        '
        Me.rdbHyoAyumi2.AutoSize = True
        Me.rdbHyoAyumi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbHyoAyumi2.Location = New System.Drawing.Point(8, 72)
        Me.rdbHyoAyumi2.MoveType = ComControl.ComRadioButton.遷移タイプ.改行
        Me.rdbHyoAyumi2.Name = "rdbHyoAyumi2"
        Me.rdbHyoAyumi2.Size = New System.Drawing.Size(53, 18)
        Me.rdbHyoAyumi2.TabIndex = 1
        Me.rdbHyoAyumi2.Text = "画像"
        Me.rdbHyoAyumi2.TRUE値 = 1
        Me.rdbHyoAyumi2.UseVisualStyleBackColor = True
        Me.rdbHyoAyumi2.図形プロパティ = "Ayumi.Type"
        Me.rdbHyoAyumi2.図形名 = "表紙_通知表名_内容,表紙_通知表名_画像"
        Me.rdbHyoAyumi2.関連コントロール1 = Me.btnHyoImageRead0
        Me.rdbHyoAyumi2.関連コントロール2 = Me.btnHyoImageClear0
        '
        'rdbHyoAyumi1
        '
        Me.rdbHyoAyumi1.AutoSize = True
        Me.rdbHyoAyumi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbHyoAyumi1.Location = New System.Drawing.Point(8, 21)
        Me.rdbHyoAyumi1.MoveType = ComControl.ComRadioButton.遷移タイプ.改行
        Me.rdbHyoAyumi1.Name = "rdbHyoAyumi1"
        Me.rdbHyoAyumi1.Size = New System.Drawing.Size(53, 18)
        Me.rdbHyoAyumi1.TabIndex = 0
        Me.rdbHyoAyumi1.Text = "内容"
        Me.rdbHyoAyumi1.UseVisualStyleBackColor = True
        Me.rdbHyoAyumi1.図形プロパティ = "Ayumi.Type"
        Me.rdbHyoAyumi1.図形名 = "表紙_通知表名_内容,表紙_通知表名_画像"
        Me.rdbHyoAyumi1.関連コントロール1 = Me.txtHyoAyumi
        Me.rdbHyoAyumi1.関連コントロール2 = Me.cmbAyumiFont
        Me.rdbHyoAyumi1.関連コントロール3 = Me.txtHyoAyumiFontSize
        Me.rdbHyoAyumi1.関連コントロール4 = Me.chkHyoAyumiKeisen
        '
        'ComButton3
        '
        Me.ComButton3.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton3.Location = New System.Drawing.Point(447, 650)
        Me.ComButton3.Name = "ComButton3"
        Me.ComButton3.Size = New System.Drawing.Size(96, 24)
        Me.ComButton3.TabIndex = 1
        Me.ComButton3.Text = "OK"
        Me.ComButton3.UseVisualStyleBackColor = False
        '
        'ComButton4
        '
        Me.ComButton4.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton4.Location = New System.Drawing.Point(551, 650)
        Me.ComButton4.Name = "ComButton4"
        Me.ComButton4.Size = New System.Drawing.Size(96, 24)
        Me.ComButton4.TabIndex = 2
        Me.ComButton4.Text = "キャンセル"
        Me.ComButton4.UseVisualStyleBackColor = False
        '
        'pnlHyoNendo
        '
        Me.pnlHyoNendo.Controls.Add(Me.btnHyoNendoStyle)
        Me.pnlHyoNendo.Controls.Add(Me.chkHyoNendoKeisen)
        Me.pnlHyoNendo.Controls.Add(Me.Label58)
        Me.pnlHyoNendo.Controls.Add(Me.txtHyoNendoFontSize)
        Me.pnlHyoNendo.Controls.Add(Me.Label1)
        Me.pnlHyoNendo.Controls.Add(Me.txtHyoNendo)
        Me.pnlHyoNendo.Location = New System.Drawing.Point(80, 24)
        Me.pnlHyoNendo.Name = "pnlHyoNendo"
        Me.pnlHyoNendo.Size = New System.Drawing.Size(456, 24)
        Me.pnlHyoNendo.TabIndex = 1
        '
        'btnHyoNendoStyle
        '
        Me.btnHyoNendoStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoNendoStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoNendoStyle.KeisenType = Nothing
        Me.btnHyoNendoStyle.Location = New System.Drawing.Point(368, 0)
        Me.btnHyoNendoStyle.Name = "btnHyoNendoStyle"
        Me.btnHyoNendoStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoNendoStyle.TabIndex = 3
        Me.btnHyoNendoStyle.Text = "スタイル"
        Me.btnHyoNendoStyle.UseVisualStyleBackColor = False
        Me.btnHyoNendoStyle.名称 = "年度"
        Me.btnHyoNendoStyle.図形プロパティ = "Nendo.KeisenType"
        Me.btnHyoNendoStyle.図形名 = "表紙_年度"
        '
        'chkHyoNendoKeisen
        '
        Me.chkHyoNendoKeisen.AutoSize = True
        Me.chkHyoNendoKeisen.Checked = True
        Me.chkHyoNendoKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoNendoKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoNendoKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoNendoKeisen.Location = New System.Drawing.Point(304, 2)
        Me.chkHyoNendoKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.改行
        Me.chkHyoNendoKeisen.Name = "chkHyoNendoKeisen"
        Me.chkHyoNendoKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoNendoKeisen.TabIndex = 2
        Me.chkHyoNendoKeisen.Text = "罫線"
        Me.chkHyoNendoKeisen.UseVisualStyleBackColor = True
        Me.chkHyoNendoKeisen.図形プロパティ = "Nendo.Keisen"
        Me.chkHyoNendoKeisen.図形名 = "表紙_年度"
        Me.chkHyoNendoKeisen.関連コントロール1 = Me.btnHyoNendoStyle
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(272, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 20)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "pt"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoNendoFontSize
        '
        Me.txtHyoNendoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoNendoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoNendoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtHyoNendoFontSize.HighlightText = True
        Me.txtHyoNendoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoNendoFontSize.Location = New System.Drawing.Point(240, 0)
        Me.txtHyoNendoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoNendoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoNendoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.改行
        Me.txtHyoNendoFontSize.Name = "txtHyoNendoFontSize"
        Me.txtHyoNendoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoNendoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin28.Enabled = False
        Me.txtHyoNendoFontSize.Spin = Spin28
        Me.txtHyoNendoFontSize.TabIndex = 1
        Me.txtHyoNendoFontSize.TagSave = True
        Me.txtHyoNendoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoNendoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.All
        Me.txtHyoNendoFontSize.図形プロパティ = "Nendo.FontSize"
        Me.txtHyoNendoFontSize.図形名 = "表紙_年度"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(184, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoNendo
        '
        Me.txtHyoNendo.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoNendo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoNendo.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoNendo.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoNendo.HighlightText = True
        Me.txtHyoNendo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoNendo.Location = New System.Drawing.Point(0, 0)
        Me.txtHyoNendo.MaxLength = 100
        Me.txtHyoNendo.MoveType = ComControl.ComEdit.遷移タイプ.改行
        Me.txtHyoNendo.Name = "txtHyoNendo"
        Me.txtHyoNendo.NoChangeBackColor = False
        Me.txtHyoNendo.ScrollBarControl = True
        Me.txtHyoNendo.ShowContextMenu = False
        Me.txtHyoNendo.Size = New System.Drawing.Size(176, 20)
        Me.txtHyoNendo.TabIndex = 0
        Me.txtHyoNendo.TagSave = True
        Me.txtHyoNendo.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoNendo.WordWrap = False
        Me.txtHyoNendo.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoNendo.図形プロパティ = "Nendo.Text"
        Me.txtHyoNendo.図形名 = "表紙_年度"
        '
        'chkHyoNendo
        '
        Me.chkHyoNendo.AutoSize = True
        Me.chkHyoNendo.Checked = True
        Me.chkHyoNendo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoNendo.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoNendo.Location = New System.Drawing.Point(16, 24)
        Me.chkHyoNendo.MoveType = ComControl.ComCheckBox.遷移タイプ.改行
        Me.chkHyoNendo.Name = "chkHyoNendo"
        Me.chkHyoNendo.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoNendo.TabIndex = 0
        Me.chkHyoNendo.Text = "年度"
        Me.chkHyoNendo.UseVisualStyleBackColor = True
        Me.chkHyoNendo.図形プロパティ = "NendoUmu"
        Me.chkHyoNendo.図形名 = "表紙_年度"
        Me.chkHyoNendo.関連コントロール1 = Me.txtHyoNendo
        Me.chkHyoNendo.関連コントロール2 = Me.txtHyoNendoFontSize
        Me.chkHyoNendo.関連コントロール3 = Me.chkHyoNendoKeisen
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(562, 682)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 51
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'F_HensyuHyo1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(705, 724)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuHyo1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuHyo1"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "表紙の編集"
        Me.gpbHensyuHyo1.ResumeLayout(False)
        Me.gpbHensyuHyo1.PerformLayout()
        CType(Me.txtHyoSyussekiNoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoSyussekiNoTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoSyussekiNoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoSyussekiNo.ResumeLayout(False)
        Me.pnlHyoSyussekiNo.PerformLayout()
        Me.pnlHyoImage2.ResumeLayout(False)
        Me.pnlHyoImage1.ResumeLayout(False)
        Me.pnlHyoKocho.ResumeLayout(False)
        Me.pnlHyoKocho.PerformLayout()
        CType(Me.txtHyoKocho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoKochoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoKochoTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoKochoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoTannin.ResumeLayout(False)
        Me.pnlHyoTannin.PerformLayout()
        CType(Me.txtHyoTanninFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoTanninTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoTanninTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtHyoJidoFuriganaFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoJidoFuriganaTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoJidoFuriganaTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoJido.ResumeLayout(False)
        Me.pnlHyoJido.PerformLayout()
        CType(Me.txtHyoJidoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoJidoTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoJidoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoGakunenKumi.ResumeLayout(False)
        Me.pnlHyoGakunenKumi.PerformLayout()
        CType(Me.txtHyoGakunenKumiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoGakunenKumiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoGakunenKumiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcrYearTarget.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.pnlHyoYearTarget.ResumeLayout(False)
        CType(Me.txtHyoYearTargetTitleFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTarget1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.txtHyoYearTargetTitleFontSize2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetTitle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetFontSize2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTarget2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.txtHyoYearTargetTitleFontSize3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetTitle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetFontSize3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTarget3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.txtHyoYearTargetTitleFontSize4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetTitle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetFontSize4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTarget4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.txtHyoYearTargetTitleFontSize5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetTitle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetFontSize5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTarget5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.txtHyoYearTargetTitleFontSize6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetTitle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTargetFontSize6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoYearTarget6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoKyoikuTarget.ResumeLayout(False)
        Me.pnlHyoKyoikuTarget.PerformLayout()
        CType(Me.txtHyoKyoikuTarget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoKyoikuTargetFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoKyoikuTargetTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoKyoikuTargetTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoGako.ResumeLayout(False)
        Me.pnlHyoGako.PerformLayout()
        CType(Me.txtHyoGakoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoGako, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHyoAyumi.ResumeLayout(False)
        Me.gpbHyoAyumi.PerformLayout()
        CType(Me.txtHyoAyumiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoAyumi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoNendo.ResumeLayout(False)
        Me.pnlHyoNendo.PerformLayout()
        CType(Me.txtHyoNendoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
