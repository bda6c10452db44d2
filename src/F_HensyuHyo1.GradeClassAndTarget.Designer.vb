Partial Public Class F_HensyuHyo1
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGradeClassAndTarget()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin21 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin20 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7_2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        '
        'chkHyoJidoKeisen
        '
        Me.chkHyoJidoKeisen.Name = "chkHyoJidoKeisen"
        Me.chkHyoJidoKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoJidoKeisen.TabIndex = 4
        Me.chkHyoJidoKeisen.Text = "罫線"
        Me.chkHyoJidoKeisen.UseVisualStyleBackColor = True
        Me.chkHyoJidoKeisen.図形プロパティ = "Jido.Keisen"
        Me.chkHyoJidoKeisen.図形名 = "表紙_児童情報_児童名,表紙_児童名タイトル,表紙_児童名"
        Me.chkHyoJidoKeisen.関連コントロール1 = Me.btnHyoJidoStyle
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(248, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 20)
        Me.Label59.TabIndex = 8
        Me.Label59.Text = "pt"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoJidoTitleFontSize
        '
        Me.txtHyoJidoTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoJidoTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoJidoTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.ExtremeRight, True, GrapeCity.Win.Input.Interop.Visibility.Automatic)
        Me.txtHyoJidoTitleFontSize.HighlightText = True
        Me.txtHyoJidoTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoJidoTitleFontSize.Location = New System.Drawing.Point(216, 0)
        Me.txtHyoJidoTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoJidoTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoJidoTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtHyoJidoTitleFontSize.Name = "txtHyoJidoTitleFontSize"
        Me.txtHyoJidoTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoJidoTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtHyoJidoTitleFontSize.Spin = Spin7
        Me.txtHyoJidoTitleFontSize.TabIndex = 1
        Me.txtHyoJidoTitleFontSize.TagSave = True
        Me.txtHyoJidoTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoJidoTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoJidoTitleFontSize.図形プロパティ = "Jido.TitleFontSize"
        Me.txtHyoJidoTitleFontSize.図形名 = "表紙_児童情報_児童名,表紙_児童名タイトル"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(160, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(56, 20)
        Me.Label60.TabIndex = 6
        Me.Label60.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoJidoTitle
        '
        Me.txtHyoJidoTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoJidoTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoJidoTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.Auto
        Me.txtHyoJidoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoJidoTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.Continuous, System.Drawing.Color.Empty)
        Me.txtHyoJidoTitle.HighlightText = True
        Me.txtHyoJidoTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoJidoTitle.Location = New System.Drawing.Point(48, 0)
        Me.txtHyoJidoTitle.MaxLength = 100
        Me.txtHyoJidoTitle.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtHyoJidoTitle.Name = "txtHyoJidoTitle"
        Me.txtHyoJidoTitle.NoChangeBackColor = False
        Me.txtHyoJidoTitle.ScrollBarControl = True
        Me.txtHyoJidoTitle.ShowContextMenu = False
        Me.txtHyoJidoTitle.Size = New System.Drawing.Size(104, 20)
        Me.txtHyoJidoTitle.TabIndex = 0
        Me.txtHyoJidoTitle.TagSave = True
        Me.txtHyoJidoTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoJidoTitle.WordWrap = False
        Me.txtHyoJidoTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.AutoWordWrap
        Me.txtHyoJidoTitle.図形プロパティ = "Jido.Title"
        Me.txtHyoJidoTitle.図形名 = "表紙_児童情報_児童名,表紙_児童名タイトル"
        '
        'cmbJidoKintoWari
        '
        Me.cmbJidoKintoWari.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbJidoKintoWari.FormattingEnabled = True
        Me.cmbJidoKintoWari.Items.AddRange(New Object() {"均等割付なし", "均等割付(前後余白なし)", "均等割付(前後余白1文字)", "均等割付(前後余白2文字)", "均等割付(前後余白3文字)", "均等割付(前後余白4文字)", "均等割付(前後余白5文字)"})
        Me.cmbJidoKintoWari.Location = New System.Drawing.Point(394, 0)
        Me.cmbJidoKintoWari.Name = "cmbJidoKintoWari"
        Me.cmbJidoKintoWari.Size = New System.Drawing.Size(182, 21)
        Me.cmbJidoKintoWari.TabIndex = 3
        Me.cmbJidoKintoWari.Visible = False
        '
        'TsutiCheckBox2
        '
        Me.TsutiCheckBox2.AutoSize = True
        Me.TsutiCheckBox2.Checked = True
        Me.TsutiCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TsutiCheckBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.TsutiCheckBox2.ForeColor = System.Drawing.Color.Maroon
        Me.TsutiCheckBox2.Location = New System.Drawing.Point(16, 540)
        Me.TsutiCheckBox2.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.TsutiCheckBox2.Name = "TsutiCheckBox2"
        Me.TsutiCheckBox2.Size = New System.Drawing.Size(110, 18)
        Me.TsutiCheckBox2.TabIndex = 21
        Me.TsutiCheckBox2.Text = "児童ふりがな"
        Me.TsutiCheckBox2.UseVisualStyleBackColor = True
        Me.TsutiCheckBox2.図形プロパティ = "JidoFuriganaUmu"
        Me.TsutiCheckBox2.図形名 = "表紙_児童情報_児童ふりがな,表紙_児童ふりがなタイトル,表紙_児童ふりがな"
        Me.TsutiCheckBox2.関連コントロール1 = Me.txtHyoJidoFuriganaTitle
        Me.TsutiCheckBox2.関連コントロール2 = Me.txtHyoJidoFuriganaTitleFontSize
        Me.TsutiCheckBox2.関連コントロール3 = Me.txtHyoJidoFuriganaFontSize
        Me.TsutiCheckBox2.関連コントロール4 = Me.chkHyoJidoFuriganaKeisen
        '
        'chkHyoJido
        '
        Me.chkHyoJido.AutoSize = True
        Me.chkHyoJido.Checked = True
        Me.chkHyoJido.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoJido.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoJido.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoJido.Location = New System.Drawing.Point(16, 512)
        Me.chkHyoJido.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkHyoJido.Name = "chkHyoJido"
        Me.chkHyoJido.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoJido.TabIndex = 21
        Me.chkHyoJido.Text = "児童名"
        Me.chkHyoJido.UseVisualStyleBackColor = True
        Me.chkHyoJido.図形プロパティ = "JidoUmu"
        Me.chkHyoJido.図形名 = "表紙_児童情報_児童名,表紙_児童名タイトル,表紙_児童名"
        Me.chkHyoJido.関連コントロール1 = Me.txtHyoJidoTitle
        Me.chkHyoJido.関連コントロール2 = Me.txtHyoJidoTitleFontSize
        Me.chkHyoJido.関連コントロール3 = Me.txtHyoJidoFontSize
        Me.chkHyoJido.関連コントロール4 = Me.chkHyoJidoKeisen
        '
        'pnlHyoGakunenKumi
        '
        Me.pnlHyoGakunenKumi.Controls.Add(Me.lblHyoGakunenKumiTitle)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.Label45)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.txtHyoGakunenKumiFontSize)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.Label46)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.btnHyoGakunenKumiStyle)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.chkHyoGakunenKumiKeisen)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.lblHyoGakunenKumiTitleFontSizeUnit)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.txtHyoGakunenKumiTitleFontSize)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.lblHyoGakunenKumiTitleFontSize)
        Me.pnlHyoGakunenKumi.Controls.Add(Me.txtHyoGakunenKumiTitle)
        Me.pnlHyoGakunenKumi.Location = New System.Drawing.Point(124, 456)
        Me.pnlHyoGakunenKumi.Name = "pnlHyoGakunenKumi"
        Me.pnlHyoGakunenKumi.Size = New System.Drawing.Size(546, 24)
        Me.pnlHyoGakunenKumi.TabIndex = 12
        '
        'lblHyoGakunenKumiTitle
        '
        Me.lblHyoGakunenKumiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblHyoGakunenKumiTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblHyoGakunenKumiTitle.Name = "lblHyoGakunenKumiTitle"
        Me.lblHyoGakunenKumiTitle.Size = New System.Drawing.Size(48, 20)
        Me.lblHyoGakunenKumiTitle.TabIndex = 15
        Me.lblHyoGakunenKumiTitle.Text = "ﾀｲﾄﾙ名"
        Me.lblHyoGakunenKumiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(368, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 20)
        Me.Label45.TabIndex = 13
        Me.Label45.Text = "pt"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoGakunenKumiFontSize
        '
        Me.txtHyoGakunenKumiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoGakunenKumiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoGakunenKumiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.ExtremeRight, True, GrapeCity.Win.Input.Interop.Visibility.Automatic)
        Me.txtHyoGakunenKumiFontSize.HighlightText = True
        Me.txtHyoGakunenKumiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoGakunenKumiFontSize.Location = New System.Drawing.Point(336, 0)
        Me.txtHyoGakunenKumiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoGakunenKumiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoGakunenKumiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtHyoGakunenKumiFontSize.Name = "txtHyoGakunenKumiFontSize"
        Me.txtHyoGakunenKumiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoGakunenKumiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin8.Enabled = False
        Me.txtHyoGakunenKumiFontSize.Spin = Spin8
        Me.txtHyoGakunenKumiFontSize.TabIndex = 4
        Me.txtHyoGakunenKumiFontSize.TagSave = True
        Me.txtHyoGakunenKumiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoGakunenKumiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoGakunenKumiFontSize.図形プロパティ = "GakunenKumi.FontSize"
        Me.txtHyoGakunenKumiFontSize.図形名 = "表紙_児童情報_年組,表紙_学年組"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(280, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(56, 20)
        Me.Label46.TabIndex = 11
        Me.Label46.Text = "内容ﾌｫﾝﾄ"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoGakunenKumiStyle
        '
        Me.btnHyoGakunenKumiStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoGakunenKumiStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoGakunenKumiStyle.KeisenType = Nothing
        Me.btnHyoGakunenKumiStyle.Location = New System.Drawing.Point(447, 0)
        Me.btnHyoGakunenKumiStyle.Name = "btnHyoGakunenKumiStyle"
        Me.btnHyoGakunenKumiStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoGakunenKumiStyle.TabIndex = 6
        Me.btnHyoGakunenKumiStyle.Text = "スタイル"
        Me.btnHyoGakunenKumiStyle.UseVisualStyleBackColor = False
        Me.btnHyoGakunenKumiStyle.名称 = "学年・組"
        Me.btnHyoGakunenKumiStyle.図形プロパティ = "GakunenKumi.KeisenType"
        Me.btnHyoGakunenKumiStyle.図形名 = "表紙_児童情報_年組,表紙_学年組"
        '
        'chkHyoGakunenKumiKeisen
        '
        Me.chkHyoGakunenKumiKeisen.AutoSize = True
        Me.chkHyoGakunenKumiKeisen.Checked = True
        Me.chkHyoGakunenKumiKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoGakunenKumiKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoGakunenKumiKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoGakunenKumiKeisen.Location = New System.Drawing.Point(395, 2)
        Me.chkHyoGakunenKumiKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkHyoGakunenKumiKeisen.Name = "chkHyoGakunenKumiKeisen"
        Me.chkHyoGakunenKumiKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoGakunenKumiKeisen.TabIndex = 5
        Me.chkHyoGakunenKumiKeisen.Text = "罫線"
        Me.chkHyoGakunenKumiKeisen.UseVisualStyleBackColor = True
        Me.chkHyoGakunenKumiKeisen.図形プロパティ = "GakunenKumi.Keisen"
        Me.chkHyoGakunenKumiKeisen.図形名 = "表紙_児童情報_年組,表紙_学年組"
        Me.chkHyoGakunenKumiKeisen.関連コントロール1 = Me.btnHyoGakunenKumiStyle
        '
        'lblHyoGakunenKumiTitleFontSizeUnit
        '
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Location = New System.Drawing.Point(248, 0)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Name = "lblHyoGakunenKumiTitleFontSizeUnit"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Size = New System.Drawing.Size(24, 20)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TabIndex = 8
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Text = "pt"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoGakunenKumiTitleFontSize
        '
        Me.txtHyoGakunenKumiTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoGakunenKumiTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoGakunenKumiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.ExtremeRight, True, GrapeCity.Win.Input.Interop.Visibility.Automatic)
        Me.txtHyoGakunenKumiTitleFontSize.HighlightText = True
        Me.txtHyoGakunenKumiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoGakunenKumiTitleFontSize.Location = New System.Drawing.Point(216, 0)
        Me.txtHyoGakunenKumiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoGakunenKumiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoGakunenKumiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtHyoGakunenKumiTitleFontSize.Name = "txtHyoGakunenKumiTitleFontSize"
        Me.txtHyoGakunenKumiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoGakunenKumiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin21.Enabled = False
        Me.txtHyoGakunenKumiTitleFontSize.Spin = Spin21
        Me.txtHyoGakunenKumiTitleFontSize.TabIndex = 3
        Me.txtHyoGakunenKumiTitleFontSize.TagSave = True
        Me.txtHyoGakunenKumiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoGakunenKumiTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoGakunenKumiTitleFontSize.図形プロパティ = "GakunenKumi.TitleFontSize"
        Me.txtHyoGakunenKumiTitleFontSize.図形名 = "表紙_児童情報_年組"
        '
        'lblHyoGakunenKumiTitleFontSize
        '
        Me.lblHyoGakunenKumiTitleFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblHyoGakunenKumiTitleFontSize.Location = New System.Drawing.Point(160, 0)
        Me.lblHyoGakunenKumiTitleFontSize.Name = "lblHyoGakunenKumiTitleFontSize"
        Me.lblHyoGakunenKumiTitleFontSize.Size = New System.Drawing.Size(56, 20)
        Me.lblHyoGakunenKumiTitleFontSize.TabIndex = 6
        Me.lblHyoGakunenKumiTitleFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblHyoGakunenKumiTitleFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoGakunenKumiTitle
        '
        Me.txtHyoGakunenKumiTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoGakunenKumiTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoGakunenKumiTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.Auto
        Me.txtHyoGakunenKumiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoGakunenKumiTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.Continuous, System.Drawing.Color.Empty)
        Me.txtHyoGakunenKumiTitle.HighlightText = True
        Me.txtHyoGakunenKumiTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoGakunenKumiTitle.Location = New System.Drawing.Point(48, 0)
        Me.txtHyoGakunenKumiTitle.MaxLength = 100
        Me.txtHyoGakunenKumiTitle.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtHyoGakunenKumiTitle.Name = "txtHyoGakunenKumiTitle"
        Me.txtHyoGakunenKumiTitle.NoChangeBackColor = False
        Me.txtHyoGakunenKumiTitle.ScrollBarControl = True
        Me.txtHyoGakunenKumiTitle.ShowContextMenu = False
        Me.txtHyoGakunenKumiTitle.Size = New System.Drawing.Size(104, 20)
        Me.txtHyoGakunenKumiTitle.TabIndex = 2
        Me.txtHyoGakunenKumiTitle.TagSave = True
        Me.txtHyoGakunenKumiTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoGakunenKumiTitle.WordWrap = False
        Me.txtHyoGakunenKumiTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.AutoWordWrap
        Me.txtHyoGakunenKumiTitle.図形プロパティ = "GakunenKumi.Title"
        Me.txtHyoGakunenKumiTitle.図形名 = "表紙_児童情報_年組"
        '
        'tcrYearTarget
        '
        Me.tcrYearTarget.Controls.Add(Me.TabPage1)
        Me.tcrYearTarget.Controls.Add(Me.TabPage2)
        Me.tcrYearTarget.Controls.Add(Me.TabPage3)
        Me.tcrYearTarget.Controls.Add(Me.TabPage4)
        Me.tcrYearTarget.Controls.Add(Me.TabPage5)
        Me.tcrYearTarget.Controls.Add(Me.TabPage6)
        Me.tcrYearTarget.Location = New System.Drawing.Point(16, 281)
        Me.tcrYearTarget.Name = "tcrYearTarget"
        Me.tcrYearTarget.SelectedIndex = 0
        Me.tcrYearTarget.Size = New System.Drawing.Size(655, 168)
        Me.tcrYearTarget.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.pnlHyoYearTarget)
        Me.TabPage1.Controls.Add(Me.btnHyoYearTargetStyle1)
        Me.TabPage1.Controls.Add(Me.chkHyoYearTargetKeisen1)
        Me.TabPage1.Controls.Add(Me.chkHyoYearTarget1)
        Me.TabPage1.Controls.Add(Me.txtHyoYearTargetFontSize1)
        Me.TabPage1.Controls.Add(Me.txtHyoYearTarget1)
        Me.TabPage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(647, 141)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1年"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Lavender
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(64, 37)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(400, 18)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "学年目標"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Lavender
        Me.Label70.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label70.Location = New System.Drawing.Point(490, 38)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(18, 16)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "pt"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Lavender
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(9, 54)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 84)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "内容"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Lavender
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(9, 37)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 18)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "項目"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Lavender
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(463, 37)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(46, 18)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "ﾌｫﾝﾄ"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHyoYearTarget
        '
        Me.pnlHyoYearTarget.Controls.Add(Me.txtHyoYearTargetTitleFontSize1)
        Me.pnlHyoYearTarget.Controls.Add(Me.txtHyoYearTargetTitle1)
        Me.pnlHyoYearTarget.Controls.Add(Me.Label10)
        Me.pnlHyoYearTarget.Controls.Add(Me.Label63)
        Me.pnlHyoYearTarget.Location = New System.Drawing.Point(120, 6)
        Me.pnlHyoYearTarget.Name = "pnlHyoYearTarget"
        Me.pnlHyoYearTarget.Size = New System.Drawing.Size(300, 26)
        Me.pnlHyoYearTarget.TabIndex = 1
        '
        'txtHyoYearTargetTitleFontSize1
        '
        Me.txtHyoYearTargetTitleFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitleFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetTitleFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.ExtremeRight, True, GrapeCity.Win.Input.Interop.Visibility.Automatic)
        Me.txtHyoYearTargetTitleFontSize1.HighlightText = True
        Me.txtHyoYearTargetTitleFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetTitleFontSize1.Location = New System.Drawing.Point(230, 4)
        Me.txtHyoYearTargetTitleFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtHyoYearTargetTitleFontSize1.Name = "txtHyoYearTargetTitleFontSize1"
        Me.txtHyoYearTargetTitleFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtHyoYearTargetTitleFontSize1.Spin = Spin3
        Me.txtHyoYearTargetTitleFontSize1.TabIndex = 1
        Me.txtHyoYearTargetTitleFontSize1.TagSave = True
        Me.txtHyoYearTargetTitleFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoYearTargetTitleFontSize1.図形プロパティ = "YearTarget.TitleFontSize"
        Me.txtHyoYearTargetTitleFontSize1.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitleFontSize1.学年 = 1
        '
        'txtHyoYearTargetTitle1
        '
        Me.txtHyoYearTargetTitle1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTargetTitle1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.Auto
        Me.txtHyoYearTargetTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTargetTitle1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.Continuous, System.Drawing.Color.Empty)
        Me.txtHyoYearTargetTitle1.HighlightText = True
        Me.txtHyoYearTargetTitle1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTargetTitle1.Location = New System.Drawing.Point(0, 4)
        Me.txtHyoYearTargetTitle1.MaxLength = 100
        Me.txtHyoYearTargetTitle1.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtHyoYearTargetTitle1.Name = "txtHyoYearTargetTitle1"
        Me.txtHyoYearTargetTitle1.NoChangeBackColor = False
        Me.txtHyoYearTargetTitle1.ScrollBarControl = True
        Me.txtHyoYearTargetTitle1.ShowContextMenu = False
        Me.txtHyoYearTargetTitle1.Size = New System.Drawing.Size(160, 20)
        Me.txtHyoYearTargetTitle1.TabIndex = 0
        Me.txtHyoYearTargetTitle1.TagSave = True
        Me.txtHyoYearTargetTitle1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTargetTitle1.WordWrap = False
        Me.txtHyoYearTargetTitle1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.AutoWordWrap
        Me.txtHyoYearTargetTitle1.図形プロパティ = "YearTarget.Title"
        Me.txtHyoYearTargetTitle1.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitle1.学年 = 1
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(264, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "pt"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label63.Location = New System.Drawing.Point(160, 4)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 20)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoYearTargetStyle1
        '
        Me.btnHyoYearTargetStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoYearTargetStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoYearTargetStyle1.KeisenType = Nothing
        Me.btnHyoYearTargetStyle1.Location = New System.Drawing.Point(544, 112)
        Me.btnHyoYearTargetStyle1.Name = "btnHyoYearTargetStyle1"
        Me.btnHyoYearTargetStyle1.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoYearTargetStyle1.TabIndex = 5
        Me.btnHyoYearTargetStyle1.Text = "スタイル"
        Me.btnHyoYearTargetStyle1.UseVisualStyleBackColor = False
        Me.btnHyoYearTargetStyle1.名称 = "学年目標"
        Me.btnHyoYearTargetStyle1.図形プロパティ = "YearTarget.KeisenType"
        Me.btnHyoYearTargetStyle1.図形名 = "表紙_目標"
        Me.btnHyoYearTargetStyle1.学年 = 1
        '
        'chkHyoYearTargetKeisen1
        '
        Me.chkHyoYearTargetKeisen1.AutoSize = True
        Me.chkHyoYearTargetKeisen1.Checked = True
        Me.chkHyoYearTargetKeisen1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTargetKeisen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTargetKeisen1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoYearTargetKeisen1.Location = New System.Drawing.Point(546, 88)
        Me.chkHyoYearTargetKeisen1.Name = "chkHyoYearTargetKeisen1"
        Me.chkHyoYearTargetKeisen1.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoYearTargetKeisen1.TabIndex = 4
        Me.chkHyoYearTargetKeisen1.Text = "罫線"
        Me.chkHyoYearTargetKeisen1.UseVisualStyleBackColor = True
        Me.chkHyoYearTargetKeisen1.図形プロパティ = "YearTarget.Keisen"
        Me.chkHyoYearTargetKeisen1.図形名 = "表紙_目標"
        Me.chkHyoYearTargetKeisen1.学年 = 1
        Me.chkHyoYearTargetKeisen1.関連コントロール1 = Me.btnHyoYearTargetStyle1
        '
        'chkHyoYearTarget1
        '
        Me.chkHyoYearTarget1.AutoSize = True
        Me.chkHyoYearTarget1.Checked = True
        Me.chkHyoYearTarget1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTarget1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTarget1.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoYearTarget1.Location = New System.Drawing.Point(9, 10)
        Me.chkHyoYearTarget1.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkHyoYearTarget1.Name = "chkHyoYearTarget1"
        Me.chkHyoYearTarget1.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoYearTarget1.TabIndex = 0
        Me.chkHyoYearTarget1.Text = "学年目標"
        Me.chkHyoYearTarget1.UseVisualStyleBackColor = True
        Me.chkHyoYearTarget1.図形プロパティ = "YearTargetUmu"
        Me.chkHyoYearTarget1.図形名 = "表紙_目標"
        Me.chkHyoYearTarget1.学年 = 1
        Me.chkHyoYearTarget1.関連コントロール1 = Me.txtHyoYearTargetTitleFontSize1
        Me.chkHyoYearTarget1.関連コントロール2 = Me.txtHyoYearTargetTitle1
        Me.chkHyoYearTarget1.関連コントロール3 = Me.txtHyoYearTarget1
        Me.chkHyoYearTarget1.関連コントロール4 = Me.txtHyoYearTargetFontSize1
        Me.chkHyoYearTarget1.関連コントロール5 = Me.chkHyoYearTargetKeisen1
        '
        'txtHyoYearTarget1
        '
        Me.txtHyoYearTarget1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTarget1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTarget1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.Auto
        Me.txtHyoYearTarget1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTarget1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.Continuous, System.Drawing.Color.Empty)
        Me.txtHyoYearTarget1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTarget1.Location = New System.Drawing.Point(64, 54)
        Me.txtHyoYearTarget1.MaxLength = 20000
        Me.txtHyoYearTarget1.Multiline = True
        Me.txtHyoYearTarget1.Name = "txtHyoYearTarget1"
        Me.txtHyoYearTarget1.NoChangeBackColor = False
        Me.txtHyoYearTarget1.ScrollBarControl = True
        Me.txtHyoYearTarget1.ShowContextMenu = False
        Me.txtHyoYearTarget1.Size = New System.Drawing.Size(400, 84)
        Me.txtHyoYearTarget1.TabIndex = 2
        Me.txtHyoYearTarget1.TagSave = True
        Me.txtHyoYearTarget1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTarget1.WordWrapEx = True
        Me.txtHyoYearTarget1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.AutoWordWrap
        Me.txtHyoYearTarget1.図形プロパティ = "YearTarget.Text"
        Me.txtHyoYearTarget1.図形名 = "表紙_目標"
        Me.txtHyoYearTarget1.学年 = 1
        '
        'txtHyoYearTargetFontSize1
        '
        Me.txtHyoYearTargetFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.ExtremeRight, True, GrapeCity.Win.Input.Interop.Visibility.Automatic)
        Me.txtHyoYearTargetFontSize1.HighlightText = True
        Me.txtHyoYearTargetFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetFontSize1.Location = New System.Drawing.Point(463, 54)
        Me.txtHyoYearTargetFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtHyoYearTargetFontSize1.Name = "txtHyoYearTargetFontSize1"
        Me.txtHyoYearTargetFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetFontSize1.Size = New System.Drawing.Size(46, 84)
        Spin20.Enabled = False
        Me.txtHyoYearTargetFontSize1.Spin = Spin20
        Me.txtHyoYearTargetFontSize1.TabIndex = 3
        Me.txtHyoYearTargetFontSize1.TagSave = True
        Me.txtHyoYearTargetFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoYearTargetFontSize1.図形プロパティ = "YearTarget.FontSize"
        Me.txtHyoYearTargetFontSize1.図形名 = "表紙_目標"
        Me.txtHyoYearTargetFontSize1.学年 = 1
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.btnHyoYearTargetStyle2)
        Me.TabPage2.Controls.Add(Me.txtHyoYearTargetFontSize2)
        Me.TabPage2.Controls.Add(Me.txtHyoYearTarget2)
        Me.TabPage2.Controls.Add(Me.chkHyoYearTargetKeisen2)
        Me.TabPage2.Controls.Add(Me.chkHyoYearTarget2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(647, 141)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2年"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Lavender
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(64, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(400, 18)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "学年目標"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtHyoYearTargetTitleFontSize2)
        Me.Panel3.Controls.Add(Me.txtHyoYearTargetTitle2)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Location = New System.Drawing.Point(120, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(300, 26)
        Me.Panel3.TabIndex = 1
        '
        'txtHyoYearTargetTitleFontSize2
        '
        Me.txtHyoYearTargetTitleFontSize2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitleFontSize2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetTitleFontSize2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.ExtremeRight, True, GrapeCity.Win.Input.Interop.Visibility.Automatic)
        Me.txtHyoYearTargetTitleFontSize2.HighlightText = True
        Me.txtHyoYearTargetTitleFontSize2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetTitleFontSize2.Location = New System.Drawing.Point(230, 4)
        Me.txtHyoYearTargetTitleFontSize2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize2.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtHyoYearTargetTitleFontSize2.Name = "txtHyoYearTargetTitleFontSize2"
        Me.txtHyoYearTargetTitleFontSize2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize2.Size = New System.Drawing.Size(32, 20)
        Spin7_2.Enabled = False
        Me.txtHyoYearTargetTitleFontSize2.Spin = Spin7_2
        Me.txtHyoYearTargetTitleFontSize2.TabIndex = 1
        Me.txtHyoYearTargetTitleFontSize2.TagSave = True
        Me.txtHyoYearTargetTitleFontSize2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoYearTargetTitleFontSize2.図形プロパティ = "YearTarget.TitleFontSize"
        Me.txtHyoYearTargetTitleFontSize2.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitleFontSize2.学年 = 2
        '
        'txtHyoYearTargetTitle2
        '
        Me.txtHyoYearTargetTitle2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTargetTitle2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.Auto
        Me.txtHyoYearTargetTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTargetTitle2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.Continuous, System.Drawing.Color.Empty)
        Me.txtHyoYearTargetTitle2.HighlightText = True
        Me.txtHyoYearTargetTitle2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTargetTitle2.Location = New System.Drawing.Point(0, 4)
        Me.txtHyoYearTargetTitle2.MaxLength = 100
        Me.txtHyoYearTargetTitle2.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtHyoYearTargetTitle2.Name = "txtHyoYearTargetTitle2"
        Me.txtHyoYearTargetTitle2.NoChangeBackColor = False
        Me.txtHyoYearTargetTitle2.ScrollBarControl = True
        Me.txtHyoYearTargetTitle2.ShowContextMenu = False
        Me.txtHyoYearTargetTitle2.Size = New System.Drawing.Size(160, 20)
        Me.txtHyoYearTargetTitle2.TabIndex = 0
        Me.txtHyoYearTargetTitle2.TagSave = True
        Me.txtHyoYearTargetTitle2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTargetTitle2.WordWrap = False
        Me.txtHyoYearTargetTitle2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.AutoWordWrap
        Me.txtHyoYearTargetTitle2.図形プロパティ = "YearTarget.Title"
        Me.txtHyoYearTargetTitle2.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitle2.学年 = 2
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(264, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 20)
    End Sub

End Class
