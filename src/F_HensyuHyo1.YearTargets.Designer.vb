Partial Class F_HensyuHyo1
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャはフォーム デザイナーで必要です。
    'フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeYearTargets()

        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        '
        'Label11
        '
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "pt"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(160, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 20)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Lavender
        Me.Label71.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label71.Location = New System.Drawing.Point(490, 38)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(18, 16)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "pt"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Lavender
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(9, 54)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 84)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "内容"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Lavender
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(9, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 18)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "項目"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Lavender
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(463, 37)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 18)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "ﾌｫﾝﾄ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoYearTargetStyle2
        '
        Me.btnHyoYearTargetStyle2.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoYearTargetStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoYearTargetStyle2.KeisenType = Nothing
        Me.btnHyoYearTargetStyle2.Location = New System.Drawing.Point(544, 112)
        Me.btnHyoYearTargetStyle2.Name = "btnHyoYearTargetStyle2"
        Me.btnHyoYearTargetStyle2.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoYearTargetStyle2.TabIndex = 5
        Me.btnHyoYearTargetStyle2.Text = "スタイル"
        Me.btnHyoYearTargetStyle2.UseVisualStyleBackColor = False
        Me.btnHyoYearTargetStyle2.名称 = "学年目標"
        Me.btnHyoYearTargetStyle2.図形プロパティ = "YearTarget.KeisenType"
        Me.btnHyoYearTargetStyle2.図形名 = "表紙_目標"
        Me.btnHyoYearTargetStyle2.学年 = 2
        '
        'txtHyoYearTargetFontSize2
        '
        Me.txtHyoYearTargetFontSize2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetFontSize2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetFontSize2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetFontSize2.HighlightText = True
        Me.txtHyoYearTargetFontSize2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetFontSize2.Location = New System.Drawing.Point(463, 54)
        Me.txtHyoYearTargetFontSize2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetFontSize2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize2.MoveType = ComControl.ComNumber.遷移タイプ.エンター
        Me.txtHyoYearTargetFontSize2.Name = "txtHyoYearTargetFontSize2"
        Me.txtHyoYearTargetFontSize2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetFontSize2.Size = New System.Drawing.Size(46, 84)
        Spin3.Enabled = False
        Me.txtHyoYearTargetFontSize2.Spin = Spin3
        Me.txtHyoYearTargetFontSize2.TabIndex = 3
        Me.txtHyoYearTargetFontSize2.TagSave = True
        Me.txtHyoYearTargetFontSize2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.PositiveSign
        Me.txtHyoYearTargetFontSize2.図形プロパティ = "YearTarget.FontSize"
        Me.txtHyoYearTargetFontSize2.図形名 = "表紙_目標"
        Me.txtHyoYearTargetFontSize2.学年 = 2
        '
        'txtHyoYearTarget2
        '
        Me.txtHyoYearTarget2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTarget2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTarget2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoYearTarget2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTarget2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoYearTarget2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTarget2.Location = New System.Drawing.Point(64, 54)
        Me.txtHyoYearTarget2.MaxLength = 20000
        Me.txtHyoYearTarget2.Multiline = True
        Me.txtHyoYearTarget2.Name = "txtHyoYearTarget2"
        Me.txtHyoYearTarget2.NoChangeBackColor = False
        Me.txtHyoYearTarget2.ScrollBarControl = True
        Me.txtHyoYearTarget2.ShowContextMenu = False
        Me.txtHyoYearTarget2.Size = New System.Drawing.Size(400, 84)
        Me.txtHyoYearTarget2.TabIndex = 2
        Me.txtHyoYearTarget2.TagSave = True
        Me.txtHyoYearTarget2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTarget2.WordWrapEx = True
        Me.txtHyoYearTarget2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoYearTarget2.図形プロパティ = "YearTarget.Text"
        Me.txtHyoYearTarget2.図形名 = "表紙_目標"
        Me.txtHyoYearTarget2.学年 = 2
        '
        'chkHyoYearTargetKeisen2
        '
        Me.chkHyoYearTargetKeisen2.AutoSize = True
        Me.chkHyoYearTargetKeisen2.Checked = True
        Me.chkHyoYearTargetKeisen2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTargetKeisen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTargetKeisen2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoYearTargetKeisen2.Location = New System.Drawing.Point(546, 88)
        Me.chkHyoYearTargetKeisen2.MoveType = ComControl.ComCheckBox.遷移タイプ.エンター
        Me.chkHyoYearTargetKeisen2.Name = "chkHyoYearTargetKeisen2"
        Me.chkHyoYearTargetKeisen2.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoYearTargetKeisen2.TabIndex = 4
        Me.chkHyoYearTargetKeisen2.Text = "罫線"
        Me.chkHyoYearTargetKeisen2.UseVisualStyleBackColor = True
        Me.chkHyoYearTargetKeisen2.図形プロパティ = "YearTarget.Keisen"
        Me.chkHyoYearTargetKeisen2.図形名 = "表紙_目標"
        Me.chkHyoYearTargetKeisen2.学年 = 2
        Me.chkHyoYearTargetKeisen2.関連コントロール1 = Me.btnHyoYearTargetStyle2
        '
        'chkHyoYearTarget2
        '
        Me.chkHyoYearTarget2.AutoSize = True
        Me.chkHyoYearTarget2.Checked = True
        Me.chkHyoYearTarget2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTarget2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTarget2.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoYearTarget2.Location = New System.Drawing.Point(9, 10)
        Me.chkHyoYearTarget2.MoveType = ComControl.ComCheckBox.遷移タイプ.エンター
        Me.chkHyoYearTarget2.Name = "chkHyoYearTarget2"
        Me.chkHyoYearTarget2.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoYearTarget2.TabIndex = 0
        Me.chkHyoYearTarget2.Text = "学年目標"
        Me.chkHyoYearTarget2.UseVisualStyleBackColor = True
        Me.chkHyoYearTarget2.図形プロパティ = "YearTargetUmu"
        Me.chkHyoYearTarget2.図形名 = "表紙_目標"
        Me.chkHyoYearTarget2.学年 = 2
        Me.chkHyoYearTarget2.関連コントロール1 = Me.txtHyoYearTargetTitleFontSize2
        Me.chkHyoYearTarget2.関連コントロール2 = Me.txtHyoYearTargetTitle2
        Me.chkHyoYearTarget2.関連コントロール3 = Me.txtHyoYearTarget2
        Me.chkHyoYearTarget2.関連コントロール4 = Me.txtHyoYearTargetFontSize2
        Me.chkHyoYearTarget2.関連コントロール5 = Me.chkHyoYearTargetKeisen2
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.btnHyoYearTargetStyle3)
        Me.TabPage3.Controls.Add(Me.txtHyoYearTargetFontSize3)
        Me.TabPage3.Controls.Add(Me.txtHyoYearTarget3)
        Me.TabPage3.Controls.Add(Me.chkHyoYearTargetKeisen3)
        Me.TabPage3.Controls.Add(Me.chkHyoYearTarget3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(647, 141)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3年"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Lavender
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(64, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(400, 18)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "学年目標"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtHyoYearTargetTitleFontSize3)
        Me.Panel4.Controls.Add(Me.txtHyoYearTargetTitle3)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Location = New System.Drawing.Point(120, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(300, 26)
        Me.Panel4.TabIndex = 1
        '
        'txtHyoYearTargetTitleFontSize3
        '
        Me.txtHyoYearTargetTitleFontSize3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitleFontSize3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetTitleFontSize3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetTitleFontSize3.HighlightText = True
        Me.txtHyoYearTargetTitleFontSize3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetTitleFontSize3.Location = New System.Drawing.Point(230, 4)
        Me.txtHyoYearTargetTitleFontSize3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize3.MoveType = ComControl.ComNumber.遷移タイプ.エンター
        Me.txtHyoYearTargetTitleFontSize3.Name = "txtHyoYearTargetTitleFontSize3"
        Me.txtHyoYearTargetTitleFontSize3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize3.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtHyoYearTargetTitleFontSize3.Spin = Spin4
        Me.txtHyoYearTargetTitleFontSize3.TabIndex = 1
        Me.txtHyoYearTargetTitleFontSize3.TagSave = True
        Me.txtHyoYearTargetTitleFontSize3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.PositiveSign
        Me.txtHyoYearTargetTitleFontSize3.図形プロパティ = "YearTarget.TitleFontSize"
        Me.txtHyoYearTargetTitleFontSize3.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitleFontSize3.学年 = 3
        '
        'txtHyoYearTargetTitle3
        '
        Me.txtHyoYearTargetTitle3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTargetTitle3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoYearTargetTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTargetTitle3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoYearTargetTitle3.HighlightText = True
        Me.txtHyoYearTargetTitle3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTargetTitle3.Location = New System.Drawing.Point(0, 4)
        Me.txtHyoYearTargetTitle3.MaxLength = 100
        Me.txtHyoYearTargetTitle3.MoveType = ComControl.ComEdit.遷移タイプ.エンター
        Me.txtHyoYearTargetTitle3.Name = "txtHyoYearTargetTitle3"
        Me.txtHyoYearTargetTitle3.NoChangeBackColor = False
        Me.txtHyoYearTargetTitle3.ScrollBarControl = True
        Me.txtHyoYearTargetTitle3.ShowContextMenu = False
        Me.txtHyoYearTargetTitle3.Size = New System.Drawing.Size(160, 20)
        Me.txtHyoYearTargetTitle3.TabIndex = 0
        Me.txtHyoYearTargetTitle3.TagSave = True
        Me.txtHyoYearTargetTitle3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTargetTitle3.WordWrap = False
        Me.txtHyoYearTargetTitle3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoYearTargetTitle3.図形プロパティ = "YearTarget.Title"
        Me.txtHyoYearTargetTitle3.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitle3.学年 = 3
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(264, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 20)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "pt"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(160, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Lavender
        Me.Label72.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label72.Location = New System.Drawing.Point(490, 38)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(18, 16)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "pt"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Lavender
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(9, 54)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 84)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "内容"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Lavender
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(9, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 18)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "項目"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Lavender
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(463, 37)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 18)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "ﾌｫﾝﾄ"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoYearTargetStyle3
        '
        Me.btnHyoYearTargetStyle3.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoYearTargetStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoYearTargetStyle3.KeisenType = Nothing
        Me.btnHyoYearTargetStyle3.Location = New System.Drawing.Point(544, 112)
        Me.btnHyoYearTargetStyle3.Name = "btnHyoYearTargetStyle3"
        Me.btnHyoYearTargetStyle3.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoYearTargetStyle3.TabIndex = 5
        Me.btnHyoYearTargetStyle3.Text = "スタイル"
        Me.btnHyoYearTargetStyle3.UseVisualStyleBackColor = False
        Me.btnHyoYearTargetStyle3.名称 = "学年目標"
        Me.btnHyoYearTargetStyle3.図形プロパティ = "YearTarget.KeisenType"
        Me.btnHyoYearTargetStyle3.図形名 = "表紙_目標"
        Me.btnHyoYearTargetStyle3.学年 = 3
        '
        'txtHyoYearTargetFontSize3
        '
        Me.txtHyoYearTargetFontSize3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetFontSize3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetFontSize3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetFontSize3.HighlightText = True
        Me.txtHyoYearTargetFontSize3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetFontSize3.Location = New System.Drawing.Point(463, 54)
        Me.txtHyoYearTargetFontSize3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetFontSize3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize3.MoveType = ComControl.ComNumber.遷移タイプ.エンター
        Me.txtHyoYearTargetFontSize3.Name = "txtHyoYearTargetFontSize3"
        Me.txtHyoYearTargetFontSize3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetFontSize3.Size = New System.Drawing.Size(46, 84)
        Spin5.Enabled = False
        Me.txtHyoYearTargetFontSize3.Spin = Spin5
        Me.txtHyoYearTargetFontSize3.TabIndex = 3
        Me.txtHyoYearTargetFontSize3.TagSave = True
        Me.txtHyoYearTargetFontSize3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.PositiveSign
        Me.txtHyoYearTargetFontSize3.図形プロパティ = "YearTarget.FontSize"
        Me.txtHyoYearTargetFontSize3.図形名 = "表紙_目標"
        Me.txtHyoYearTargetFontSize3.学年 = 3
        '
        'txtHyoYearTarget3
        '
        Me.txtHyoYearTarget3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTarget3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTarget3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoYearTarget3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTarget3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoYearTarget3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTarget3.Location = New System.Drawing.Point(64, 54)
        Me.txtHyoYearTarget3.MaxLength = 20000
        Me.txtHyoYearTarget3.Multiline = True
        Me.txtHyoYearTarget3.Name = "txtHyoYearTarget3"
        Me.txtHyoYearTarget3.NoChangeBackColor = False
        Me.txtHyoYearTarget3.ScrollBarControl = True
        Me.txtHyoYearTarget3.ShowContextMenu = False
        Me.txtHyoYearTarget3.Size = New System.Drawing.Size(400, 84)
        Me.txtHyoYearTarget3.TabIndex = 2
        Me.txtHyoYearTarget3.TagSave = True
        Me.txtHyoYearTarget3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTarget3.WordWrapEx = True
        Me.txtHyoYearTarget3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoYearTarget3.図形プロパティ = "YearTarget.Text"
        Me.txtHyoYearTarget3.図形名 = "表紙_目標"
        Me.txtHyoYearTarget3.学年 = 3
        '
        'chkHyoYearTargetKeisen3
        '
        Me.chkHyoYearTargetKeisen3.AutoSize = True
        Me.chkHyoYearTargetKeisen3.Checked = True
        Me.chkHyoYearTargetKeisen3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTargetKeisen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTargetKeisen3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoYearTargetKeisen3.Location = New System.Drawing.Point(546, 88)
        Me.chkHyoYearTargetKeisen3.MoveType = ComControl.ComCheckBox.遷移タイプ.エンター
        Me.chkHyoYearTargetKeisen3.Name = "chkHyoYearTargetKeisen3"
        Me.chkHyoYearTargetKeisen3.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoYearTargetKeisen3.TabIndex = 4
        Me.chkHyoYearTargetKeisen3.Text = "罫線"
        Me.chkHyoYearTargetKeisen3.UseVisualStyleBackColor = True
        Me.chkHyoYearTargetKeisen3.図形プロパティ = "YearTarget.Keisen"
        Me.chkHyoYearTargetKeisen3.図形名 = "表紙_目標"
        Me.chkHyoYearTargetKeisen3.学年 = 3
        Me.chkHyoYearTargetKeisen3.関連コントロール1 = Me.btnHyoYearTargetStyle3
        '
        'chkHyoYearTarget3
        '
        Me.chkHyoYearTarget3.AutoSize = True
        Me.chkHyoYearTarget3.Checked = True
        Me.chkHyoYearTarget3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTarget3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTarget3.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoYearTarget3.Location = New System.Drawing.Point(9, 10)
        Me.chkHyoYearTarget3.MoveType = ComControl.ComCheckBox.遷移タイプ.エンター
        Me.chkHyoYearTarget3.Name = "chkHyoYearTarget3"
        Me.chkHyoYearTarget3.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoYearTarget3.TabIndex = 0
        Me.chkHyoYearTarget3.Text = "学年目標"
        Me.chkHyoYearTarget3.UseVisualStyleBackColor = True
        Me.chkHyoYearTarget3.図形プロパティ = "YearTargetUmu"
        Me.chkHyoYearTarget3.図形名 = "表紙_目標"
        Me.chkHyoYearTarget3.学年 = 3
        Me.chkHyoYearTarget3.関連コントロール1 = Me.txtHyoYearTargetTitleFontSize3
        Me.chkHyoYearTarget3.関連コントロール2 = Me.txtHyoYearTargetTitle3
        Me.chkHyoYearTarget3.関連コントロール3 = Me.txtHyoYearTargetFontSize3
        Me.chkHyoYearTarget3.関連コントロール4 = Me.txtHyoYearTarget3
        Me.chkHyoYearTarget3.関連コントロール5 = Me.chkHyoYearTargetKeisen3
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Panel5)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.btnHyoYearTargetStyle4)
        Me.TabPage4.Controls.Add(Me.txtHyoYearTargetFontSize4)
        Me.TabPage4.Controls.Add(Me.txtHyoYearTarget4)
        Me.TabPage4.Controls.Add(Me.chkHyoYearTargetKeisen4)
        Me.TabPage4.Controls.Add(Me.chkHyoYearTarget4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(647, 141)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4年"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Lavender
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(64, 37)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(400, 18)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "学年目標"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtHyoYearTargetTitleFontSize4)
        Me.Panel5.Controls.Add(Me.txtHyoYearTargetTitle4)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Location = New System.Drawing.Point(120, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(300, 26)
        Me.Panel5.TabIndex = 1
        '
        'txtHyoYearTargetTitleFontSize4
        '
        Me.txtHyoYearTargetTitleFontSize4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitleFontSize4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetTitleFontSize4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetTitleFontSize4.HighlightText = True
        Me.txtHyoYearTargetTitleFontSize4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetTitleFontSize4.Location = New System.Drawing.Point(230, 4)
        Me.txtHyoYearTargetTitleFontSize4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize4.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize4.MoveType = ComControl.ComNumber.遷移タイプ.エンター
        Me.txtHyoYearTargetTitleFontSize4.Name = "txtHyoYearTargetTitleFontSize4"
        Me.txtHyoYearTargetTitleFontSize4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize4.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtHyoYearTargetTitleFontSize4.Spin = Spin6
        Me.txtHyoYearTargetTitleFontSize4.TabIndex = 1
        Me.txtHyoYearTargetTitleFontSize4.TagSave = True
        Me.txtHyoYearTargetTitleFontSize4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize4.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.PositiveSign
        Me.txtHyoYearTargetTitleFontSize4.図形プロパティ = "YearTarget.TitleFontSize"
        Me.txtHyoYearTargetTitleFontSize4.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitleFontSize4.学年 = 4
        '
        'txtHyoYearTargetTitle4
        '
        Me.txtHyoYearTargetTitle4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitle4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTargetTitle4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoYearTargetTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTargetTitle4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoYearTargetTitle4.HighlightText = True
        Me.txtHyoYearTargetTitle4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTargetTitle4.Location = New System.Drawing.Point(0, 4)
        Me.txtHyoYearTargetTitle4.MaxLength = 100
        Me.txtHyoYearTargetTitle4.MoveType = ComControl.ComEdit.遷移タイプ.エンター
        Me.txtHyoYearTargetTitle4.Name = "txtHyoYearTargetTitle4"
        Me.txtHyoYearTargetTitle4.NoChangeBackColor = False
        Me.txtHyoYearTargetTitle4.ScrollBarControl = True
        Me.txtHyoYearTargetTitle4.ShowContextMenu = False
        Me.txtHyoYearTargetTitle4.Size = New System.Drawing.Size(160, 20)
        Me.txtHyoYearTargetTitle4.TabIndex = 0
        Me.txtHyoYearTargetTitle4.TagSave = True
        Me.txtHyoYearTargetTitle4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTargetTitle4.WordWrap = False
        Me.txtHyoYearTargetTitle4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoYearTargetTitle4.図形プロパティ = "YearTarget.Title"
        Me.txtHyoYearTargetTitle4.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitle4.学年 = 4
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(264, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 20)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "pt"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(160, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Lavender
        Me.Label73.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label73.Location = New System.Drawing.Point(490, 38)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(18, 16)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "pt"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Lavender
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(9, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 84)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "内容"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Lavender
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(9, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 18)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "項目"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Lavender
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(463, 37)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(46, 18)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "ﾌｫﾝﾄ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoYearTargetStyle4
        '
        Me.btnHyoYearTargetStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoYearTargetStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoYearTargetStyle4.KeisenType = Nothing
        Me.btnHyoYearTargetStyle4.Location = New System.Drawing.Point(544, 112)
        Me.btnHyoYearTargetStyle4.Name = "btnHyoYearTargetStyle4"
        Me.btnHyoYearTargetStyle4.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoYearTargetStyle4.TabIndex = 5
        Me.btnHyoYearTargetStyle4.Text = "スタイル"
        Me.btnHyoYearTargetStyle4.UseVisualStyleBackColor = False
        Me.btnHyoYearTargetStyle4.名称 = "学年目標"
        Me.btnHyoYearTargetStyle4.図形プロパティ = "YearTarget.KeisenType"
        Me.btnHyoYearTargetStyle4.図形名 = "表紙_目標"
        Me.btnHyoYearTargetStyle4.学年 = 4
        '
        'txtHyoYearTargetFontSize4
        '
        Me.txtHyoYearTargetFontSize4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetFontSize4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetFontSize4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetFontSize4.HighlightText = True
        Me.txtHyoYearTargetFontSize4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetFontSize4.Location = New System.Drawing.Point(463, 54)
        Me.txtHyoYearTargetFontSize4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetFontSize4.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize4.MoveType = ComControl.ComNumber.遷移タイプ.エンター
        Me.txtHyoYearTargetFontSize4.Name = "txtHyoYearTargetFontSize4"
        Me.txtHyoYearTargetFontSize4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetFontSize4.Size = New System.Drawing.Size(46, 84)
        Spin7.Enabled = False
        Me.txtHyoYearTargetFontSize4.Spin = Spin7
        Me.txtHyoYearTargetFontSize4.TabIndex = 3
        Me.txtHyoYearTargetFontSize4.TagSave = True
        Me.txtHyoYearTargetFontSize4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize4.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.PositiveSign
        Me.txtHyoYearTargetFontSize4.図形プロパティ = "YearTarget.FontSize"
        Me.txtHyoYearTargetFontSize4.図形名 = "表紙_目標"
        Me.txtHyoYearTargetFontSize4.学年 = 4
        '
        'txtHyoYearTarget4
        '
        Me.txtHyoYearTarget4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTarget4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTarget4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoYearTarget4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTarget4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoYearTarget4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTarget4.Location = New System.Drawing.Point(64, 54)
        Me.txtHyoYearTarget4.MaxLength = 20000
        Me.txtHyoYearTarget4.Multiline = True
        Me.txtHyoYearTarget4.Name = "txtHyoYearTarget4"
        Me.txtHyoYearTarget4.NoChangeBackColor = False
        Me.txtHyoYearTarget4.ScrollBarControl = True
        Me.txtHyoYearTarget4.ShowContextMenu = False
        Me.txtHyoYearTarget4.Size = New System.Drawing.Size(400, 84)
        Me.txtHyoYearTarget4.TabIndex = 2
        Me.txtHyoYearTarget4.TagSave = True
        Me.txtHyoYearTarget4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTarget4.WordWrapEx = True
        Me.txtHyoYearTarget4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoYearTarget4.図形プロパティ = "YearTarget.Text"
        Me.txtHyoYearTarget4.図形名 = "表紙_目標"
        Me.txtHyoYearTarget4.学年 = 4
        '
        'chkHyoYearTargetKeisen4
        '
        Me.chkHyoYearTargetKeisen4.AutoSize = True
        Me.chkHyoYearTargetKeisen4.Checked = True
        Me.chkHyoYearTargetKeisen4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTargetKeisen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTargetKeisen4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoYearTargetKeisen4.Location = New System.Drawing.Point(546, 88)
        Me.chkHyoYearTargetKeisen4.MoveType = ComControl.ComCheckBox.遷移タイプ.エンター
        Me.chkHyoYearTargetKeisen4.Name = "chkHyoYearTargetKeisen4"
        Me.chkHyoYearTargetKeisen4.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoYearTargetKeisen4.TabIndex = 4
        Me.chkHyoYearTargetKeisen4.Text = "罫線"
        Me.chkHyoYearTargetKeisen4.UseVisualStyleBackColor = True
        Me.chkHyoYearTargetKeisen4.図形プロパティ = "YearTarget.Keisen"
        Me.chkHyoYearTargetKeisen4.図形名 = "表紙_目標"
        Me.chkHyoYearTargetKeisen4.学年 = 4
        Me.chkHyoYearTargetKeisen4.関連コントロール1 = Me.btnHyoYearTargetStyle4
        '
        'chkHyoYearTarget4
        '
        Me.chkHyoYearTarget4.AutoSize = True
        Me.chkHyoYearTarget4.Checked = True
        Me.chkHyoYearTarget4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTarget4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTarget4.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoYearTarget4.Location = New System.Drawing.Point(9, 10)
        Me.chkHyoYearTarget4.MoveType = ComControl.ComCheckBox.遷移タイプ.エンター
        Me.chkHyoYearTarget4.Name = "chkHyoYearTarget4"
        Me.chkHyoYearTarget4.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoYearTarget4.TabIndex = 0
        Me.chkHyoYearTarget4.Text = "学年目標"
        Me.chkHyoYearTarget4.UseVisualStyleBackColor = True
        Me.chkHyoYearTarget4.図形プロパティ = "YearTargetUmu"
        Me.chkHyoYearTarget4.図形名 = "表紙_目標"
        Me.chkHyoYearTarget4.学年 = 4
        Me.chkHyoYearTarget4.関連コントロール1 = Me.txtHyoYearTargetTitleFontSize4
        Me.chkHyoYearTarget4.関連コントロール2 = Me.txtHyoYearTargetTitle4
        Me.chkHyoYearTarget4.関連コントロール3 = Me.txtHyoYearTargetFontSize4
        Me.chkHyoYearTarget4.関連コントロール4 = Me.txtHyoYearTarget4
        Me.chkHyoYearTarget4.関連コントロール5 = Me.chkHyoYearTargetKeisen4
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.Label31)
        Me.TabPage5.Controls.Add(Me.Panel6)
        Me.TabPage5.Controls.Add(Me.Label74)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.btnHyoYearTargetStyle5)
        Me.TabPage5.Controls.Add(Me.txtHyoYearTargetFontSize5)
        Me.TabPage5.Controls.Add(Me.txtHyoYearTarget5)
        Me.TabPage5.Controls.Add(Me.chkHyoYearTargetKeisen5)
        Me.TabPage5.Controls.Add(Me.chkHyoYearTarget5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(647, 141)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5年"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Lavender
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(64, 37)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(400, 18)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "学年目標"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

    End Sub

End Class
