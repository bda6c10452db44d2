<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuGak6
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuGak6))
        Me.gpbHensyuGak6 = New System.Windows.Forms.GroupBox()
        Me.chkSeiGakkiUmu = New TsutiCheckBox()
        Me.gpbSeiGakkiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.rdbSeiGakkiTenkaiHoko2 = New TsutiRadioButtonInt()
        Me.rdbSeiGakkiTenkaiHoko1 = New TsutiRadioButtonInt()
        Me.lblComTenkaiHoko = New System.Windows.Forms.Label()
        Me.TsutiFontSize1 = New TsutiFontSize()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSeiTitleFontSize = New TsutiFontSize()
        Me.chkSeiKomokuUmu = New TsutiCheckBox()
        Me.gpbGakTitle = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rdbSeiTenkaiHoko2 = New TsutiRadioButtonInt()
        Me.rdbSeiTenkaiHoko1 = New TsutiRadioButtonInt()
        Me.txtGakTitleFontSize = New TsutiFontSize()
        Me.txtGakTitle = New TsutiTextString()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtSeiTitle = New TsutiTextString()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gpbGakSampleHensyu = New System.Windows.Forms.GroupBox()
        Me.txtGakFontSize = New TsutiFontSize()
        Me.txtGakMojiSu = New TsutiMojiSu()
        Me.lblGakFontSize1 = New System.Windows.Forms.Label()
        Me.lblGakMojiSu1 = New System.Windows.Forms.Label()
        Me.lblGakMojiSu = New System.Windows.Forms.Label()
        Me.lblGakFontSize = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New TsutiPanel()
        Me.gpbHensyuGak6.SuspendLayout()
        Me.gpbSeiGakkiTenkaiHoko.SuspendLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGakTitle.SuspendLayout()
        CType(Me.txtGakTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGakSampleHensyu.SuspendLayout()
        CType(Me.txtGakFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakMojiSu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuGak6
        '
        Me.gpbHensyuGak6.Controls.Add(Me.chkSeiGakkiUmu)
        Me.gpbHensyuGak6.Controls.Add(Me.gpbSeiGakkiTenkaiHoko)
        Me.gpbHensyuGak6.Controls.Add(Me.txtSeiTitleFontSize)
        Me.gpbHensyuGak6.Controls.Add(Me.chkSeiKomokuUmu)
        Me.gpbHensyuGak6.Controls.Add(Me.txtSeiTitle)
        Me.gpbHensyuGak6.Controls.Add(Me.Label1)
        Me.gpbHensyuGak6.Controls.Add(Me.Label2)
        Me.gpbHensyuGak6.Controls.Add(Me.Label3)
        Me.gpbHensyuGak6.Controls.Add(Me.gpbGakSampleHensyu)
        Me.gpbHensyuGak6.Controls.Add(Me.btnClose)
        Me.gpbHensyuGak6.Controls.Add(Me.gpbGakTitle)
        Me.gpbHensyuGak6.Controls.Add(Me.gpbSample)
        Me.gpbHensyuGak6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuGak6.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuGak6.Name = "gpbHensyuGak6"
        Me.gpbHensyuGak6.Size = New System.Drawing.Size(504, 533)
        Me.gpbHensyuGak6.TabIndex = 0
        Me.gpbHensyuGak6.TabStop = False
        Me.gpbHensyuGak6.Text = "項目別設定"
        '
        'chkSeiGakkiUmu
        '
        Me.chkSeiGakkiUmu.Checked = True
        Me.chkSeiGakkiUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiGakkiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiGakkiUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiGakkiUmu.Location = New System.Drawing.Point(16, 167)
        Me.chkSeiGakkiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印
        Me.chkSeiGakkiUmu.Name = "chkSeiGakkiUmu"
        Me.chkSeiGakkiUmu.Size = New System.Drawing.Size(112, 20)
        Me.chkSeiGakkiUmu.TabIndex = 15
        Me.chkSeiGakkiUmu.Text = "学期名称表示"
        Me.chkSeiGakkiUmu.UseVisualStyleBackColor = True
        Me.chkSeiGakkiUmu.ページ番号 = 2
        Me.chkSeiGakkiUmu.リアルタイム再描画 = False
        Me.chkSeiGakkiUmu.図形プロパティ = "GakusyuSyoken.GakkiHyoji"
        Me.chkSeiGakkiUmu.図形名 = "学習_学習所見"
        Me.chkSeiGakkiUmu.関連コントロール1 = Me.gpbSeiGakkiTenkaiHoko
        '
        'gpbSeiGakkiTenkaiHoko
        '
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.rdbSeiGakkiTenkaiHoko2)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.rdbSeiGakkiTenkaiHoko1)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.lblComTenkaiHoko)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.TsutiFontSize1)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.Label6)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.Label5)
        Me.gpbSeiGakkiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiGakkiTenkaiHoko.Location = New System.Drawing.Point(8, 169)
        Me.gpbSeiGakkiTenkaiHoko.Name = "gpbSeiGakkiTenkaiHoko"
        Me.gpbSeiGakkiTenkaiHoko.Size = New System.Drawing.Size(488, 48)
        Me.gpbSeiGakkiTenkaiHoko.TabIndex = 16
        Me.gpbSeiGakkiTenkaiHoko.TabStop = False
        '
        'rdbSeiGakkiTenkaiHoko2
        '
        Me.rdbSeiGakkiTenkaiHoko2.AutoSize = True
        Me.rdbSeiGakkiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiGakkiTenkaiHoko2.Location = New System.Drawing.Point(160, 24)
        Me.rdbSeiGakkiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印
        Me.rdbSeiGakkiTenkaiHoko2.Name = "rdbSeiGakkiTenkaiHoko2"
        Me.rdbSeiGakkiTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
        Me.rdbSeiGakkiTenkaiHoko2.TabIndex = 1
        Me.rdbSeiGakkiTenkaiHoko2.Text = "縦書き"
        Me.rdbSeiGakkiTenkaiHoko2.TRUE値 = 1
        Me.rdbSeiGakkiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiGakkiTenkaiHoko2.ページ番号 = 2
        Me.rdbSeiGakkiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiGakkiTenkaiHoko2.図形プロパティ = "GakusyuSyoken.GakkiLabel"
        Me.rdbSeiGakkiTenkaiHoko2.図形名 = "学習_学習所見"
        '
        'rdbSeiGakkiTenkaiHoko1
        '
        Me.rdbSeiGakkiTenkaiHoko1.AutoSize = True
        Me.rdbSeiGakkiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiGakkiTenkaiHoko1.Location = New System.Drawing.Point(64, 24)
        Me.rdbSeiGakkiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印
        Me.rdbSeiGakkiTenkaiHoko1.Name = "rdbSeiGakkiTenkaiHoko1"
        Me.rdbSeiGakkiTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
        Me.rdbSeiGakkiTenkaiHoko1.TabIndex = 0
        Me.rdbSeiGakkiTenkaiHoko1.Text = "横書き"
        Me.rdbSeiGakkiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiGakkiTenkaiHoko1.ページ番号 = 2
        Me.rdbSeiGakkiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiGakkiTenkaiHoko1.図形プロパティ = "GakusyuSyoken.GakkiLabel"
        Me.rdbSeiGakkiTenkaiHoko1.図形名 = "学習_学習所見"
        '
        'lblComTenkaiHoko
        '
        Me.lblComTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblComTenkaiHoko.Location = New System.Drawing.Point(8, 23)
        Me.lblComTenkaiHoko.Name = "lblComTenkaiHoko"
        Me.lblComTenkaiHoko.Size = New System.Drawing.Size(48, 20)
        Me.lblComTenkaiHoko.TabIndex = 1
        Me.lblComTenkaiHoko.Text = "学期"
        Me.lblComTenkaiHoko.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TsutiFontSize1
        '
        Me.TsutiFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TsutiFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.TsutiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.TsutiFontSize1.HighlightText = True
        Me.TsutiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TsutiFontSize1.Location = New System.Drawing.Point(325, 23)
        Me.TsutiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TsutiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.矢印
        Me.TsutiFontSize1.Name = "TsutiFontSize1"
        Me.TsutiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TsutiFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin8.Enabled = False
        Me.TsutiFontSize1.Spin = Spin8
        Me.TsutiFontSize1.TabIndex = 1
        Me.TsutiFontSize1.TagSave = True
        Me.TsutiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.ValueSign = CType(1, GrapeCity.Win.Input.Interop.ValueSign)
        Me.TsutiFontSize1.ページ番号 = 2
        Me.TsutiFontSize1.リアルタイム再描画 = False
        Me.TsutiFontSize1.図形プロパティ = "GakusyuSyoken.DtlGakkiFontSize"
        Me.TsutiFontSize1.図形名 = "学習_学習所見"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(261, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(357, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "pt"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitleFontSize
        '
        Me.txtSeiTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtSeiTitleFontSize.HighlightText = True
        Me.txtSeiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize.Location = New System.Drawing.Point(372, 29)
        Me.txtSeiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.矢印
        Me.txtSeiTitleFontSize.Name = "txtSeiTitleFontSize"
        Me.txtSeiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtSeiTitleFontSize.Spin = Spin6
        Me.txtSeiTitleFontSize.TabIndex = 11
        Me.txtSeiTitleFontSize.TagSave = True
        Me.txtSeiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.ValueSign = CType(1, GrapeCity.Win.Input.Interop.ValueSign)
        Me.txtSeiTitleFontSize.ページ番号 = 2
        Me.txtSeiTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize.図形プロパティ = "GakusyuSyoken.TitleGakFontSize"
        Me.txtSeiTitleFontSize.図形名 = "学習_学習所見"
        '
        'chkSeiKomokuUmu
        '
        Me.chkSeiKomokuUmu.Checked = True
        Me.chkSeiKomokuUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiKomokuUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiKomokuUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiKomokuUmu.Location = New System.Drawing.Point(17, 74)
        Me.chkSeiKomokuUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印
        Me.chkSeiKomokuUmu.Name = "chkSeiKomokuUmu"
        Me.chkSeiKomokuUmu.Size = New System.Drawing.Size(96, 20)
        Me.chkSeiKomokuUmu.TabIndex = 5
        Me.chkSeiKomokuUmu.Text = "項目の表示"
        Me.chkSeiKomokuUmu.UseVisualStyleBackColor = True
        Me.chkSeiKomokuUmu.ページ番号 = 2
        Me.chkSeiKomokuUmu.リアルタイム再描画 = False
        Me.chkSeiKomokuUmu.図形プロパティ = "GakusyuSyoken.MidashiHyoji"
        Me.chkSeiKomokuUmu.図形名 = "学習_学習所見"
        Me.chkSeiKomokuUmu.関連コントロール1 = Me.gpbGakTitle
        '
        'gpbGakTitle
        '
        Me.gpbGakTitle.Controls.Add(Me.Label4)
        Me.gpbGakTitle.Controls.Add(Me.rdbSeiTenkaiHoko2)
        Me.gpbGakTitle.Controls.Add(Me.rdbSeiTenkaiHoko1)
        Me.gpbGakTitle.Controls.Add(Me.txtGakTitleFontSize)
        Me.gpbGakTitle.Controls.Add(Me.txtGakTitle)
        Me.gpbGakTitle.Controls.Add(Me.Label10)
        Me.gpbGakTitle.Controls.Add(Me.Label14)
        Me.gpbGakTitle.Controls.Add(Me.Label12)
        Me.gpbGakTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbGakTitle.Location = New System.Drawing.Point(8, 75)
        Me.gpbGakTitle.Name = "gpbGakTitle"
        Me.gpbGakTitle.Size = New System.Drawing.Size(488, 84)
        Me.gpbGakTitle.TabIndex = 0
        Me.gpbGakTitle.TabStop = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(9, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "並び方"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbSeiTenkaiHoko2
        '
        Me.rdbSeiTenkaiHoko2.AutoSize = True
        Me.rdbSeiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko2.Location = New System.Drawing.Point(138, 55)
        Me.rdbSeiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印
        Me.rdbSeiTenkaiHoko2.Name = "rdbSeiTenkaiHoko2"
        Me.rdbSeiTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko2.TabIndex = 8
        Me.rdbSeiTenkaiHoko2.Text = "↓"
        Me.rdbSeiTenkaiHoko2.TRUE値 = 1
        Me.rdbSeiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko2.ページ番号 = 2
        Me.rdbSeiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko2.図形プロパティ = "GakusyuSyoken.TenkaiHoko"
        Me.rdbSeiTenkaiHoko2.図形名 = "学習_学習所見"
        '
        'rdbSeiTenkaiHoko1
        '
        Me.rdbSeiTenkaiHoko1.AutoSize = True
        Me.rdbSeiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko1.Location = New System.Drawing.Point(74, 55)
        Me.rdbSeiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印
        Me.rdbSeiTenkaiHoko1.Name = "rdbSeiTenkaiHoko1"
        Me.rdbSeiTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko1.TabIndex = 6
        Me.rdbSeiTenkaiHoko1.Text = "→"
        Me.rdbSeiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko1.ページ番号 = 2
        Me.rdbSeiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko1.図形プロパティ = "GakusyuSyoken.TenkaiHoko"
        Me.rdbSeiTenkaiHoko1.図形名 = "学習_学習所見"
        '
        'txtGakTitleFontSize
        '
        Me.txtGakTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakTitleFontSize.HighlightText = True
        Me.txtGakTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakTitleFontSize.Location = New System.Drawing.Point(368, 24)
        Me.txtGakTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.矢印
        Me.txtGakTitleFontSize.Name = "txtGakTitleFontSize"
        Me.txtGakTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtGakTitleFontSize.Spin = Spin3
        Me.txtGakTitleFontSize.TabIndex = 1
        Me.txtGakTitleFontSize.TagSave = True
        Me.txtGakTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakTitleFontSize.ValueSign = CType(1, GrapeCity.Win.Input.Interop.ValueSign)
        Me.txtGakTitleFontSize.ページ番号 = 2
        Me.txtGakTitleFontSize.リアルタイム再描画 = False
        Me.txtGakTitleFontSize.図形プロパティ = "GakusyuSyoken.DtlMidashiFontSize"
        Me.txtGakTitleFontSize.図形名 = "学習_学習所見"
        '
        'txtGakTitle
        '
        Me.txtGakTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtGakTitle.HighlightText = True
        Me.txtGakTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakTitle.Location = New System.Drawing.Point(72, 24)
        Me.txtGakTitle.MaxLength = 100
        Me.txtGakTitle.MoveType = ComControl.ComEdit.遷移タイプ.矢印
        Me.txtGakTitle.Name = "txtGakTitle"
        Me.txtGakTitle.NoChangeBackColor = False
        Me.txtGakTitle.ScrollBarControl = True
        Me.txtGakTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtGakTitle.TabIndex = 0
        Me.txtGakTitle.TagSave = True
        Me.txtGakTitle.ページ番号 = 2
        Me.txtGakTitle.リアルタイム再描画 = False
        Me.txtGakTitle.図形プロパティ = "GakusyuSyoken.Title"
        Me.txtGakTitle.図形名 = "学習_学習所見"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 20)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "学習所見"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(304, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(400, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 20)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "pt"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitle
        '
        Me.txtSeiTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle.HighlightText = True
        Me.txtSeiTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle.Location = New System.Drawing.Point(76, 29)
        Me.txtSeiTitle.MaxLength = 100
        Me.txtSeiTitle.MoveType = ComControl.ComEdit.遷移タイプ.矢印
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.NoChangeBackColor = False
        Me.txtSeiTitle.ScrollBarControl = True
        Me.txtSeiTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiTitle.TabIndex = 10
        Me.txtSeiTitle.TagSave = True
        Me.txtSeiTitle.ページ番号 = 2
        Me.txtSeiTitle.リアルタイム再描画 = False
        Me.txtSeiTitle.図形プロパティ = "GakusyuSyoken.TitleGak"
        Me.txtSeiTitle.図形名 = "学習_学習所見"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "ﾀｲﾄﾙ名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(308, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(404, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "pt"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbGakSampleHensyu
        '
        Me.gpbGakSampleHensyu.Controls.Add(Me.txtGakFontSize)
        Me.gpbGakSampleHensyu.Controls.Add(Me.txtGakMojiSu)
        Me.gpbGakSampleHensyu.Controls.Add(Me.lblGakFontSize1)
        Me.gpbGakSampleHensyu.Controls.Add(Me.lblGakMojiSu1)
        Me.gpbGakSampleHensyu.Controls.Add(Me.lblGakMojiSu)
        Me.gpbGakSampleHensyu.Controls.Add(Me.lblGakFontSize)
        Me.gpbGakSampleHensyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbGakSampleHensyu.Location = New System.Drawing.Point(8, 228)
        Me.gpbGakSampleHensyu.Name = "gpbGakSampleHensyu"
        Me.gpbGakSampleHensyu.Size = New System.Drawing.Size(488, 56)
        Me.gpbGakSampleHensyu.TabIndex = 1
        Me.gpbGakSampleHensyu.TabStop = False
        Me.gpbGakSampleHensyu.Text = "サンプル内容編集"
        '
        'txtGakFontSize
        '
        Me.txtGakFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakFontSize.HighlightText = True
        Me.txtGakFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakFontSize.Location = New System.Drawing.Point(264, 24)
        Me.txtGakFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakFontSize.MoveType = ComControl.ComNumber.遷移タイプ.矢印
        Me.txtGakFontSize.Name = "txtGakFontSize"
        Me.txtGakFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtGakFontSize.Spin = Spin2
        Me.txtGakFontSize.TabIndex = 1
        Me.txtGakFontSize.TagSave = True
        Me.txtGakFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakFontSize.ValueSign = CType(1, GrapeCity.Win.Input.Interop.ValueSign)
        Me.txtGakFontSize.ページ番号 = 2
        Me.txtGakFontSize.リアルタイム再描画 = False
        Me.txtGakFontSize.図形プロパティ = "GakusyuSyoken.DtlTextFontSize"
        Me.txtGakFontSize.図形名 = "学習_学習所見"
        '
        'txtGakMojiSu
        '
        Me.txtGakMojiSu.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakMojiSu.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakMojiSu.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakMojiSu.HighlightText = True
        Me.txtGakMojiSu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakMojiSu.Location = New System.Drawing.Point(104, 24)
        Me.txtGakMojiSu.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtGakMojiSu.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakMojiSu.MoveType = ComControl.ComNumber.遷移タイプ.矢印
        Me.txtGakMojiSu.Name = "txtGakMojiSu"
        Me.txtGakMojiSu.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakMojiSu.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtGakMojiSu.Spin = Spin7
        Me.txtGakMojiSu.TabIndex = 0
        Me.txtGakMojiSu.TagSave = True
        Me.txtGakMojiSu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakMojiSu.ValueSign = CType(1, GrapeCity.Win.Input.Interop.ValueSign)
        Me.txtGakMojiSu.ページ番号 = 2
        Me.txtGakMojiSu.リアルタイム再描画 = False
        Me.txtGakMojiSu.図形プロパティ = "GakusyuSyoken.MojiSu"
        Me.txtGakMojiSu.図形名 = "学習_学習所見"
        '
        'lblGakFontSize1
        '
        Me.lblGakFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize1.Location = New System.Drawing.Point(296, 24)
        Me.lblGakFontSize1.Name = "lblGakFontSize1"
        Me.lblGakFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblGakFontSize1.TabIndex = 5
        Me.lblGakFontSize1.Text = "pt"
        Me.lblGakFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakMojiSu1
        '
        Me.lblGakMojiSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakMojiSu1.Location = New System.Drawing.Point(144, 24)
        Me.lblGakMojiSu1.Name = "lblGakMojiSu1"
        Me.lblGakMojiSu1.Size = New System.Drawing.Size(40, 20)
        Me.lblGakMojiSu1.TabIndex = 2
        Me.lblGakMojiSu1.Text = "文字"
        Me.lblGakMojiSu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakMojiSu
        '
        Me.lblGakMojiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakMojiSu.Location = New System.Drawing.Point(8, 24)
        Me.lblGakMojiSu.Name = "lblGakMojiSu"
        Me.lblGakMojiSu.Size = New System.Drawing.Size(96, 20)
        Me.lblGakMojiSu.TabIndex = 0
        Me.lblGakMojiSu.Text = "目安の文字数"
        Me.lblGakMojiSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakFontSize
        '
        Me.lblGakFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize.Location = New System.Drawing.Point(200, 24)
        Me.lblGakFontSize.Name = "lblGakFontSize"
        Me.lblGakFontSize.Size = New System.Drawing.Size(64, 22)
        Me.lblGakFontSize.TabIndex = 3
        Me.lblGakFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblGakFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(400, 493)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 292)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 195)
        Me.gpbSample.TabIndex = 2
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
        Me.pnlSample.Size = New System.Drawing.Size(476, 173)
        Me.pnlSample.TabIndex = 0
        '
        'pnlBackGround
        '
        Me.pnlBackGround.Controls.Add(Me.pnlPreview)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(472, 169)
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
        Me.pnlPreview.Size = New System.Drawing.Size(412, 149)
        Me.pnlPreview.TabIndex = 0
        '
        'F_HensyuGak6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 546)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuGak6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuGak6"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "学習所見の編集"
        Me.gpbHensyuGak6.ResumeLayout(False)
        Me.gpbSeiGakkiTenkaiHoko.ResumeLayout(False)
        Me.gpbSeiGakkiTenkaiHoko.PerformLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGakTitle.ResumeLayout(False)
        Me.gpbGakTitle.PerformLayout()
        CType(Me.txtGakTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGakSampleHensyu.ResumeLayout(False)
        CType(Me.txtGakFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakMojiSu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuGak6 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents gpbGakTitle As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtGakTitle As TsutiTextString
    Friend WithEvents txtGakTitleFontSize As TsutiFontSize
    Friend WithEvents gpbGakSampleHensyu As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakFontSize1 As System.Windows.Forms.Label
    Friend WithEvents lblGakMojiSu1 As System.Windows.Forms.Label
    Friend WithEvents lblGakMojiSu As System.Windows.Forms.Label
    Friend WithEvents lblGakFontSize As System.Windows.Forms.Label
    Friend WithEvents txtGakMojiSu As TsutiMojiSu
    Friend WithEvents txtGakFontSize As TsutiFontSize
    Friend WithEvents txtSeiTitleFontSize As TsutiFontSize
    Friend WithEvents txtSeiTitle As TsutiTextString
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkSeiKomokuUmu As TsutiCheckBox
    Friend WithEvents rdbSeiTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents rdbSeiTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents chkSeiGakkiUmu As TsutiCheckBox
    Friend WithEvents gpbSeiGakkiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents rdbSeiGakkiTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents rdbSeiGakkiTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents lblComTenkaiHoko As System.Windows.Forms.Label
    Friend WithEvents TsutiFontSize1 As TsutiFontSize
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
