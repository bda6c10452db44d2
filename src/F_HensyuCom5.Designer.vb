<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuCom5
    Inherits TsutiSubForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuCom5))
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Me.gpbHensyuCom5 = New System.Windows.Forms.GroupBox()
        Me.cmbComLineCnt = New ComControl.ComClassicComboBox()
        Me.chkComLineUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkComKomokuUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.txtSeiMidashi = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSeiMidashiFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.rdbSeiTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbSeiTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.chkComGakkiUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbComGakkiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.rdbComGakkiTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbComGakkiTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.lblComTenkaiHoko = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TsutiFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtComTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtComTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.gpbSeiKomoku = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblGakFontSize1 = New System.Windows.Forms.Label()
        Me.rdbGakiNenkan3 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakiNenkan2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakiNenkan1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.gpbHensyuCom5.SuspendLayout()
        CType(Me.txtSeiMidashi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMidashiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbComGakkiTenkaiHoko.SuspendLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.gpbSeiKomoku.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuCom5
        '
        Me.gpbHensyuCom5.Controls.Add(Me.cmbComLineCnt)
        Me.gpbHensyuCom5.Controls.Add(Me.chkComLineUmu)
        Me.gpbHensyuCom5.Controls.Add(Me.chkComKomokuUmu)
        Me.gpbHensyuCom5.Controls.Add(Me.chkComGakkiUmu)
        Me.gpbHensyuCom5.Controls.Add(Me.txtComTitleFontSize)
        Me.gpbHensyuCom5.Controls.Add(Me.txtComTitle)
        Me.gpbHensyuCom5.Controls.Add(Me.Label10)
        Me.gpbHensyuCom5.Controls.Add(Me.Label14)
        Me.gpbHensyuCom5.Controls.Add(Me.Label12)
        Me.gpbHensyuCom5.Controls.Add(Me.gpbComGakkiTenkaiHoko)
        Me.gpbHensyuCom5.Controls.Add(Me.btnClose)
        Me.gpbHensyuCom5.Controls.Add(Me.gpbSample)
        Me.gpbHensyuCom5.Controls.Add(Me.gpbSeiKomoku)
        Me.gpbHensyuCom5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuCom5.Location = New System.Drawing.Point(8, 23)
        Me.gpbHensyuCom5.Name = "gpbHensyuCom5"
        Me.gpbHensyuCom5.Size = New System.Drawing.Size(504, 480)
        Me.gpbHensyuCom5.TabIndex = 0
        Me.gpbHensyuCom5.TabStop = False
        Me.gpbHensyuCom5.Text = "項目別設定"
        '
        'cmbComLineCnt
        '
        Me.cmbComLineCnt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComLineCnt.FirstBrank = False
        Me.cmbComLineCnt.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbComLineCnt.FormattingEnabled = True
        Me.cmbComLineCnt.IntegralHeight = False
        Me.cmbComLineCnt.Location = New System.Drawing.Point(168, 207)
        Me.cmbComLineCnt.Name = "cmbComLineCnt"
        Me.cmbComLineCnt.Size = New System.Drawing.Size(64, 21)
        Me.cmbComLineCnt.TabIndex = 7
        Me.cmbComLineCnt.Value = ""
        '
        'chkComLineUmu
        '
        Me.chkComLineUmu.AutoSize = True
        Me.chkComLineUmu.Checked = True
        Me.chkComLineUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComLineUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComLineUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComLineUmu.Location = New System.Drawing.Point(8, 207)
        Me.chkComLineUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.Tab専用
        Me.chkComLineUmu.Name = "chkComLineUmu"
        Me.chkComLineUmu.Size = New System.Drawing.Size(152, 18)
        Me.chkComLineUmu.TabIndex = 6
        Me.chkComLineUmu.Text = "等間隔で点線を引く"
        Me.chkComLineUmu.UseVisualStyleBackColor = True
        Me.chkComLineUmu.ページ番号 = 3
        Me.chkComLineUmu.リアルタイム再描画 = False
        Me.chkComLineUmu.全ページ更新対象 = True
        Me.chkComLineUmu.図形プロパティ = "KateiRenraku.DotLineUmu"
        Me.chkComLineUmu.図形名 = "{P}_家庭からの連絡"
        Me.chkComLineUmu.関連コントロール1 = Me.cmbComLineCnt
        '
        'chkComKomokuUmu
        '
        Me.chkComKomokuUmu.AutoSize = True
        Me.chkComKomokuUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComKomokuUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComKomokuUmu.Location = New System.Drawing.Point(17, 56)
        Me.chkComKomokuUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.Tab専用
        Me.chkComKomokuUmu.Name = "chkComKomokuUmu"
        Me.chkComKomokuUmu.Size = New System.Drawing.Size(96, 18)
        Me.chkComKomokuUmu.TabIndex = 2
        Me.chkComKomokuUmu.Text = "項目の表示"
        Me.chkComKomokuUmu.UseVisualStyleBackColor = True
        Me.chkComKomokuUmu.ページ番号 = 3
        Me.chkComKomokuUmu.リアルタイム再描画 = False
        Me.chkComKomokuUmu.全ページ更新対象 = True
        Me.chkComKomokuUmu.図形プロパティ = "KateiRenraku.MidashiHyoji"
        Me.chkComKomokuUmu.図形名 = "{P}_家庭からの連絡"
        Me.chkComKomokuUmu.関連コントロール1 = Me.txtSeiMidashi
        Me.chkComKomokuUmu.関連コントロール2 = Me.txtSeiMidashiFontSize
        Me.chkComKomokuUmu.関連コントロール3 = Me.rdbSeiTenkaiHoko1
        Me.chkComKomokuUmu.関連コントロール4 = Me.rdbSeiTenkaiHoko2
        '
        'txtSeiMidashi
        '
        Me.txtSeiMidashi.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMidashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiMidashi.HighlightText = True
        Me.txtSeiMidashi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiMidashi.Location = New System.Drawing.Point(121, 22)
        Me.txtSeiMidashi.MaxLength = 100
        Me.txtSeiMidashi.MoveType = ComControl.ComEdit.遷移タイプ.Tab専用
        Me.txtSeiMidashi.Name = "txtSeiMidashi"
        Me.txtSeiMidashi.NoChangeBackColor = False
        Me.txtSeiMidashi.ScrollBarControl = True
        Me.txtSeiMidashi.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiMidashi.TabIndex = 0
        Me.txtSeiMidashi.TagSave = True
        Me.txtSeiMidashi.ページ番号 = 3
        Me.txtSeiMidashi.リアルタイム再描画 = False
        Me.txtSeiMidashi.全ページ更新対象 = True
        Me.txtSeiMidashi.図形プロパティ = "KateiRenraku.Midashi"
        Me.txtSeiMidashi.図形名 = "{P}_家庭からの連絡"
        '
        'txtSeiMidashiFontSize
        '
        Me.txtSeiMidashiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMidashiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMidashiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Outside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiMidashiFontSize.HighlightText = True
        Me.txtSeiMidashiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMidashiFontSize.Location = New System.Drawing.Point(418, 22)
        Me.txtSeiMidashiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiMidashiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMidashiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Tab専用
        Me.txtSeiMidashiFontSize.Name = "txtSeiMidashiFontSize"
        Me.txtSeiMidashiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMidashiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtSeiMidashiFontSize.Spin = Spin1
        Me.txtSeiMidashiFontSize.TabIndex = 1
        Me.txtSeiMidashiFontSize.TagSave = True
        Me.txtSeiMidashiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMidashiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSeiMidashiFontSize.ページ番号 = 3
        Me.txtSeiMidashiFontSize.リアルタイム再描画 = False
        Me.txtSeiMidashiFontSize.全ページ更新対象 = True
        Me.txtSeiMidashiFontSize.図形プロパティ = "KateiRenraku.DtlMidashiFontSize"
        Me.txtSeiMidashiFontSize.図形名 = "{P}_家庭からの連絡"
        '
        'rdbSeiTenkaiHoko1
        '
        Me.rdbSeiTenkaiHoko1.AutoSize = True
        Me.rdbSeiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko1.Location = New System.Drawing.Point(124, 50)
        Me.rdbSeiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.Tab専用
        Me.rdbSeiTenkaiHoko1.Name = "rdbSeiTenkaiHoko1"
        Me.rdbSeiTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko1.TabIndex = 2
        Me.rdbSeiTenkaiHoko1.Text = "→"
        Me.rdbSeiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko1.ページ番号 = 3
        Me.rdbSeiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko1.全ページ更新対象 = True
        Me.rdbSeiTenkaiHoko1.図形プロパティ = "KateiRenraku.TenkaiHoko"
        Me.rdbSeiTenkaiHoko1.図形名 = "{P}_家庭からの連絡"
        '
        'rdbSeiTenkaiHoko2
        '
        Me.rdbSeiTenkaiHoko2.AutoSize = True
        Me.rdbSeiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko2.Location = New System.Drawing.Point(193, 51)
        Me.rdbSeiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.Tab専用
        Me.rdbSeiTenkaiHoko2.Name = "rdbSeiTenkaiHoko2"
        Me.rdbSeiTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko2.TabIndex = 3
        Me.rdbSeiTenkaiHoko2.Text = "↓"
        Me.rdbSeiTenkaiHoko2.TRUE値 = 1
        Me.rdbSeiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko2.ページ番号 = 3
        Me.rdbSeiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko2.全ページ更新対象 = True
        Me.rdbSeiTenkaiHoko2.図形プロパティ = "KateiRenraku.TenkaiHoko"
        Me.rdbSeiTenkaiHoko2.図形名 = "{P}_家庭からの連絡"
        '
        'chkComGakkiUmu
        '
        Me.chkComGakkiUmu.Checked = True
        Me.chkComGakkiUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComGakkiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComGakkiUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComGakkiUmu.Location = New System.Drawing.Point(17, 147)
        Me.chkComGakkiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.Tab専用
        Me.chkComGakkiUmu.Name = "chkComGakkiUmu"
        Me.chkComGakkiUmu.Size = New System.Drawing.Size(112, 20)
        Me.chkComGakkiUmu.TabIndex = 4
        Me.chkComGakkiUmu.Text = "学期名称表示"
        Me.chkComGakkiUmu.UseVisualStyleBackColor = True
        Me.chkComGakkiUmu.ページ番号 = 3
        Me.chkComGakkiUmu.リアルタイム再描画 = False
        Me.chkComGakkiUmu.全ページ更新対象 = True
        Me.chkComGakkiUmu.図形プロパティ = "KateiRenraku.GakkiHyoji"
        Me.chkComGakkiUmu.図形名 = "{P}_家庭からの連絡"
        Me.chkComGakkiUmu.関連コントロール1 = Me.gpbComGakkiTenkaiHoko
        '
        'gpbComGakkiTenkaiHoko
        '
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko2)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko1)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.lblComTenkaiHoko)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label5)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.TsutiFontSize1)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label2)
        Me.gpbComGakkiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComGakkiTenkaiHoko.Location = New System.Drawing.Point(7, 148)
        Me.gpbComGakkiTenkaiHoko.Name = "gpbComGakkiTenkaiHoko"
        Me.gpbComGakkiTenkaiHoko.Size = New System.Drawing.Size(488, 48)
        Me.gpbComGakkiTenkaiHoko.TabIndex = 5
        Me.gpbComGakkiTenkaiHoko.TabStop = False
        '
        'rdbComGakkiTenkaiHoko2
        '
        Me.rdbComGakkiTenkaiHoko2.AutoSize = True
        Me.rdbComGakkiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComGakkiTenkaiHoko2.Location = New System.Drawing.Point(160, 24)
        Me.rdbComGakkiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.Tab専用
        Me.rdbComGakkiTenkaiHoko2.Name = "rdbComGakkiTenkaiHoko2"
        Me.rdbComGakkiTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
        Me.rdbComGakkiTenkaiHoko2.TabIndex = 1
        Me.rdbComGakkiTenkaiHoko2.Text = "縦書き"
        Me.rdbComGakkiTenkaiHoko2.TRUE値 = 1
        Me.rdbComGakkiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbComGakkiTenkaiHoko2.ページ番号 = 3
        Me.rdbComGakkiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbComGakkiTenkaiHoko2.全ページ更新対象 = True
        Me.rdbComGakkiTenkaiHoko2.図形プロパティ = "KateiRenraku.GakkiLabel"
        Me.rdbComGakkiTenkaiHoko2.図形名 = "{P}_家庭からの連絡"
        '
        'rdbComGakkiTenkaiHoko1
        '
        Me.rdbComGakkiTenkaiHoko1.AutoSize = True
        Me.rdbComGakkiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComGakkiTenkaiHoko1.Location = New System.Drawing.Point(64, 24)
        Me.rdbComGakkiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.Tab専用
        Me.rdbComGakkiTenkaiHoko1.Name = "rdbComGakkiTenkaiHoko1"
        Me.rdbComGakkiTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
        Me.rdbComGakkiTenkaiHoko1.TabIndex = 0
        Me.rdbComGakkiTenkaiHoko1.Text = "横書き"
        Me.rdbComGakkiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbComGakkiTenkaiHoko1.ページ番号 = 3
        Me.rdbComGakkiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbComGakkiTenkaiHoko1.全ページ更新対象 = True
        Me.rdbComGakkiTenkaiHoko1.図形プロパティ = "KateiRenraku.GakkiLabel"
        Me.rdbComGakkiTenkaiHoko1.図形名 = "{P}_家庭からの連絡"
        '
        'lblComTenkaiHoko
        '
        Me.lblComTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblComTenkaiHoko.Location = New System.Drawing.Point(8, 24)
        Me.lblComTenkaiHoko.Name = "lblComTenkaiHoko"
        Me.lblComTenkaiHoko.Size = New System.Drawing.Size(48, 20)
        Me.lblComTenkaiHoko.TabIndex = 1
        Me.lblComTenkaiHoko.Text = "学期"
        Me.lblComTenkaiHoko.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(294, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TsutiFontSize1
        '
        Me.TsutiFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TsutiFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.TsutiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Outside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.TsutiFontSize1.HighlightText = True
        Me.TsutiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TsutiFontSize1.Location = New System.Drawing.Point(358, 22)
        Me.TsutiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TsutiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.Tab専用
        Me.TsutiFontSize1.Name = "TsutiFontSize1"
        Me.TsutiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TsutiFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.TsutiFontSize1.Spin = Spin2
        Me.TsutiFontSize1.TabIndex = 1
        Me.TsutiFontSize1.TagSave = True
        Me.TsutiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.TsutiFontSize1.ページ番号 = 3
        Me.TsutiFontSize1.リアルタイム再描画 = False
        Me.TsutiFontSize1.全ページ更新対象 = True
        Me.TsutiFontSize1.図形プロパティ = "KateiRenraku.DtlGakkiFontSize"
        Me.TsutiFontSize1.図形名 = "{P}_家庭からの連絡"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(390, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "pt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComTitleFontSize
        '
        Me.txtComTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtComTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Outside, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtComTitleFontSize.HighlightText = True
        Me.txtComTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtComTitleFontSize.Location = New System.Drawing.Point(360, 24)
        Me.txtComTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtComTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Tab専用
        Me.txtComTitleFontSize.Name = "txtComTitleFontSize"
        Me.txtComTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtComTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtComTitleFontSize.Spin = Spin3
        Me.txtComTitleFontSize.TabIndex = 1
        Me.txtComTitleFontSize.TagSave = True
        Me.txtComTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtComTitleFontSize.ページ番号 = 3
        Me.txtComTitleFontSize.リアルタイム再描画 = False
        Me.txtComTitleFontSize.全ページ更新対象 = True
        Me.txtComTitleFontSize.図形プロパティ = "KateiRenraku.FontSize"
        Me.txtComTitleFontSize.図形名 = "{P}_家庭からの連絡"
        '
        'txtComTitle
        '
        Me.txtComTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtComTitle.HighlightText = True
        Me.txtComTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtComTitle.Location = New System.Drawing.Point(64, 24)
        Me.txtComTitle.MaxLength = 100
        Me.txtComTitle.MoveType = ComControl.ComEdit.遷移タイプ.Tab専用
        Me.txtComTitle.Name = "txtComTitle"
        Me.txtComTitle.NoChangeBackColor = False
        Me.txtComTitle.ScrollBarControl = True
        Me.txtComTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtComTitle.TabIndex = 0
        Me.txtComTitle.TagSave = True
        Me.txtComTitle.ページ番号 = 3
        Me.txtComTitle.リアルタイム再描画 = False
        Me.txtComTitle.全ページ更新対象 = True
        Me.txtComTitle.図形プロパティ = "KateiRenraku.Title"
        Me.txtComTitle.図形名 = "{P}_家庭からの連絡"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "ﾀｲﾄﾙ名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(296, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(392, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 20)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "pt"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(400, 442)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 238)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 184)
        Me.gpbSample.TabIndex = 7
        Me.gpbSample.TabStop = False
        Me.gpbSample.Text = "サンプルイメージ"
        '
        'pnlSample
        '
        Me.pnlSample.AutoScroll = True
        Me.pnlSample.BackColor = System.Drawing.Color.Gray
        Me.pnlSample.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSample.Controls.Add(Me.pnlBackGround)
        Me.pnlSample.Location = New System.Drawing.Point(8, 16)
        Me.pnlSample.Name = "pnlSample"
        Me.pnlSample.Size = New System.Drawing.Size(476, 152)
        Me.pnlSample.TabIndex = 0
        '
        'pnlBackGround
        '
        Me.pnlBackGround.Controls.Add(Me.pnlPreview)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(472, 148)
        Me.pnlBackGround.TabIndex = 0
        '
        'pnlPreview
        '
        Me.pnlPreview.BackColor = System.Drawing.Color.White
        Me.pnlPreview.BackgroundPanel = Me.pnlBackGround
        Me.pnlPreview.DisplayPosition = New System.Drawing.Point(20, 20)
        Me.pnlPreview.Entity1 = Nothing
        Me.pnlPreview.Entity2 = Nothing
        Me.pnlPreview.Entity3 = Nothing
        Me.pnlPreview.Entity4 = Nothing
        Me.pnlPreview.Location = New System.Drawing.Point(30, 10)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(412, 128)
        Me.pnlPreview.TabIndex = 0
        '
        'gpbSeiKomoku
        '
        Me.gpbSeiKomoku.Controls.Add(Me.Label4)
        Me.gpbSeiKomoku.Controls.Add(Me.rdbSeiTenkaiHoko2)
        Me.gpbSeiKomoku.Controls.Add(Me.rdbSeiTenkaiHoko1)
        Me.gpbSeiKomoku.Controls.Add(Me.Label1)
        Me.gpbSeiKomoku.Controls.Add(Me.txtSeiMidashi)
        Me.gpbSeiKomoku.Controls.Add(Me.Label3)
        Me.gpbSeiKomoku.Controls.Add(Me.txtSeiMidashiFontSize)
        Me.gpbSeiKomoku.Controls.Add(Me.lblGakFontSize1)
        Me.gpbSeiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiKomoku.Location = New System.Drawing.Point(7, 59)
        Me.gpbSeiKomoku.Name = "gpbSeiKomoku"
        Me.gpbSeiKomoku.Size = New System.Drawing.Size(488, 81)
        Me.gpbSeiKomoku.TabIndex = 3
        Me.gpbSeiKomoku.TabStop = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(8, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "並び方"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(354, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "家庭からの連絡"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakFontSize1
        '
        Me.lblGakFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize1.Location = New System.Drawing.Point(450, 22)
        Me.lblGakFontSize1.Name = "lblGakFontSize1"
        Me.lblGakFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblGakFontSize1.TabIndex = 5
        Me.lblGakFontSize1.Text = "pt"
        Me.lblGakFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbGakiNenkan3
        '
        Me.rdbGakiNenkan3.AutoSize = True
        Me.rdbGakiNenkan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakiNenkan3.Location = New System.Drawing.Point(330, 11)
        Me.rdbGakiNenkan3.MoveType = ComControl.ComRadioButton.遷移タイプ.Tab専用
        Me.rdbGakiNenkan3.Name = "rdbGakiNenkan3"
        Me.rdbGakiNenkan3.Size = New System.Drawing.Size(179, 17)
        Me.rdbGakiNenkan3.TabIndex = 5
        Me.rdbGakiNenkan3.TabStop = True
        Me.rdbGakiNenkan3.Text = "ページの形式に合わせる"
        Me.rdbGakiNenkan3.UseVisualStyleBackColor = True
        Me.rdbGakiNenkan3.全ページ更新対象 = True
        Me.rdbGakiNenkan3.図形プロパティ = "KateiRenraku.GakiNenkan"
        Me.rdbGakiNenkan3.図形名 = "{P}_家庭からの連絡"
        '
        'rdbGakiNenkan2
        '
        Me.rdbGakiNenkan2.AutoSize = True
        Me.rdbGakiNenkan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakiNenkan2.Location = New System.Drawing.Point(242, 11)
        Me.rdbGakiNenkan2.MoveType = ComControl.ComRadioButton.遷移タイプ.Tab専用
        Me.rdbGakiNenkan2.Name = "rdbGakiNenkan2"
        Me.rdbGakiNenkan2.Size = New System.Drawing.Size(81, 17)
        Me.rdbGakiNenkan2.TabIndex = 4
        Me.rdbGakiNenkan2.TabStop = True
        Me.rdbGakiNenkan2.Text = "年間表示"
        Me.rdbGakiNenkan2.TRUE値 = 2
        Me.rdbGakiNenkan2.UseVisualStyleBackColor = True
        Me.rdbGakiNenkan2.全ページ更新対象 = True
        Me.rdbGakiNenkan2.図形プロパティ = "KateiRenraku.GakiNenkan"
        Me.rdbGakiNenkan2.図形名 = "{P}_家庭からの連絡"
        '
        'rdbGakiNenkan1
        '
        Me.rdbGakiNenkan1.AutoSize = True
        Me.rdbGakiNenkan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakiNenkan1.Location = New System.Drawing.Point(150, 11)
        Me.rdbGakiNenkan1.MoveType = ComControl.ComRadioButton.遷移タイプ.Tab専用
        Me.rdbGakiNenkan1.Name = "rdbGakiNenkan1"
        Me.rdbGakiNenkan1.Size = New System.Drawing.Size(81, 17)
        Me.rdbGakiNenkan1.TabIndex = 3
        Me.rdbGakiNenkan1.TabStop = True
        Me.rdbGakiNenkan1.Text = "学期表示"
        Me.rdbGakiNenkan1.TRUE値 = 1
        Me.rdbGakiNenkan1.UseVisualStyleBackColor = True
        Me.rdbGakiNenkan1.全ページ更新対象 = True
        Me.rdbGakiNenkan1.図形プロパティ = "KateiRenraku.GakiNenkan"
        Me.rdbGakiNenkan1.図形名 = "{P}_家庭からの連絡"
        '
        'F_HensyuCom5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 511)
        Me.ControlBox = False
        Me.Controls.Add(Me.rdbGakiNenkan3)
        Me.Controls.Add(Me.rdbGakiNenkan2)
        Me.Controls.Add(Me.rdbGakiNenkan1)
        Me.Controls.Add(Me.gpbHensyuCom5)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuCom5"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "家庭からの連絡の編集"
        Me.gpbHensyuCom5.ResumeLayout(False)
        Me.gpbHensyuCom5.PerformLayout()
        CType(Me.txtSeiMidashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMidashiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbComGakkiTenkaiHoko.ResumeLayout(False)
        Me.gpbComGakkiTenkaiHoko.PerformLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.gpbSeiKomoku.ResumeLayout(False)
        Me.gpbSeiKomoku.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gpbHensyuCom5 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents gpbComGakkiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents txtComTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtComTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkComGakkiUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents lblComTenkaiHoko As System.Windows.Forms.Label
    Friend WithEvents rdbComGakkiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbComGakkiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents chkComKomokuUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkComLineUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents cmbComLineCnt As ComControl.ComClassicComboBox
    Friend WithEvents gpbSeiKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents rdbSeiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSeiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSeiMidashi As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSeiMidashiFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents lblGakFontSize1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TsutiFontSize1 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rdbGakiNenkan3 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
End Class
