Partial Class F_HensyuHyo1
    Inherits TsutiSubForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSchoolTarget()
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Me.Panel6.Controls.Add(Me.txtHyoYearTargetTitleFontSize5)
        Me.Panel6.Controls.Add(Me.txtHyoYearTargetTitle5)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Location = New System.Drawing.Point(120, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(300, 26)
        Me.Panel6.TabIndex = 1
        '
        'txtHyoYearTargetTitleFontSize5
        '
        Me.txtHyoYearTargetTitleFontSize5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitleFontSize5.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetTitleFontSize5.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetTitleFontSize5.HighlightText = True
        Me.txtHyoYearTargetTitleFontSize5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetTitleFontSize5.Location = New System.Drawing.Point(230, 4)
        Me.txtHyoYearTargetTitleFontSize5.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize5.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize5.MoveType = ComControl.ComNumber.遷移タイプ.F_遷移して計算
        Me.txtHyoYearTargetTitleFontSize5.Name = "txtHyoYearTargetTitleFontSize5"
        Me.txtHyoYearTargetTitleFontSize5.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize5.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtHyoYearTargetTitleFontSize5.Spin = Spin1
        Me.txtHyoYearTargetTitleFontSize5.TabIndex = 1
        Me.txtHyoYearTargetTitleFontSize5.TagSave = True
        Me.txtHyoYearTargetTitleFontSize5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize5.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Validate
        Me.txtHyoYearTargetTitleFontSize5.図形プロパティ = "YearTarget.TitleFontSize"
        Me.txtHyoYearTargetTitleFontSize5.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitleFontSize5.学年 = 5
        '
        'txtHyoYearTargetTitle5
        '
        Me.txtHyoYearTargetTitle5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitle5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTargetTitle5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.[Default]
        Me.txtHyoYearTargetTitle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTargetTitle5.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoYearTargetTitle5.HighlightText = True
        Me.txtHyoYearTargetTitle5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTargetTitle5.Location = New System.Drawing.Point(0, 4)
        Me.txtHyoYearTargetTitle5.MaxLength = 100
        Me.txtHyoYearTargetTitle5.MoveType = ComControl.ComEdit.遷移タイプ.F_遷移して計算
        Me.txtHyoYearTargetTitle5.Name = "txtHyoYearTargetTitle5"
        Me.txtHyoYearTargetTitle5.NoChangeBackColor = False
        Me.txtHyoYearTargetTitle5.ScrollBarControl = True
        Me.txtHyoYearTargetTitle5.ShowContextMenu = False
        Me.txtHyoYearTargetTitle5.Size = New System.Drawing.Size(160, 20)
        Me.txtHyoYearTargetTitle5.TabIndex = 0
        Me.txtHyoYearTargetTitle5.TagSave = True
        Me.txtHyoYearTargetTitle5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTargetTitle5.WordWrap = False
        Me.txtHyoYearTargetTitle5.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoYearTargetTitle5.図形プロパティ = "YearTarget.Title"
        Me.txtHyoYearTargetTitle5.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitle5.学年 = 5
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(264, 4)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 20)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "pt"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(160, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 20)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Lavender
        Me.Label74.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label74.Location = New System.Drawing.Point(490, 38)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(18, 16)
        Me.Label74.TabIndex = 144
        Me.Label74.Text = "pt"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Lavender
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(9, 54)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 84)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "内容"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Lavender
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(9, 37)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 18)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "項目"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Lavender
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(463, 37)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 18)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "ﾌｫﾝﾄ"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoYearTargetStyle5
        '
        Me.btnHyoYearTargetStyle5.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoYearTargetStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoYearTargetStyle5.KeisenType = Nothing
        Me.btnHyoYearTargetStyle5.Location = New System.Drawing.Point(544, 112)
        Me.btnHyoYearTargetStyle5.Name = "btnHyoYearTargetStyle5"
        Me.btnHyoYearTargetStyle5.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoYearTargetStyle5.TabIndex = 5
        Me.btnHyoYearTargetStyle5.Text = "スタイル"
        Me.btnHyoYearTargetStyle5.UseVisualStyleBackColor = False
        Me.btnHyoYearTargetStyle5.名称 = "学年目標"
        Me.btnHyoYearTargetStyle5.図形プロパティ = "YearTarget.KeisenType"
        Me.btnHyoYearTargetStyle5.図形名 = "表紙_目標"
        Me.btnHyoYearTargetStyle5.学年 = 5
        '
        'txtHyoYearTargetFontSize5
        '
        Me.txtHyoYearTargetFontSize5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetFontSize5.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetFontSize5.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetFontSize5.HighlightText = True
        Me.txtHyoYearTargetFontSize5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetFontSize5.Location = New System.Drawing.Point(463, 54)
        Me.txtHyoYearTargetFontSize5.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetFontSize5.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize5.MoveType = ComControl.ComNumber.遷移タイプ.F_遷移して計算
        Me.txtHyoYearTargetFontSize5.Name = "txtHyoYearTargetFontSize5"
        Me.txtHyoYearTargetFontSize5.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetFontSize5.Size = New System.Drawing.Size(46, 84)
        Spin2.Enabled = False
        Me.txtHyoYearTargetFontSize5.Spin = Spin2
        Me.txtHyoYearTargetFontSize5.TabIndex = 3
        Me.txtHyoYearTargetFontSize5.TagSave = True
        Me.txtHyoYearTargetFontSize5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize5.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Validate
        Me.txtHyoYearTargetFontSize5.図形プロパティ = "YearTarget.FontSize"
        Me.txtHyoYearTargetFontSize5.図形名 = "表紙_目標"
        Me.txtHyoYearTargetFontSize5.学年 = 5
        '
        'txtHyoYearTarget5
        '
        Me.txtHyoYearTarget5.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTarget5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTarget5.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.[Default]
        Me.txtHyoYearTarget5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTarget5.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoYearTarget5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTarget5.Location = New System.Drawing.Point(64, 54)
        Me.txtHyoYearTarget5.MaxLength = 20000
        Me.txtHyoYearTarget5.Multiline = True
        Me.txtHyoYearTarget5.Name = "txtHyoYearTarget5"
        Me.txtHyoYearTarget5.NoChangeBackColor = False
        Me.txtHyoYearTarget5.ScrollBarControl = True
        Me.txtHyoYearTarget5.ShowContextMenu = False
        Me.txtHyoYearTarget5.Size = New System.Drawing.Size(400, 84)
        Me.txtHyoYearTarget5.TabIndex = 2
        Me.txtHyoYearTarget5.TagSave = True
        Me.txtHyoYearTarget5.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTarget5.WordWrapEx = True
        Me.txtHyoYearTarget5.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoYearTarget5.図形プロパティ = "YearTarget.Text"
        Me.txtHyoYearTarget5.図形名 = "表紙_目標"
        Me.txtHyoYearTarget5.学年 = 5
        '
        'chkHyoYearTargetKeisen5
        '
        Me.chkHyoYearTargetKeisen5.AutoSize = True
        Me.chkHyoYearTargetKeisen5.Checked = True
        Me.chkHyoYearTargetKeisen5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTargetKeisen5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTargetKeisen5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoYearTargetKeisen5.Location = New System.Drawing.Point(546, 88)
        Me.chkHyoYearTargetKeisen5.MoveType = ComControl.ComCheckBox.遷移タイプ.詳細設定
        Me.chkHyoYearTargetKeisen5.Name = "chkHyoYearTargetKeisen5"
        Me.chkHyoYearTargetKeisen5.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoYearTargetKeisen5.TabIndex = 4
        Me.chkHyoYearTargetKeisen5.Text = "罫線"
        Me.chkHyoYearTargetKeisen5.UseVisualStyleBackColor = True
        Me.chkHyoYearTargetKeisen5.図形プロパティ = "YearTarget.Keisen"
        Me.chkHyoYearTargetKeisen5.図形名 = "表紙_目標"
        Me.chkHyoYearTargetKeisen5.学年 = 5
        Me.chkHyoYearTargetKeisen5.関連コントロール1 = Me.btnHyoYearTargetStyle5
        '
        'chkHyoYearTarget5
        '
        Me.chkHyoYearTarget5.AutoSize = True
        Me.chkHyoYearTarget5.Checked = True
        Me.chkHyoYearTarget5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTarget5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTarget5.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoYearTarget5.Location = New System.Drawing.Point(9, 10)
        Me.chkHyoYearTarget5.MoveType = ComControl.ComCheckBox.遷移タイプ.詳細設定
        Me.chkHyoYearTarget5.Name = "chkHyoYearTarget5"
        Me.chkHyoYearTarget5.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoYearTarget5.TabIndex = 0
        Me.chkHyoYearTarget5.Text = "学年目標"
        Me.chkHyoYearTarget5.UseVisualStyleBackColor = True
        Me.chkHyoYearTarget5.図形プロパティ = "YearTargetUmu"
        Me.chkHyoYearTarget5.図形名 = "表紙_目標"
        Me.chkHyoYearTarget5.学年 = 5
        Me.chkHyoYearTarget5.関連コントロール1 = Me.txtHyoYearTargetTitleFontSize5
        Me.chkHyoYearTarget5.関連コントロール2 = Me.txtHyoYearTargetTitle5
        Me.chkHyoYearTarget5.関連コントロール3 = Me.txtHyoYearTargetFontSize5
        Me.chkHyoYearTarget5.関連コントロール4 = Me.txtHyoYearTarget5
        Me.chkHyoYearTarget5.関連コントロール5 = Me.chkHyoYearTargetKeisen5
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.Label43)
        Me.TabPage6.Controls.Add(Me.Panel7)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Controls.Add(Me.Label42)
        Me.TabPage6.Controls.Add(Me.Label44)
        Me.TabPage6.Controls.Add(Me.btnHyoYearTargetStyle6)
        Me.TabPage6.Controls.Add(Me.txtHyoYearTargetFontSize6)
        Me.TabPage6.Controls.Add(Me.txtHyoYearTarget6)
        Me.TabPage6.Controls.Add(Me.chkHyoYearTargetKeisen6)
        Me.TabPage6.Controls.Add(Me.chkHyoYearTarget6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(647, 141)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "6年"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Lavender
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(64, 37)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(400, 18)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "学年目標"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.txtHyoYearTargetTitleFontSize6)
        Me.Panel7.Controls.Add(Me.txtHyoYearTargetTitle6)
        Me.Panel7.Controls.Add(Me.Label39)
        Me.Panel7.Controls.Add(Me.Label40)
        Me.Panel7.Location = New System.Drawing.Point(120, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(300, 26)
        Me.Panel7.TabIndex = 1
        '
        'txtHyoYearTargetTitleFontSize6
        '
        Me.txtHyoYearTargetTitleFontSize6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitleFontSize6.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetTitleFontSize6.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetTitleFontSize6.HighlightText = True
        Me.txtHyoYearTargetTitleFontSize6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetTitleFontSize6.Location = New System.Drawing.Point(230, 4)
        Me.txtHyoYearTargetTitleFontSize6.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize6.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize6.MoveType = ComControl.ComNumber.遷移タイプ.F_遷移して計算
        Me.txtHyoYearTargetTitleFontSize6.Name = "txtHyoYearTargetTitleFontSize6"
        Me.txtHyoYearTargetTitleFontSize6.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize6.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtHyoYearTargetTitleFontSize6.Spin = Spin3
        Me.txtHyoYearTargetTitleFontSize6.TabIndex = 1
        Me.txtHyoYearTargetTitleFontSize6.TagSave = True
        Me.txtHyoYearTargetTitleFontSize6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetTitleFontSize6.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Validate
        Me.txtHyoYearTargetTitleFontSize6.図形プロパティ = "YearTarget.TitleFontSize"
        Me.txtHyoYearTargetTitleFontSize6.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitleFontSize6.学年 = 6
        '
        'txtHyoYearTargetTitle6
        '
        Me.txtHyoYearTargetTitle6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetTitle6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTargetTitle6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.[Default]
        Me.txtHyoYearTargetTitle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTargetTitle6.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoYearTargetTitle6.HighlightText = True
        Me.txtHyoYearTargetTitle6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTargetTitle6.Location = New System.Drawing.Point(0, 4)
        Me.txtHyoYearTargetTitle6.MaxLength = 100
        Me.txtHyoYearTargetTitle6.MoveType = ComControl.ComEdit.遷移タイプ.F_遷移して計算
        Me.txtHyoYearTargetTitle6.Name = "txtHyoYearTargetTitle6"
        Me.txtHyoYearTargetTitle6.NoChangeBackColor = False
        Me.txtHyoYearTargetTitle6.ScrollBarControl = True
        Me.txtHyoYearTargetTitle6.ShowContextMenu = False
        Me.txtHyoYearTargetTitle6.Size = New System.Drawing.Size(160, 20)
        Me.txtHyoYearTargetTitle6.TabIndex = 0
        Me.txtHyoYearTargetTitle6.TagSave = True
        Me.txtHyoYearTargetTitle6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTargetTitle6.WordWrap = False
        Me.txtHyoYearTargetTitle6.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoYearTargetTitle6.図形プロパティ = "YearTarget.Title"
        Me.txtHyoYearTargetTitle6.図形名 = "表紙_目標"
        Me.txtHyoYearTargetTitle6.学年 = 6
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label39.Location = New System.Drawing.Point(264, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 20)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "pt"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label40.Location = New System.Drawing.Point(160, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Lavender
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label75.Location = New System.Drawing.Point(490, 38)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(18, 16)
        Me.Label75.TabIndex = 144
        Me.Label75.Text = "pt"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Lavender
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(9, 54)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 84)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "内容"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Lavender
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(9, 37)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 18)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "項目"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Lavender
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(463, 37)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(46, 18)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "ﾌｫﾝﾄ"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoYearTargetStyle6
        '
        Me.btnHyoYearTargetStyle6.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoYearTargetStyle6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoYearTargetStyle6.KeisenType = Nothing
        Me.btnHyoYearTargetStyle6.Location = New System.Drawing.Point(544, 112)
        Me.btnHyoYearTargetStyle6.Name = "btnHyoYearTargetStyle6"
        Me.btnHyoYearTargetStyle6.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoYearTargetStyle6.TabIndex = 5
        Me.btnHyoYearTargetStyle6.Text = "スタイル"
        Me.btnHyoYearTargetStyle6.UseVisualStyleBackColor = False
        Me.btnHyoYearTargetStyle6.名称 = "学年目標"
        Me.btnHyoYearTargetStyle6.図形プロパティ = "YearTarget.KeisenType"
        Me.btnHyoYearTargetStyle6.図形名 = "表紙_目標"
        Me.btnHyoYearTargetStyle6.学年 = 6
        '
        'txtHyoYearTargetFontSize6
        '
        Me.txtHyoYearTargetFontSize6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTargetFontSize6.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoYearTargetFontSize6.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoYearTargetFontSize6.HighlightText = True
        Me.txtHyoYearTargetFontSize6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoYearTargetFontSize6.Location = New System.Drawing.Point(463, 54)
        Me.txtHyoYearTargetFontSize6.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoYearTargetFontSize6.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize6.MoveType = ComControl.ComNumber.遷移タイプ.F_遷移して計算
        Me.txtHyoYearTargetFontSize6.Name = "txtHyoYearTargetFontSize6"
        Me.txtHyoYearTargetFontSize6.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoYearTargetFontSize6.Size = New System.Drawing.Size(46, 84)
        Spin4.Enabled = False
        Me.txtHyoYearTargetFontSize6.Spin = Spin4
        Me.txtHyoYearTargetFontSize6.TabIndex = 3
        Me.txtHyoYearTargetFontSize6.TagSave = True
        Me.txtHyoYearTargetFontSize6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoYearTargetFontSize6.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Validate
        Me.txtHyoYearTargetFontSize6.図形プロパティ = "YearTarget.FontSize"
        Me.txtHyoYearTargetFontSize6.図形名 = "表紙_目標"
        Me.txtHyoYearTargetFontSize6.学年 = 6
        '
        'txtHyoYearTarget6
        '
        Me.txtHyoYearTarget6.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTarget6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTarget6.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.[Default]
        Me.txtHyoYearTarget6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoYearTarget6.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoYearTarget6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTarget6.Location = New System.Drawing.Point(64, 54)
        Me.txtHyoYearTarget6.MaxLength = 20000
        Me.txtHyoYearTarget6.Multiline = True
        Me.txtHyoYearTarget6.Name = "txtHyoYearTarget6"
        Me.txtHyoYearTarget6.NoChangeBackColor = False
        Me.txtHyoYearTarget6.ScrollBarControl = True
        Me.txtHyoYearTarget6.ShowContextMenu = False
        Me.txtHyoYearTarget6.Size = New System.Drawing.Size(400, 84)
        Me.txtHyoYearTarget6.TabIndex = 2
        Me.txtHyoYearTarget6.TagSave = True
        Me.txtHyoYearTarget6.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTarget6.WordWrapEx = True
        Me.txtHyoYearTarget6.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoYearTarget6.図形プロパティ = "YearTarget.Text"
        Me.txtHyoYearTarget6.図形名 = "表紙_目標"
        Me.txtHyoYearTarget6.学年 = 6
        '
        'chkHyoYearTargetKeisen6
        '
        Me.chkHyoYearTargetKeisen6.AutoSize = True
        Me.chkHyoYearTargetKeisen6.Checked = True
        Me.chkHyoYearTargetKeisen6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTargetKeisen6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTargetKeisen6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoYearTargetKeisen6.Location = New System.Drawing.Point(546, 88)
        Me.chkHyoYearTargetKeisen6.MoveType = ComControl.ComCheckBox.遷移タイプ.詳細設定
        Me.chkHyoYearTargetKeisen6.Name = "chkHyoYearTargetKeisen6"
        Me.chkHyoYearTargetKeisen6.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoYearTargetKeisen6.TabIndex = 4
        Me.chkHyoYearTargetKeisen6.Text = "罫線"
        Me.chkHyoYearTargetKeisen6.UseVisualStyleBackColor = True
        Me.chkHyoYearTargetKeisen6.図形プロパティ = "YearTarget.Keisen"
        Me.chkHyoYearTargetKeisen6.図形名 = "表紙_目標"
        Me.chkHyoYearTargetKeisen6.学年 = 6
        Me.chkHyoYearTargetKeisen6.関連コントロール1 = Me.btnHyoYearTargetStyle6
        '
        'chkHyoYearTarget6
        '
        Me.chkHyoYearTarget6.AutoSize = True
        Me.chkHyoYearTarget6.Checked = True
        Me.chkHyoYearTarget6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTarget6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTarget6.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoYearTarget6.Location = New System.Drawing.Point(9, 10)
        Me.chkHyoYearTarget6.MoveType = ComControl.ComCheckBox.遷移タイプ.詳細設定
        Me.chkHyoYearTarget6.Name = "chkHyoYearTarget6"
        Me.chkHyoYearTarget6.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoYearTarget6.TabIndex = 0
        Me.chkHyoYearTarget6.Text = "学年目標"
        Me.chkHyoYearTarget6.UseVisualStyleBackColor = True
        Me.chkHyoYearTarget6.図形プロパティ = "YearTargetUmu"
        Me.chkHyoYearTarget6.図形名 = "表紙_目標"
        Me.chkHyoYearTarget6.学年 = 6
        Me.chkHyoYearTarget6.関連コントロール1 = Me.txtHyoYearTargetTitleFontSize6
        Me.chkHyoYearTarget6.関連コントロール2 = Me.txtHyoYearTargetTitle6
        Me.chkHyoYearTarget6.関連コントロール3 = Me.txtHyoYearTargetFontSize6
        Me.chkHyoYearTarget6.関連コントロール4 = Me.txtHyoYearTarget6
        Me.chkHyoYearTarget6.関連コントロール5 = Me.chkHyoYearTargetKeisen6
        '
        'pnlHyoKyoikuTarget
        '
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.txtHyoKyoikuTarget)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.Label9)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.txtHyoKyoikuTargetFontSize)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.Label8)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.btnHyoKyoikuTargetStyle)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.chkHyoKyoikuTargetKeisen)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.Label6)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.txtHyoKyoikuTargetTitleFontSize)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.Label7)
        Me.pnlHyoKyoikuTarget.Controls.Add(Me.txtHyoKyoikuTargetTitle)
        Me.pnlHyoKyoikuTarget.Location = New System.Drawing.Point(144, 208)
        Me.pnlHyoKyoikuTarget.Name = "pnlHyoKyoikuTarget"
        Me.pnlHyoKyoikuTarget.Size = New System.Drawing.Size(526, 72)
        Me.pnlHyoKyoikuTarget.TabIndex = 7
        '
        'txtHyoKyoikuTarget
        '
        Me.txtHyoKyoikuTarget.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKyoikuTarget.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoKyoikuTarget.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.[Default]
        Me.txtHyoKyoikuTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoKyoikuTarget.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoKyoikuTarget.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoKyoikuTarget.Location = New System.Drawing.Point(0, 24)
        Me.txtHyoKyoikuTarget.MaxLength = 20000
        Me.txtHyoKyoikuTarget.Multiline = True
        Me.txtHyoKyoikuTarget.Name = "txtHyoKyoikuTarget"
        Me.txtHyoKyoikuTarget.NoChangeBackColor = False
        Me.txtHyoKyoikuTarget.ScrollBarControl = True
        Me.txtHyoKyoikuTarget.ShowContextMenu = False
        Me.txtHyoKyoikuTarget.Size = New System.Drawing.Size(288, 48)
        Me.txtHyoKyoikuTarget.TabIndex = 3
        Me.txtHyoKyoikuTarget.TagSave = True
        Me.txtHyoKyoikuTarget.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoKyoikuTarget.WordWrapEx = True
        Me.txtHyoKyoikuTarget.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoKyoikuTarget.図形プロパティ = "KyoikuTarget.Text"
        Me.txtHyoKyoikuTarget.図形名 = "表紙_目標"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(376, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 20)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "pt"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoKyoikuTargetFontSize
        '
        Me.txtHyoKyoikuTargetFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKyoikuTargetFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoKyoikuTargetFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoKyoikuTargetFontSize.HighlightText = True
        Me.txtHyoKyoikuTargetFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoKyoikuTargetFontSize.Location = New System.Drawing.Point(344, 0)
        Me.txtHyoKyoikuTargetFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoKyoikuTargetFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoKyoikuTargetFontSize.MoveType = ComControl.ComNumber.遷移タイプ.F_遷移して計算
        Me.txtHyoKyoikuTargetFontSize.Name = "txtHyoKyoikuTargetFontSize"
        Me.txtHyoKyoikuTargetFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoKyoikuTargetFontSize.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtHyoKyoikuTargetFontSize.Spin = Spin5
        Me.txtHyoKyoikuTargetFontSize.TabIndex = 2
        Me.txtHyoKyoikuTargetFontSize.TagSave = True
        Me.txtHyoKyoikuTargetFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoKyoikuTargetFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Validate
        Me.txtHyoKyoikuTargetFontSize.図形プロパティ = "KyoikuTarget.FontSize"
        Me.txtHyoKyoikuTargetFontSize.図形名 = "表紙_目標"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(288, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "内容ﾌｫﾝﾄ"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHyoKyoikuTargetStyle
        '
        Me.btnHyoKyoikuTargetStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoKyoikuTargetStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoKyoikuTargetStyle.KeisenType = Nothing
        Me.btnHyoKyoikuTargetStyle.Location = New System.Drawing.Point(360, 40)
        Me.btnHyoKyoikuTargetStyle.Name = "btnHyoKyoikuTargetStyle"
        Me.btnHyoKyoikuTargetStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoKyoikuTargetStyle.TabIndex = 5
        Me.btnHyoKyoikuTargetStyle.Text = "スタイル"
        Me.btnHyoKyoikuTargetStyle.UseVisualStyleBackColor = False
        Me.btnHyoKyoikuTargetStyle.名称 = "学校教育目標"
        Me.btnHyoKyoikuTargetStyle.図形プロパティ = "KyoikuTarget.KeisenType"
        Me.btnHyoKyoikuTargetStyle.図形名 = "表紙_目標"
        '
        'chkHyoKyoikuTargetKeisen
        '
        Me.chkHyoKyoikuTargetKeisen.AutoSize = True
        Me.chkHyoKyoikuTargetKeisen.Checked = True
        Me.chkHyoKyoikuTargetKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoKyoikuTargetKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoKyoikuTargetKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoKyoikuTargetKeisen.Location = New System.Drawing.Point(296, 42)
        Me.chkHyoKyoikuTargetKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.詳細設定
        Me.chkHyoKyoikuTargetKeisen.Name = "chkHyoKyoikuTargetKeisen"
        Me.chkHyoKyoikuTargetKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoKyoikuTargetKeisen.TabIndex = 4
        Me.chkHyoKyoikuTargetKeisen.Text = "罫線"
        Me.chkHyoKyoikuTargetKeisen.UseVisualStyleBackColor = True
        Me.chkHyoKyoikuTargetKeisen.図形プロパティ = "KyoikuTarget.Keisen"
        Me.chkHyoKyoikuTargetKeisen.図形名 = "表紙_目標"
        Me.chkHyoKyoikuTargetKeisen.関連コントロール1 = Me.btnHyoKyoikuTargetStyle
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(256, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 20)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "pt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoKyoikuTargetTitleFontSize
        '
        Me.txtHyoKyoikuTargetTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKyoikuTargetTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoKyoikuTargetTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtHyoKyoikuTargetTitleFontSize.HighlightText = True
        Me.txtHyoKyoikuTargetTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoKyoikuTargetTitleFontSize.Location = New System.Drawing.Point(224, 0)
        Me.txtHyoKyoikuTargetTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoKyoikuTargetTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoKyoikuTargetTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.F_遷移して計算
        Me.txtHyoKyoikuTargetTitleFontSize.Name = "txtHyoKyoikuTargetTitleFontSize"
        Me.txtHyoKyoikuTargetTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoKyoikuTargetTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtHyoKyoikuTargetTitleFontSize.Spin = Spin6
        Me.txtHyoKyoikuTargetTitleFontSize.TabIndex = 1
        Me.txtHyoKyoikuTargetTitleFontSize.TagSave = True
        Me.txtHyoKyoikuTargetTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoKyoikuTargetTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Validate
        Me.txtHyoKyoikuTargetTitleFontSize.図形プロパティ = "KyoikuTarget.TitleFontSize"
        Me.txtHyoKyoikuTargetTitleFontSize.図形名 = "表紙_目標"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(168, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoKyoikuTargetTitle
        '
        Me.txtHyoKyoikuTargetTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKyoikuTargetTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoKyoikuTargetTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.[Default]
        Me.txtHyoKyoikuTargetTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoKyoikuTargetTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoKyoikuTargetTitle.HighlightText = True
        Me.txtHyoKyoikuTargetTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoKyoikuTargetTitle.Location = New System.Drawing.Point(0, 0)
        Me.txtHyoKyoikuTargetTitle.MaxLength = 100
        Me.txtHyoKyoikuTargetTitle.MoveType = ComControl.ComEdit.遷移タイプ.F_遷移して計算
        Me.txtHyoKyoikuTargetTitle.Name = "txtHyoKyoikuTargetTitle"
        Me.txtHyoKyoikuTargetTitle.NoChangeBackColor = False
        Me.txtHyoKyoikuTargetTitle.ScrollBarControl = True
        Me.txtHyoKyoikuTargetTitle.ShowContextMenu = False
        Me.txtHyoKyoikuTargetTitle.Size = New System.Drawing.Size(160, 20)
        Me.txtHyoKyoikuTargetTitle.TabIndex = 0
        Me.txtHyoKyoikuTargetTitle.TagSave = True
        Me.txtHyoKyoikuTargetTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoKyoikuTargetTitle.WordWrap = False
        Me.txtHyoKyoikuTargetTitle.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoKyoikuTargetTitle.図形プロパティ = "KyoikuTarget.Title"
        Me.txtHyoKyoikuTargetTitle.図形名 = "表紙_目標"
        '
        'chkHyoKyoikuTarget
        '
        Me.chkHyoKyoikuTarget.AutoSize = True
        Me.chkHyoKyoikuTarget.Checked = True
        Me.chkHyoKyoikuTarget.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

End Class
