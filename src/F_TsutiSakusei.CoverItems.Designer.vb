Partial Class F_TsutiSakusei
    Inherits PRJ_TsutiSakusei.TsutiMainForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCoverItems()

        '
        'txtHyoNendo
        '
        Me.txtHyoNendo.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoNendo.HighlightText = True
        Me.txtHyoNendo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoNendo.Location = New System.Drawing.Point(136, 8)
        Me.txtHyoNendo.MaxLength = 100
        Me.txtHyoNendo.MoveType = ComControl.ComEdit.遷移タイプ.Auto
        Me.txtHyoNendo.Name = "txtHyoNendo"
        Me.txtHyoNendo.NoChangeBackColor = False
        Me.txtHyoNendo.ScrollBarControl = True
        Me.txtHyoNendo.ShowContextMenu = False
        Me.txtHyoNendo.Size = New System.Drawing.Size(224, 24)
        Me.txtHyoNendo.TabIndex = 1
        Me.txtHyoNendo.TagSave = True
        Me.txtHyoNendo.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoNendo.WordWrap = False
        Me.txtHyoNendo.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoNendo.図形プロパティ = "Nendo.Text"
        Me.txtHyoNendo.図形名 = "表紙_年度"
        '
        'chkHyoImage2
        '
        Me.chkHyoImage2.AutoSize = True
        Me.chkHyoImage2.Checked = True
        Me.chkHyoImage2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoImage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoImage2.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoImage2.Location = New System.Drawing.Point(8, 300)
        Me.chkHyoImage2.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoImage2.Name = "chkHyoImage2"
        Me.chkHyoImage2.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoImage2.TabIndex = 19
        Me.chkHyoImage2.Text = "画像２"
        Me.chkHyoImage2.UseVisualStyleBackColor = True
        Me.chkHyoImage2.図形プロパティ = "Image2Umu"
        Me.chkHyoImage2.図形名 = "表紙_画像2"
        Me.chkHyoImage2.関連コントロール1 = Me.btnHyoImageRead2
        Me.chkHyoImage2.関連コントロール2 = Me.btnHyoImageClear2
        '
        'chkHyoImage1
        '
        Me.chkHyoImage1.AutoSize = True
        Me.chkHyoImage1.Checked = True
        Me.chkHyoImage1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoImage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoImage1.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoImage1.Location = New System.Drawing.Point(8, 276)
        Me.chkHyoImage1.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoImage1.Name = "chkHyoImage1"
        Me.chkHyoImage1.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoImage1.TabIndex = 16
        Me.chkHyoImage1.Text = "画像１"
        Me.chkHyoImage1.UseVisualStyleBackColor = True
        Me.chkHyoImage1.図形プロパティ = "Image1Umu"
        Me.chkHyoImage1.図形名 = "表紙_画像1"
        Me.chkHyoImage1.関連コントロール1 = Me.btnHyoImageRead1
        Me.chkHyoImage1.関連コントロール2 = Me.btnHyoImageClear1
        '
        'chkHyoKocho
        '
        Me.chkHyoKocho.AutoSize = True
        Me.chkHyoKocho.Checked = True
        Me.chkHyoKocho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoKocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoKocho.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoKocho.Location = New System.Drawing.Point(8, 250)
        Me.chkHyoKocho.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoKocho.Name = "chkHyoKocho"
        Me.chkHyoKocho.Size = New System.Drawing.Size(96, 18)
        Me.chkHyoKocho.TabIndex = 14
        Me.chkHyoKocho.Text = "校長の名前"
        Me.chkHyoKocho.UseVisualStyleBackColor = True
        Me.chkHyoKocho.図形プロパティ = "KochoUmu"
        Me.chkHyoKocho.図形名 = "表紙_児童情報_校長名,表紙_校長名,表紙_校長名タイトル"
        Me.chkHyoKocho.関連コントロール1 = Me.txtHyoKocho
        '
        'chkHyoTannin
        '
        Me.chkHyoTannin.AutoSize = True
        Me.chkHyoTannin.Checked = True
        Me.chkHyoTannin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoTannin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoTannin.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoTannin.Location = New System.Drawing.Point(136, 221)
        Me.chkHyoTannin.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoTannin.Name = "chkHyoTannin"
        Me.chkHyoTannin.Size = New System.Drawing.Size(96, 18)
        Me.chkHyoTannin.TabIndex = 12
        Me.chkHyoTannin.Text = "担任の名前"
        Me.chkHyoTannin.UseVisualStyleBackColor = True
        Me.chkHyoTannin.図形プロパティ = "TanninUmu"
        Me.chkHyoTannin.図形名 = "表紙_児童情報_担任名,表紙_担任名,表紙_担任名タイトル"
        '
        'TsutiCheckBox2
        '
        Me.TsutiCheckBox2.AutoSize = True
        Me.TsutiCheckBox2.Checked = True
        Me.TsutiCheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TsutiCheckBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.TsutiCheckBox2.ForeColor = System.Drawing.Color.Maroon
        Me.TsutiCheckBox2.Location = New System.Drawing.Point(344, 221)
        Me.TsutiCheckBox2.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.TsutiCheckBox2.Name = "TsutiCheckBox2"
        Me.TsutiCheckBox2.Size = New System.Drawing.Size(110, 18)
        Me.TsutiCheckBox2.TabIndex = 13
        Me.TsutiCheckBox2.Text = "児童ふりがな"
        Me.TsutiCheckBox2.UseVisualStyleBackColor = True
        Me.TsutiCheckBox2.図形プロパティ = "JidoFuriganaUmu"
        Me.TsutiCheckBox2.図形名 = "表紙_児童情報_児童ふりがな,表紙_児童ふりがな,表紙_児童ふりがなタイトル"
        '
        'chkHyoJido
        '
        Me.chkHyoJido.AutoSize = True
        Me.chkHyoJido.Checked = True
        Me.chkHyoJido.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoJido.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoJido.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoJido.Location = New System.Drawing.Point(344, 196)
        Me.chkHyoJido.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoJido.Name = "chkHyoJido"
        Me.chkHyoJido.Size = New System.Drawing.Size(110, 18)
        Me.chkHyoJido.TabIndex = 10
        Me.chkHyoJido.Text = "児童名を表示"
        Me.chkHyoJido.UseVisualStyleBackColor = True
        Me.chkHyoJido.図形プロパティ = "JidoUmu"
        Me.chkHyoJido.図形名 = "表紙_児童情報_児童名,表紙_児童名,表紙_児童名タイトル"
        '
        'chkHyoSyussekiNo
        '
        Me.chkHyoSyussekiNo.AutoSize = True
        Me.chkHyoSyussekiNo.Checked = True
        Me.chkHyoSyussekiNo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoSyussekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoSyussekiNo.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoSyussekiNo.Location = New System.Drawing.Point(9, 221)
        Me.chkHyoSyussekiNo.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoSyussekiNo.Name = "chkHyoSyussekiNo"
        Me.chkHyoSyussekiNo.Size = New System.Drawing.Size(124, 18)
        Me.chkHyoSyussekiNo.TabIndex = 11
        Me.chkHyoSyussekiNo.Text = "出席番号を表示"
        Me.chkHyoSyussekiNo.UseVisualStyleBackColor = True
        Me.chkHyoSyussekiNo.図形プロパティ = "SyussekiNoUmu"
        Me.chkHyoSyussekiNo.図形名 = "表紙_児童情報_年組,表紙_出席番号,表紙_出席番号タイトル"
        '
        'chkHyoKumi
        '
        Me.chkHyoKumi.AutoSize = True
        Me.chkHyoKumi.Checked = True
        Me.chkHyoKumi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoKumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoKumi.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoKumi.Location = New System.Drawing.Point(247, 196)
        Me.chkHyoKumi.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoKumi.Name = "chkHyoKumi"
        Me.chkHyoKumi.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoKumi.TabIndex = 9
        Me.chkHyoKumi.Text = "組を表示"
        Me.chkHyoKumi.UseVisualStyleBackColor = True
        Me.chkHyoKumi.図形プロパティ = "KumiUmu"
        Me.chkHyoKumi.図形名 = "表紙_児童情報_年組,表紙_学年組"
        Me.chkHyoKumi.連動コントロール1 = Me.chkHyoGakunenKumi
        '
        'chkHyoGakunenKumi
        '
        Me.chkHyoGakunenKumi.AutoSize = True
        Me.chkHyoGakunenKumi.Checked = True
        Me.chkHyoGakunenKumi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoGakunenKumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoGakunenKumi.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoGakunenKumi.Location = New System.Drawing.Point(8, 196)
        Me.chkHyoGakunenKumi.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoGakunenKumi.Name = "chkHyoGakunenKumi"
        Me.chkHyoGakunenKumi.Size = New System.Drawing.Size(124, 18)
        Me.chkHyoGakunenKumi.TabIndex = 7
        Me.chkHyoGakunenKumi.Text = "学年・組を表示"
        Me.chkHyoGakunenKumi.UseVisualStyleBackColor = True
        Me.chkHyoGakunenKumi.図形プロパティ = "GakunenKumiUmu"
        Me.chkHyoGakunenKumi.図形名 = "表紙_児童情報_年組,表紙_学年組"
        Me.chkHyoGakunenKumi.連動コントロール1 = Me.chkHyoGakunen
        Me.chkHyoGakunenKumi.連動コントロール2 = Me.chkHyoKumi
        '
        'chkHyoGakunen
        '
        Me.chkHyoGakunen.AutoSize = True
        Me.chkHyoGakunen.Checked = True
        Me.chkHyoGakunen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoGakunen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoGakunen.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoGakunen.Location = New System.Drawing.Point(136, 196)
        Me.chkHyoGakunen.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoGakunen.Name = "chkHyoGakunen"
        Me.chkHyoGakunen.Size = New System.Drawing.Size(96, 18)
        Me.chkHyoGakunen.TabIndex = 8
        Me.chkHyoGakunen.Text = "学年を表示"
        Me.chkHyoGakunen.UseVisualStyleBackColor = True
        Me.chkHyoGakunen.図形プロパティ = "GakunenUmu"
        Me.chkHyoGakunen.図形名 = "表紙_児童情報_年組,表紙_学年組"
        Me.chkHyoGakunen.連動コントロール1 = Me.chkHyoGakunenKumi
        '
        'pnlPatternHyoA
        '
        Me.pnlPatternHyoA.Controls.Add(Me.txtHyoYearTarget)
        Me.pnlPatternHyoA.Controls.Add(Me.txtHyoKyoikuTarget)
        Me.pnlPatternHyoA.Controls.Add(Me.chkHyoYearTarget)
        Me.pnlPatternHyoA.Controls.Add(Me.chkHyoKyoikuTarget)
        Me.pnlPatternHyoA.Location = New System.Drawing.Point(0, 83)
        Me.pnlPatternHyoA.Name = "pnlPatternHyoA"
        Me.pnlPatternHyoA.Size = New System.Drawing.Size(464, 113)
        Me.pnlPatternHyoA.TabIndex = 6
        '
        'txtHyoYearTarget
        '
        Me.txtHyoYearTarget.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoYearTarget.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoYearTarget.Ellipsis = CType(0, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtHyoYearTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtHyoYearTarget.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoYearTarget.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoYearTarget.Location = New System.Drawing.Point(136, 57)
        Me.txtHyoYearTarget.MaxLength = 20000
        Me.txtHyoYearTarget.Multiline = True
        Me.txtHyoYearTarget.Name = "txtHyoYearTarget"
        Me.txtHyoYearTarget.NoChangeBackColor = False
        Me.txtHyoYearTarget.ScrollBarControl = True
        Me.txtHyoYearTarget.ShowContextMenu = False
        Me.txtHyoYearTarget.Size = New System.Drawing.Size(328, 56)
        Me.txtHyoYearTarget.TabIndex = 3
        Me.txtHyoYearTarget.TagSave = True
        Me.txtHyoYearTarget.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoYearTarget.WordWrapEx = True
        Me.txtHyoYearTarget.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoYearTarget.図形プロパティ = "YearTarget.Text"
        Me.txtHyoYearTarget.図形名 = "表紙_目標"
        '
        'txtHyoKyoikuTarget
        '
        Me.txtHyoKyoikuTarget.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKyoikuTarget.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoKyoikuTarget.Ellipsis = CType(0, GrapeCity.Win.Input.Interop.EllipsisMode)
        Me.txtHyoKyoikuTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtHyoKyoikuTarget.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, GrapeCity.Win.Input.Interop.LineStyle), System.Drawing.Color.Empty)
        Me.txtHyoKyoikuTarget.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoKyoikuTarget.Location = New System.Drawing.Point(136, 0)
        Me.txtHyoKyoikuTarget.MaxLength = 20000
        Me.txtHyoKyoikuTarget.Multiline = True
        Me.txtHyoKyoikuTarget.Name = "txtHyoKyoikuTarget"
        Me.txtHyoKyoikuTarget.NoChangeBackColor = False
        Me.txtHyoKyoikuTarget.ScrollBarControl = True
        Me.txtHyoKyoikuTarget.ShowContextMenu = False
        Me.txtHyoKyoikuTarget.Size = New System.Drawing.Size(328, 56)
        Me.txtHyoKyoikuTarget.TabIndex = 1
        Me.txtHyoKyoikuTarget.TagSave = True
        Me.txtHyoKyoikuTarget.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoKyoikuTarget.WordWrapEx = True
        Me.txtHyoKyoikuTarget.WrapMode = CType(0, GrapeCity.Win.Input.Interop.WrapMode)
        Me.txtHyoKyoikuTarget.図形プロパティ = "KyoikuTarget.Text"
        Me.txtHyoKyoikuTarget.図形名 = "表紙_目標"
        '
        'chkHyoYearTarget
        '
        Me.chkHyoYearTarget.AutoSize = True
        Me.chkHyoYearTarget.Checked = True
        Me.chkHyoYearTarget.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoYearTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoYearTarget.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoYearTarget.Location = New System.Drawing.Point(8, 56)
        Me.chkHyoYearTarget.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoYearTarget.Name = "chkHyoYearTarget"
        Me.chkHyoYearTarget.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoYearTarget.TabIndex = 2
        Me.chkHyoYearTarget.Text = "学年目標"
        Me.chkHyoYearTarget.UseVisualStyleBackColor = True
        Me.chkHyoYearTarget.図形プロパティ = "YearTargetUmu"
        Me.chkHyoYearTarget.図形名 = "表紙_目標"
        Me.chkHyoYearTarget.関連コントロール1 = Me.txtHyoYearTarget
        '
        'chkHyoKyoikuTarget
        '
        Me.chkHyoKyoikuTarget.AutoSize = True
        Me.chkHyoKyoikuTarget.Checked = True
        Me.chkHyoKyoikuTarget.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoKyoikuTarget.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoKyoikuTarget.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoKyoikuTarget.Location = New System.Drawing.Point(8, 0)
        Me.chkHyoKyoikuTarget.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoKyoikuTarget.Name = "chkHyoKyoikuTarget"
        Me.chkHyoKyoikuTarget.Size = New System.Drawing.Size(110, 18)
        Me.chkHyoKyoikuTarget.TabIndex = 0
        Me.chkHyoKyoikuTarget.Text = "学校教育目標"
        Me.chkHyoKyoikuTarget.UseVisualStyleBackColor = True
        Me.chkHyoKyoikuTarget.図形プロパティ = "KyoikuTargetUmu"
        Me.chkHyoKyoikuTarget.図形名 = "表紙_目標"
        Me.chkHyoKyoikuTarget.関連コントロール1 = Me.txtHyoKyoikuTarget
        '
        'chkHyoGako
        '
        Me.chkHyoGako.AutoSize = True
        Me.chkHyoGako.Checked = True
        Me.chkHyoGako.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoGako.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoGako.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoGako.Location = New System.Drawing.Point(8, 58)
        Me.chkHyoGako.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoGako.Name = "chkHyoGako"
        Me.chkHyoGako.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoGako.TabIndex = 4
        Me.chkHyoGako.Text = "学校名"
        Me.chkHyoGako.UseVisualStyleBackColor = True
        Me.chkHyoGako.図形プロパティ = "GakoUmu"
        Me.chkHyoGako.図形名 = "表紙_学校名"
        Me.chkHyoGako.関連コントロール1 = Me.txtHyoGako
        '
        'chkHyoAyumi
        '
        Me.chkHyoAyumi.AutoSize = True
        Me.chkHyoAyumi.Checked = True
        Me.chkHyoAyumi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoAyumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoAyumi.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoAyumi.Location = New System.Drawing.Point(8, 33)
        Me.chkHyoAyumi.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoAyumi.Name = "chkHyoAyumi"
        Me.chkHyoAyumi.Size = New System.Drawing.Size(110, 18)
        Me.chkHyoAyumi.TabIndex = 2
        Me.chkHyoAyumi.Text = "通知表の名称"
        Me.chkHyoAyumi.UseVisualStyleBackColor = True
        Me.chkHyoAyumi.図形プロパティ = "AyumiUmu"
        Me.chkHyoAyumi.図形名 = "表紙_通知表名_内容,表紙_通知表名_画像"
        Me.chkHyoAyumi.関連コントロール1 = Me.txtHyoAyumi
        '
        'chkHyoNendo
        '
        Me.chkHyoNendo.AutoSize = True
        Me.chkHyoNendo.Checked = True
        Me.chkHyoNendo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoNendo.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoNendo.Location = New System.Drawing.Point(8, 8)
        Me.chkHyoNendo.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkHyoNendo.Name = "chkHyoNendo"
        Me.chkHyoNendo.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoNendo.TabIndex = 0
        Me.chkHyoNendo.Text = "年度"
        Me.chkHyoNendo.UseVisualStyleBackColor = True
        Me.chkHyoNendo.図形プロパティ = "NendoUmu"
        Me.chkHyoNendo.図形名 = "表紙_年度"
        Me.chkHyoNendo.関連コントロール1 = Me.txtHyoNendo
        '
        'pnlHyoPattern
        '
        Me.pnlHyoPattern.BackColor = System.Drawing.Color.White
        Me.pnlHyoPattern.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoPattern.Controls.Add(Me.Label5)
        Me.pnlHyoPattern.Controls.Add(Me.Label4)
        Me.pnlHyoPattern.Controls.Add(Me.Label3)
        Me.pnlHyoPattern.Controls.Add(Me.rdbHyoPatternC)
        Me.pnlHyoPattern.Controls.Add(Me.rdbHyoPatternB)
        Me.pnlHyoPattern.Controls.Add(Me.rdbHyoPatternA)
        Me.pnlHyoPattern.Location = New System.Drawing.Point(8, 56)
        Me.pnlHyoPattern.Name = "pnlHyoPattern"
        Me.pnlHyoPattern.Size = New System.Drawing.Size(472, 40)
        Me.pnlHyoPattern.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(352, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "(出欠の記録あり)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(176, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "(学校教育目標/学年目標なし)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(0, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(167, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "(学校教育目標/学年目標あり)"
        '
        'rdbHyoPatternC
        '
        Me.rdbHyoPatternC.AutoSize = True
        Me.rdbHyoPatternC.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdbHyoPatternC.Location = New System.Drawing.Point(352, 0)
        Me.rdbHyoPatternC.Name = "rdbHyoPatternC"
        Me.rdbHyoPatternC.Size = New System.Drawing.Size(88, 16)
        Me.rdbHyoPatternC.TabIndex = 2
        Me.rdbHyoPatternC.Text = "Ｃパターン"
        Me.rdbHyoPatternC.UseVisualStyleBackColor = True
        '
        'rdbHyoPatternB
        '
        Me.rdbHyoPatternB.AutoSize = True
        Me.rdbHyoPatternB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdbHyoPatternB.Location = New System.Drawing.Point(184, 0)
        Me.rdbHyoPatternB.Name = "rdbHyoPatternB"
        Me.rdbHyoPatternB.Size = New System.Drawing.Size(88, 16)
        Me.rdbHyoPatternB.TabIndex = 1
        Me.rdbHyoPatternB.Text = "Ｂパターン"
        Me.rdbHyoPatternB.UseVisualStyleBackColor = True
        '
        'rdbHyoPatternA
        '
        Me.rdbHyoPatternA.AutoSize = True
        Me.rdbHyoPatternA.Checked = True
        Me.rdbHyoPatternA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.rdbHyoPatternA.Location = New System.Drawing.Point(8, 0)
        Me.rdbHyoPatternA.Name = "rdbHyoPatternA"
        Me.rdbHyoPatternA.Size = New System.Drawing.Size(88, 16)
        Me.rdbHyoPatternA.TabIndex = 0
        Me.rdbHyoPatternA.TabStop = True
        Me.rdbHyoPatternA.Text = "Ａパターン"
        Me.rdbHyoPatternA.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "【表紙】"
        '
        'pnlHyoReport
        '
        Me.pnlHyoReport.BackColor = System.Drawing.Color.White
        Me.pnlHyoReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoReport.Controls.Add(Me.rdbHyoReportNenkan)
        Me.pnlHyoReport.Controls.Add(Me.rdbHyoReportGakki)
        Me.pnlHyoReport.Location = New System.Drawing.Point(264, 8)
        Me.pnlHyoReport.Name = "pnlHyoReport"
        Me.pnlHyoReport.Size = New System.Drawing.Size(216, 24)
        Me.pnlHyoReport.TabIndex = 0
        '
        'rdbHyoReportNenkan
        '
        Me.rdbHyoReportNenkan.AutoSize = True
        Me.rdbHyoReportNenkan.Checked = True
        Me.rdbHyoReportNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbHyoReportNenkan.Location = New System.Drawing.Point(112, 2)
        Me.rdbHyoReportNenkan.Name = "rdbHyoReportNenkan"
        Me.rdbHyoReportNenkan.Size = New System.Drawing.Size(85, 18)
        Me.rdbHyoReportNenkan.TabIndex = 1
        Me.rdbHyoReportNenkan.TabStop = True
        Me.rdbHyoReportNenkan.Text = "年間表示"
        Me.rdbHyoReportNenkan.UseVisualStyleBackColor = True
        '
        'rdbHyoReportGakki
        '
        Me.rdbHyoReportGakki.AutoSize = True
        Me.rdbHyoReportGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbHyoReportGakki.Location = New System.Drawing.Point(8, 2)
        Me.rdbHyoReportGakki.Name = "rdbHyoReportGakki"
        Me.rdbHyoReportGakki.Size = New System.Drawing.Size(85, 18)
        Me.rdbHyoReportGakki.TabIndex = 0
        Me.rdbHyoReportGakki.Text = "学期表示"
        Me.rdbHyoReportGakki.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(168, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "【表示形式】"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.pnlGak)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(488, 608)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "学習のようす"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'pnlGak
        '
        Me.pnlGak.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.pnlGak.Controls.Add(Me.Label12)
        Me.pnlGak.Controls.Add(Me.btnKomokuAdd2)
        Me.pnlGak.Controls.Add(Me.Label13)
        Me.pnlGak.Controls.Add(Me.pnlGakGakusyu)
        Me.pnlGak.Controls.Add(Me.Label8)
        Me.pnlGak.Controls.Add(Me.pnlGakReport)
        Me.pnlGak.Controls.Add(Me.Label9)
        Me.pnlGak.Location = New System.Drawing.Point(0, 0)
        Me.pnlGak.Name = "pnlGak"
        Me.pnlGak.Size = New System.Drawing.Size(488, 605)
        Me.pnlGak.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(8, 587)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(341, 12)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "(右クリックメニューで「削除」を選択すると削除されます。)"
        '
        'btnKomokuAdd2
        '
        Me.btnKomokuAdd2.BackColor = System.Drawing.SystemColors.Control
        Me.btnKomokuAdd2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnKomokuAdd2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnKomokuAdd2.Location = New System.Drawing.Point(384, 575)
        Me.btnKomokuAdd2.Name = "btnKomokuAdd2"
        Me.btnKomokuAdd2.Size = New System.Drawing.Size(96, 24)
        Me.btnKomokuAdd2.TabIndex = 2
        Me.btnKomokuAdd2.Text = "項目の追加"
        Me.btnKomokuAdd2.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(8, 570)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(203, 14)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "画面にない項目を追加します。"
        '
        'pnlGakGakusyu
        '
        Me.pnlGakGakusyu.BackColor = System.Drawing.Color.White
        Me.pnlGakGakusyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGakGakusyu.Controls.Add(Me.btnGakHensyu8)
        Me.pnlGakGakusyu.Controls.Add(Me.btnGakHensyu7)
        Me.pnlGakGakusyu.Controls.Add(Me.btnGakHensyu5)
        Me.pnlGakGakusyu.Controls.Add(Me.chkGakTokuGakuHensyu)
        Me.pnlGakGakusyu.Controls.Add(Me.Label40)
        Me.pnlGakGakusyu.Controls.Add(Me.btnGakHensyu4)
        Me.pnlGakGakusyu.Controls.Add(Me.btnGakHensyu2)
        Me.pnlGakGakusyu.Controls.Add(Me.btnGakHensyu1)
        Me.pnlGakGakusyu.Controls.Add(Me.chkGakJidoInfo)
        Me.pnlGakGakusyu.Controls.Add(Me.chkGakGakusyuSyoken)
        Me.pnlGakGakusyu.Controls.Add(Me.chkGakGakusyuHyotei)
        Me.pnlGakGakusyu.Controls.Add(Me.chkGakGakusyuHyoka)
        Me.pnlGakGakusyu.Controls.Add(Me.Label42)
        Me.pnlGakGakusyu.Controls.Add(Me.chkGakGakusyuHensyu)
        Me.pnlGakGakusyu.Controls.Add(Me.Label11)
        Me.pnlGakGakusyu.Controls.Add(Me.Label10)
        Me.pnlGakGakusyu.Controls.Add(Me.pnlGakGakusyuSyoken)
        Me.pnlGakGakusyu.Controls.Add(Me.pnlGakGakusyuHyoka)
        Me.pnlGakGakusyu.Controls.Add(Me.pnlGakHyoka)
        Me.pnlGakGakusyu.DisplayPosition = New System.Drawing.Point(20, 20)
        Me.pnlGakGakusyu.Entity1 = Nothing
        Me.pnlGakGakusyu.Entity2 = Nothing
        Me.pnlGakGakusyu.Entity3 = Nothing
        Me.pnlGakGakusyu.Entity4 = Nothing
        Me.pnlGakGakusyu.Location = New System.Drawing.Point(8, 56)
        Me.pnlGakGakusyu.Name = "pnlGakGakusyu"
        Me.pnlGakGakusyu.Size = New System.Drawing.Size(472, 507)
        Me.pnlGakGakusyu.TabIndex = 1
        '
        'btnGakHensyu8
        '
        Me.btnGakHensyu8.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu8.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu8.Location = New System.Drawing.Point(392, 369)
        Me.btnGakHensyu8.Name = "btnGakHensyu8"
        Me.btnGakHensyu8.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu8.TabIndex = 14
        Me.btnGakHensyu8.Text = "編集"
        Me.btnGakHensyu8.UseVisualStyleBackColor = False
        '
        'btnGakHensyu7
        '
        Me.btnGakHensyu7.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu7.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu7.Location = New System.Drawing.Point(392, 327)
        Me.btnGakHensyu7.Name = "btnGakHensyu7"
        Me.btnGakHensyu7.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu7.TabIndex = 12
        Me.btnGakHensyu7.Text = "編集"
        Me.btnGakHensyu7.UseVisualStyleBackColor = False
        '
        'btnGakHensyu5
        '
        Me.btnGakHensyu5.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu5.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu5.Location = New System.Drawing.Point(392, 223)
        Me.btnGakHensyu5.Name = "btnGakHensyu5"
        Me.btnGakHensyu5.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu5.TabIndex = 9
        Me.btnGakHensyu5.Text = "編集"
        Me.btnGakHensyu5.UseVisualStyleBackColor = False
        '
        'chkGakTokuGakuHensyu
        '
        Me.chkGakTokuGakuHensyu.AutoSize = True
        Me.chkGakTokuGakuHensyu.Checked = True
        Me.chkGakTokuGakuHensyu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakTokuGakuHensyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakTokuGakuHensyu.ForeColor = System.Drawing.Color.Maroon
        Me.chkGakTokuGakuHensyu.Location = New System.Drawing.Point(8, 369)
        Me.chkGakTokuGakuHensyu.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkGakTokuGakuHensyu.Name = "chkGakTokuGakuHensyu"
        Me.chkGakTokuGakuHensyu.Size = New System.Drawing.Size(96, 18)
        Me.chkGakTokuGakuHensyu.TabIndex = 13
        Me.chkGakTokuGakuHensyu.Text = "教科別所見"
        Me.chkGakTokuGakuHensyu.UseVisualStyleBackColor = True
        Me.chkGakTokuGakuHensyu.ページ番号 = 2
        Me.chkGakTokuGakuHensyu.図形プロパティ = "TokuGakuHensyuUmu"
        Me.chkGakTokuGakuHensyu.図形名 = "学習_学習のようす所見評価タイトル,学習_学習のようす所見評価"
        Me.chkGakTokuGakuHensyu.関連コントロール1 = Me.btnGakHensyu8
        '
        'Label40
        '
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label40.Location = New System.Drawing.Point(8, 393)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(456, 1)
        Me.Label40.TabIndex = 14
        '
        'btnGakHensyu4
        '
        Me.btnGakHensyu4.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu4.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu4.Location = New System.Drawing.Point(392, 181)
        Me.btnGakHensyu4.Name = "btnGakHensyu4"
        Me.btnGakHensyu4.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu4.TabIndex = 7
        Me.btnGakHensyu4.Text = "編集"
        Me.btnGakHensyu4.UseVisualStyleBackColor = False
        '
        'btnGakHensyu2
        '
        Me.btnGakHensyu2.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu2.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu2.Location = New System.Drawing.Point(392, 77)
        Me.btnGakHensyu2.Name = "btnGakHensyu2"
        Me.btnGakHensyu2.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu2.TabIndex = 4
        Me.btnGakHensyu2.Text = "編集"
        Me.btnGakHensyu2.UseVisualStyleBackColor = False
        '
        'btnGakHensyu1
        '
        Me.btnGakHensyu1.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu1.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu1.Location = New System.Drawing.Point(392, 8)
        Me.btnGakHensyu1.Name = "btnGakHensyu1"
        Me.btnGakHensyu1.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu1.TabIndex = 1
        Me.btnGakHensyu1.Text = "編集"
        Me.btnGakHensyu1.UseVisualStyleBackColor = False
        '
        'chkGakJidoInfo
        '
        Me.chkGakJidoInfo.AutoSize = True
        Me.chkGakJidoInfo.Checked = True
        Me.chkGakJidoInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakJidoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakJidoInfo.ForeColor = System.Drawing.Color.Maroon
        Me.chkGakJidoInfo.Location = New System.Drawing.Point(8, 327)
        Me.chkGakJidoInfo.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkGakJidoInfo.Name = "chkGakJidoInfo"
        Me.chkGakJidoInfo.Size = New System.Drawing.Size(180, 18)
        Me.chkGakJidoInfo.TabIndex = 11
        Me.chkGakJidoInfo.Text = "年組／番号／氏名／学期"
        Me.chkGakJidoInfo.UseVisualStyleBackColor = True
        Me.chkGakJidoInfo.ページ番号 = 2
        Me.chkGakJidoInfo.図形プロパティ = "JidoGakkimeiInfoUmu"
        Me.chkGakJidoInfo.図形名 = "学習_児童情報,学習_学期名"
        Me.chkGakJidoInfo.関連コントロール1 = Me.btnGakHensyu7
        '
        'chkGakGakusyuSyoken
        '
        Me.chkGakGakusyuSyoken.AutoSize = True
        Me.chkGakGakusyuSyoken.Checked = True
        Me.chkGakGakusyuSyoken.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakGakusyuSyoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakGakusyuSyoken.ForeColor = System.Drawing.Color.Maroon
        Me.chkGakGakusyuSyoken.Location = New System.Drawing.Point(8, 223)
        Me.chkGakGakusyuSyoken.MoveType = ComControl.ComCheckBox.遷移タイプ.Auto
        Me.chkGakGakusyuSyoken.Name = "chkGakGakusyuSyoken"
        Me.chkGakGakusyuSyoken.Size = New System.Drawing.Size(208, 18)
        Me.chkGakGakusyuSyoken.TabIndex = 8
        Me.chkGakGakusyuSyoken.Text = "学習所見／外国語活動の記録"
        Me.chkGakGakusyuSyoken.UseVisualStyleBackColor = True
        Me.chkGakGakusyuSyoken.ページ番号 = 2
        Me.chkGakGakusyuSyoken.図形プロパティ = "GakusyuSyokenUmu"
        Me.chkGakGakusyuSyoken.図形名 = "学習_学習所見"
        Me.chkGakGakusyuSyoken.関連コントロール1 = Me.pnlGakGakusyuSyoken
        Me.chkGakGakusyuSyoken.関連コントロール2 = Me.btnGakHensyu5
        '
        'pnlGakGakusyuSyoken
        '
        Me.pnlGakGakusyuSyoken.BackColor = System.Drawing.Color.White
        Me.pnlGakGakusyuSyoken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGakGakusyuSyoken.Controls.Add(Me.btnGakHensyu6)
        Me.pnlGakGakusyuSyoken.Controls.Add(Me.rdbGakGakusyuSyokenEng)
        Me.pnlGakGakusyuSyoken.Controls.Add(Me.rdbGakGakusyuSyokenGak)
        Me.pnlGakGakusyuSyoken.Location = New System.Drawing.Point(8, 231)
        Me.pnlGakGakusyuSyoken.Name = "pnlGakGakusyuSyoken"
        Me.pnlGakGakusyuSyoken.Size = New System.Drawing.Size(456, 80)
        Me.pnlGakGakusyuSyoken.TabIndex = 10
        '
        'btnGakHensyu6
        '
        Me.btnGakHensyu6.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnGakHensyu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnGakHensyu6.ForeColor = System.Drawing.Color.White
        Me.btnGakHensyu6.Location = New System.Drawing.Point(384, 48)
        Me.btnGakHensyu6.Name = "btnGakHensyu6"
        Me.btnGakHensyu6.Size = New System.Drawing.Size(64, 24)
        Me.btnGakHensyu6.TabIndex = 2
        Me.btnGakHensyu6.Text = "編集"
        Me.btnGakHensyu6.UseVisualStyleBackColor = False
        Me.btnGakHensyu6.Visible = False
        '
        'rdbGakGakusyuSyokenEng
        '
        Me.rdbGakGakusyuSyokenEng.AutoSize = True
        Me.rdbGakGakusyuSyokenEng.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakGakusyuSyokenEng.Location = New System.Drawing.Point(8, 48)
        Me.rdbGakGakusyuSyokenEng.MoveType = ComControl.ComRadioButton.遷移タイプ.Auto
        Me.rdbGakGakusyuSyokenEng.Name = "rdbGakGakusyuSyokenEng"
        Me.rdbGakGakusyuSyokenEng.Size = New System.Drawing.Size(179, 18)
        Me.rdbGakGakusyuSyokenEng.TabIndex = 1
        Me.rdbGakGakusyuSyokenEng.Text = "外国語活動の記録の表示"
        Me.rdbGakGakusyuSyokenEng.TRUE値 = 1
        Me.rdbGakGakusyuSyokenEng.UseVisualStyleBackColor = True
        Me.rdbGakGakusyuSyokenEng.ページ番号 = 2
        Me.rdbGakGakusyuSyokenEng.図形プロパティ = "SyokenType"
        Me.rdbGakGakusyuSyokenEng.図形名 = "学習_学習所見"
        '
        'rdbGakGakusyuSyokenGak
        '
        Me.rdbGakGakusyuSyokenGak.AutoSize = True
        Me.rdbGakGakusyuSyokenGak.Checked = True
        Me.rdbGakGakusyuSyokenGak.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakGakusyuSyokenGak.Location = New System.Drawing.Point(8, 16)
        Me.rdbGakGakusyuSyokenGak.MoveType = ComControl.ComRadioButton.遷移タイプ.Auto
        Me.rdbGakGakusyuSyokenGak.Name = "rdbGakGakusyuSyokenGak"
        Me.rdbGakGakusyuSyokenGak.Size = New System.Drawing.Size(123, 18)
        Me.rdbGakGakusyuSyokenGak.TabIndex = 0
        Me.rdbGakGakusyuSyokenGak.TabStop = True
    End Sub

End Class
