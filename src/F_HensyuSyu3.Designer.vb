<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSyu3
    Inherits PRJ_TsutiSakusei.TsutiSubForm

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSyu3))
        Me.gpbHensyuSyu3 = New System.Windows.Forms.GroupBox
        Me.txtSyuText = New PRJ_TsutiSakusei.TsutiTextString
        Me.btnSyuStyle = New PRJ_TsutiSakusei.TsutiStyleButton
        Me.chkSyuKeisen = New PRJ_TsutiSakusei.TsutiCheckBox
        Me.gpbSyuTenkaiHoko = New System.Windows.Forms.GroupBox
        Me.rdbSyuTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt
        Me.rdbSyuTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt
        Me.btnClose = New ComControl.ComButtonStandard
        Me.pnlSyuTitle = New System.Windows.Forms.Panel
        Me.txtSyuFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.cmbSyuFont = New PRJ_TsutiSakusei.TsutiFontCombo
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtSyuTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSyuTitle = New PRJ_TsutiSakusei.TsutiTextString
        Me.chkSyuKomokuUmu = New PRJ_TsutiSakusei.TsutiCheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.gpbHensyuSyu3.SuspendLayout()
        CType(Me.txtSyuText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSyuTenkaiHoko.SuspendLayout()
        Me.pnlSyuTitle.SuspendLayout()
        CType(Me.txtSyuFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbHensyuSyu3
        '
        Me.gpbHensyuSyu3.Controls.Add(Me.txtSyuText)
        Me.gpbHensyuSyu3.Controls.Add(Me.btnSyuStyle)
        Me.gpbHensyuSyu3.Controls.Add(Me.chkSyuKeisen)
        Me.gpbHensyuSyu3.Controls.Add(Me.gpbSyuTenkaiHoko)
        Me.gpbHensyuSyu3.Controls.Add(Me.btnClose)
        Me.gpbHensyuSyu3.Controls.Add(Me.pnlSyuTitle)
        Me.gpbHensyuSyu3.Controls.Add(Me.chkSyuKomokuUmu)
        Me.gpbHensyuSyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSyu3.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSyu3.Name = "gpbHensyuSyu3"
        Me.gpbHensyuSyu3.Size = New System.Drawing.Size(504, 552)
        Me.gpbHensyuSyu3.TabIndex = 0
        Me.gpbHensyuSyu3.TabStop = False
        Me.gpbHensyuSyu3.Text = "項目別設定"
        '
        'txtSyuText
        '
        Me.txtSyuText.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuText.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuText.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuText.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, Short), System.Drawing.Color.Empty)
        Me.txtSyuText.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuText.Location = New System.Drawing.Point(8, 152)
        Me.txtSyuText.MaxLength = 4000
        Me.txtSyuText.Multiline = True
        Me.txtSyuText.Name = "txtSyuText"
        Me.txtSyuText.NoChangeBackColor = False
        Me.txtSyuText.ScrollBarControl = True
        Me.txtSyuText.ShowContextMenu = False
        Me.txtSyuText.Size = New System.Drawing.Size(488, 360)
        Me.txtSyuText.TabIndex = 5
        Me.txtSyuText.TagSave = True
        Me.txtSyuText.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuText.WordWrapEx = True
        Me.txtSyuText.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSyuText.ページ番号 = 4
        Me.txtSyuText.図形プロパティ = "Mikata.Text"
        Me.txtSyuText.図形名 = "修了証_通知表の見方"
        '
        'btnSyuStyle
        '
        Me.btnSyuStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnSyuStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSyuStyle.KeisenType = Nothing
        Me.btnSyuStyle.Location = New System.Drawing.Point(280, 48)
        Me.btnSyuStyle.Name = "btnSyuStyle"
        Me.btnSyuStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnSyuStyle.TabIndex = 2
        Me.btnSyuStyle.Text = "スタイル"
        Me.btnSyuStyle.UseVisualStyleBackColor = False
        Me.btnSyuStyle.ページ番号 = 4
        Me.btnSyuStyle.名称 = "通知表の見方"
        Me.btnSyuStyle.図形プロパティ = "Mikata.KeisenType"
        Me.btnSyuStyle.図形名 = "修了証_通知表の見方"
        '
        'chkSyuKeisen
        '
        Me.chkSyuKeisen.Checked = True
        Me.chkSyuKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuKeisen.Location = New System.Drawing.Point(216, 48)
        Me.chkSyuKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.縦無限折り返し
        Me.chkSyuKeisen.Name = "chkSyuKeisen"
        Me.chkSyuKeisen.Size = New System.Drawing.Size(64, 20)
        Me.chkSyuKeisen.TabIndex = 1
        Me.chkSyuKeisen.Text = "罫線"
        Me.chkSyuKeisen.UseVisualStyleBackColor = True
        Me.chkSyuKeisen.ページ番号 = 4
        Me.chkSyuKeisen.図形プロパティ = "Mikata.Keisen"
        Me.chkSyuKeisen.図形名 = "修了証_通知表の見方"
        Me.chkSyuKeisen.関連コントロール1 = Me.btnSyuStyle
        '
        'gpbSyuTenkaiHoko
        '
        Me.gpbSyuTenkaiHoko.Controls.Add(Me.rdbSyuTenkaiHoko2)
        Me.gpbSyuTenkaiHoko.Controls.Add(Me.rdbSyuTenkaiHoko1)
        Me.gpbSyuTenkaiHoko.Location = New System.Drawing.Point(8, 24)
        Me.gpbSyuTenkaiHoko.Name = "gpbSyuTenkaiHoko"
        Me.gpbSyuTenkaiHoko.Size = New System.Drawing.Size(192, 48)
        Me.gpbSyuTenkaiHoko.TabIndex = 0
        Me.gpbSyuTenkaiHoko.TabStop = False
        Me.gpbSyuTenkaiHoko.Text = "表示方法"
        '
        'rdbSyuTenkaiHoko2
        '
        Me.rdbSyuTenkaiHoko2.AutoSize = True
        Me.rdbSyuTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSyuTenkaiHoko2.Location = New System.Drawing.Point(104, 24)
        Me.rdbSyuTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.縦無限折り返し
        Me.rdbSyuTenkaiHoko2.Name = "rdbSyuTenkaiHoko2"
        Me.rdbSyuTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
        Me.rdbSyuTenkaiHoko2.TabIndex = 3
        Me.rdbSyuTenkaiHoko2.Text = "縦書き"
        Me.rdbSyuTenkaiHoko2.TRUE値 = 1
        Me.rdbSyuTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSyuTenkaiHoko2.ページ番号 = 4
        Me.rdbSyuTenkaiHoko2.図形プロパティ = "Mikata.TextHoko"
        Me.rdbSyuTenkaiHoko2.図形名 = "修了証_通知表の見方"
        '
        'rdbSyuTenkaiHoko1
        '
        Me.rdbSyuTenkaiHoko1.AutoSize = True
        Me.rdbSyuTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSyuTenkaiHoko1.Location = New System.Drawing.Point(8, 24)
        Me.rdbSyuTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.縦無限折り返し
        Me.rdbSyuTenkaiHoko1.Name = "rdbSyuTenkaiHoko1"
        Me.rdbSyuTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
        Me.rdbSyuTenkaiHoko1.TabIndex = 2
        Me.rdbSyuTenkaiHoko1.Text = "横書き"
        Me.rdbSyuTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSyuTenkaiHoko1.ページ番号 = 4
        Me.rdbSyuTenkaiHoko1.図形プロパティ = "Mikata.TextHoko"
        Me.rdbSyuTenkaiHoko1.図形名 = "修了証_通知表の見方"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(400, 520)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'pnlSyuTitle
        '
        Me.pnlSyuTitle.Controls.Add(Me.txtSyuFontSize)
        Me.pnlSyuTitle.Controls.Add(Me.Label2)
        Me.pnlSyuTitle.Controls.Add(Me.Label62)
        Me.pnlSyuTitle.Controls.Add(Me.cmbSyuFont)
        Me.pnlSyuTitle.Controls.Add(Me.Label58)
        Me.pnlSyuTitle.Controls.Add(Me.txtSyuTitleFontSize)
        Me.pnlSyuTitle.Controls.Add(Me.Label1)
        Me.pnlSyuTitle.Controls.Add(Me.txtSyuTitle)
        Me.pnlSyuTitle.Controls.Add(Me.Label47)
        Me.pnlSyuTitle.Location = New System.Drawing.Point(105, 80)
        Me.pnlSyuTitle.Name = "pnlSyuTitle"
        Me.pnlSyuTitle.Size = New System.Drawing.Size(391, 64)
        Me.pnlSyuTitle.TabIndex = 4
        '
        'txtSyuFontSize
        '
        Me.txtSyuFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuFontSize.HighlightText = True
        Me.txtSyuFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuFontSize.Location = New System.Drawing.Point(72, 40)
        Me.txtSyuFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuFontSize.MoveType = ComControl.ComNumber.遷移タイプ.縦無限折り返し
        Me.txtSyuFontSize.Name = "txtSyuFontSize"
        Me.txtSyuFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtSyuFontSize.Spin = Spin1
        Me.txtSyuFontSize.TabIndex = 2
        Me.txtSyuFontSize.TagSave = True
        Me.txtSyuFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.None
        Me.txtSyuFontSize.ページ番号 = 4
        Me.txtSyuFontSize.図形プロパティ = "Mikata.FontSize"
        Me.txtSyuFontSize.図形名 = "修了証_通知表の見方"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(104, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "pt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label62.Location = New System.Drawing.Point(8, 40)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(64, 20)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "内容ﾌｫﾝﾄ"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label47.Location = New System.Drawing.Point(127, 40)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 20)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "ﾌｫﾝﾄﾀｲﾌﾟ"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSyuFont
        '
        Me.cmbSyuFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyuFont.FirstBrank = False
        Me.cmbSyuFont.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyuFont.FormattingEnabled = True
        Me.cmbSyuFont.IntegralHeight = False
        Me.cmbSyuFont.Location = New System.Drawing.Point(188, 40)
        Me.cmbSyuFont.MoveType = ComControl.ComClassicComboBox.遷移タイプ.縦無限折り返し
        Me.cmbSyuFont.Name = "cmbSyuFont"
        Me.cmbSyuFont.Size = New System.Drawing.Size(200, 20)
        Me.cmbSyuFont.TabIndex = 3
        Me.cmbSyuFont.Value = ""
        Me.cmbSyuFont.ページ番号 = 4
        Me.cmbSyuFont.図形プロパティ = "Mikata.FontName"
        Me.cmbSyuFont.図形名 = "修了証_通知表の見方"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label58.Location = New System.Drawing.Point(344, 8)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 20)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "pt"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitleFontSize
        '
        Me.txtSyuTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuTitleFontSize.HighlightText = True
        Me.txtSyuTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuTitleFontSize.Location = New System.Drawing.Point(312, 8)
        Me.txtSyuTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.縦無限折り返し
        Me.txtSyuTitleFontSize.Name = "txtSyuTitleFontSize"
        Me.txtSyuTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtSyuTitleFontSize.Spin = Spin2
        Me.txtSyuTitleFontSize.TabIndex = 1
        Me.txtSyuTitleFontSize.TagSave = True
        Me.txtSyuTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.None
        Me.txtSyuTitleFontSize.ページ番号 = 4
        Me.txtSyuTitleFontSize.図形プロパティ = "Mikata.TitleFontSize"
        Me.txtSyuTitleFontSize.図形名 = "修了証_通知表の見方"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(248, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitle
        '
        Me.txtSyuTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(CType(0, Short), System.Drawing.Color.Empty)
        Me.txtSyuTitle.HighlightText = True
        Me.txtSyuTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuTitle.Location = New System.Drawing.Point(8, 8)
        Me.txtSyuTitle.MaxLength = 100
        Me.txtSyuTitle.MoveType = ComControl.ComEdit.遷移タイプ.縦無限折り返し
        Me.txtSyuTitle.Name = "txtSyuTitle"
        Me.txtSyuTitle.NoChangeBackColor = False
        Me.txtSyuTitle.ScrollBarControl = True
        Me.txtSyuTitle.ShowContextMenu = False
        Me.txtSyuTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSyuTitle.TabIndex = 0
        Me.txtSyuTitle.TagSave = True
        Me.txtSyuTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuTitle.WordWrap = False
        Me.txtSyuTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSyuTitle.ページ番号 = 4
        Me.txtSyuTitle.図形プロパティ = "Mikata.Title"
        Me.txtSyuTitle.図形名 = "修了証_通知表の見方"
        '
        'chkSyuKomokuUmu
        '
        Me.chkSyuKomokuUmu.AutoSize = True
        Me.chkSyuKomokuUmu.Checked = True
        Me.chkSyuKomokuUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuKomokuUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuKomokuUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuKomokuUmu.Location = New System.Drawing.Point(8, 88)
        Me.chkSyuKomokuUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.縦無限折り返し
        Me.chkSyuKomokuUmu.Name = "chkSyuKomokuUmu"
        Me.chkSyuKomokuUmu.Size = New System.Drawing.Size(96, 18)
        Me.chkSyuKomokuUmu.TabIndex = 3
        Me.chkSyuKomokuUmu.Text = "項目の表示"
        Me.chkSyuKomokuUmu.UseVisualStyleBackColor = True
        Me.chkSyuKomokuUmu.ページ番号 = 4
        Me.chkSyuKomokuUmu.図形プロパティ = "Mikata.TitleUmu"
        Me.chkSyuKomokuUmu.図形名 = "修了証_通知表の見方"
        Me.chkSyuKomokuUmu.関連コントロール1 = Me.txtSyuTitle
        Me.chkSyuKomokuUmu.関連コントロール2 = Me.txtSyuTitleFontSize
        '
        'F_HensyuSyu3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSyu3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSyu3"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "通知表の見方の編集"
        Me.gpbHensyuSyu3.ResumeLayout(False)
        Me.gpbHensyuSyu3.PerformLayout()
        CType(Me.txtSyuText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSyuTenkaiHoko.ResumeLayout(False)
        Me.gpbSyuTenkaiHoko.PerformLayout()
        Me.pnlSyuTitle.ResumeLayout(False)
        CType(Me.txtSyuFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSyu3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents pnlSyuTitle As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmbSyuFont As PRJ_TsutiSakusei.TsutiFontCombo
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents chkSyuKomokuUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtSyuFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents gpbSyuTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents chkSyuKeisen As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents btnSyuStyle As PRJ_TsutiSakusei.TsutiStyleButton
    Friend WithEvents txtSyuText As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents rdbSyuTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSyuTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
