<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSei2
    Inherits PRJ_TsutiSakusei.TsutiSubForm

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
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin10 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin9 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin11 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSei2))
        Me.gpbHensyuSei2 = New System.Windows.Forms.GroupBox()
        Me.chkComGakkiUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbComGakkiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TsutiFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.rdbComGakkiTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbComGakkiTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkSeiTenkaiHoko = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbSeiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.rdbSeiTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbSeiTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.lblComTenkaiHoko = New System.Windows.Forms.Label()
        Me.txtSeiTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSeiHyojiKomoku = New System.Windows.Forms.GroupBox()
        Me.txtSeiTitle3 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSeiFontSize3 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSeiTitleFontSize3 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiMojiSu3 = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSeiTitle2 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSeiFontSize2 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSeiTitleFontSize2 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiMojiSu2 = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSeiTitle1 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSeiFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkSeiHyojiUmu3 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSeiHyojiUmu2 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSeiHyojiUmu1 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.txtSeiTitleFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiMojiSu1 = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblGakFontSize1 = New System.Windows.Forms.Label()
        Me.lblGakFontSize = New System.Windows.Forms.Label()
        Me.lblGakMojiSu1 = New System.Windows.Forms.Label()
        Me.lblGakMojiSu = New System.Windows.Forms.Label()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.gpbHensyuSei2.SuspendLayout()
        Me.gpbComGakkiTenkaiHoko.SuspendLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiTenkaiHoko.SuspendLayout()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiHyojiKomoku.SuspendLayout()
        CType(Me.txtSeiTitle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiFontSize3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiFontSize2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuSei2
        '
        Me.gpbHensyuSei2.Controls.Add(Me.chkComGakkiUmu)
        Me.gpbHensyuSei2.Controls.Add(Me.gpbComGakkiTenkaiHoko)
        Me.gpbHensyuSei2.Controls.Add(Me.chkSeiTenkaiHoko)
        Me.gpbHensyuSei2.Controls.Add(Me.txtSeiTitleFontSize)
        Me.gpbHensyuSei2.Controls.Add(Me.txtSeiTitle)
        Me.gpbHensyuSei2.Controls.Add(Me.Label10)
        Me.gpbHensyuSei2.Controls.Add(Me.Label14)
        Me.gpbHensyuSei2.Controls.Add(Me.Label12)
        Me.gpbHensyuSei2.Controls.Add(Me.gpbSeiTenkaiHoko)
        Me.gpbHensyuSei2.Controls.Add(Me.btnClose)
        Me.gpbHensyuSei2.Controls.Add(Me.gpbSeiHyojiKomoku)
        Me.gpbHensyuSei2.Controls.Add(Me.gpbSample)
        Me.gpbHensyuSei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSei2.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSei2.Name = "gpbHensyuSei2"
        Me.gpbHensyuSei2.Size = New System.Drawing.Size(504, 552)
        Me.gpbHensyuSei2.TabIndex = 0
        Me.gpbHensyuSei2.TabStop = False
        Me.gpbHensyuSei2.Text = "項目別設定"
        '
        'chkComGakkiUmu
        '
        Me.chkComGakkiUmu.Checked = True
        Me.chkComGakkiUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComGakkiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComGakkiUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComGakkiUmu.Location = New System.Drawing.Point(204, 206)
        Me.chkComGakkiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.XからY
        Me.chkComGakkiUmu.Name = "chkComGakkiUmu"
        Me.chkComGakkiUmu.Size = New System.Drawing.Size(112, 20)
        Me.chkComGakkiUmu.TabIndex = 5
        Me.chkComGakkiUmu.Text = "学期名称表示"
        Me.chkComGakkiUmu.UseVisualStyleBackColor = True
        Me.chkComGakkiUmu.ページ番号 = CType(3, Short)
        Me.chkComGakkiUmu.リアルタイム再描画 = False
        Me.chkComGakkiUmu.全ページ更新対象 = True
        Me.chkComGakkiUmu.図形プロパティ = "SogoGakusyu.GakkiHyoji"
        Me.chkComGakkiUmu.図形名 = "生活_総合的な学習の時間"
        Me.chkComGakkiUmu.関連コントロール1 = Me.gpbComGakkiTenkaiHoko
        '
        'gpbComGakkiTenkaiHoko
        '
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label16)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.TsutiFontSize1)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label17)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko2)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko1)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label15)
        Me.gpbComGakkiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComGakkiTenkaiHoko.Location = New System.Drawing.Point(191, 208)
        Me.gpbComGakkiTenkaiHoko.Name = "gpbComGakkiTenkaiHoko"
        Me.gpbComGakkiTenkaiHoko.Size = New System.Drawing.Size(305, 48)
        Me.gpbComGakkiTenkaiHoko.TabIndex = 10
        Me.gpbComGakkiTenkaiHoko.TabStop = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(185, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 20)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TsutiFontSize1
        '
        Me.TsutiFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TsutiFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.TsutiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.TsutiFontSize1.HighlightText = True
        Me.TsutiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TsutiFontSize1.Location = New System.Drawing.Point(249, 23)
        Me.TsutiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TsutiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.TsutiFontSize1.Name = "TsutiFontSize1"
        Me.TsutiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TsutiFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.TsutiFontSize1.Spin = Spin3
        Me.TsutiFontSize1.TabIndex = 43
        Me.TsutiFontSize1.TagSave = True
        Me.TsutiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.TsutiFontSize1.ページ番号 = CType(3, Short)
        Me.TsutiFontSize1.リアルタイム再描画 = False
        Me.TsutiFontSize1.図形プロパティ = "SogoGakusyu.DtlGakkiFontSize"
        Me.TsutiFontSize1.図形名 = "生活_総合的な学習の時間"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(283, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 14)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "pt"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbComGakkiTenkaiHoko2
        '
        Me.rdbComGakkiTenkaiHoko2.AutoSize = True
        Me.rdbComGakkiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComGakkiTenkaiHoko2.Location = New System.Drawing.Point(116, 24)
        Me.rdbComGakkiTenkaiHoko2.Name = "rdbComGakkiTenkaiHoko2"
        Me.rdbComGakkiTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
        Me.rdbComGakkiTenkaiHoko2.TabIndex = 1
        Me.rdbComGakkiTenkaiHoko2.Text = "縦書き"
        Me.rdbComGakkiTenkaiHoko2.TRUE値 = 1
        Me.rdbComGakkiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbComGakkiTenkaiHoko2.ページ番号 = CType(3, Short)
        Me.rdbComGakkiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbComGakkiTenkaiHoko2.全ページ更新対象 = True
        Me.rdbComGakkiTenkaiHoko2.図形プロパティ = "SogoGakusyu.GakkiLabel"
        Me.rdbComGakkiTenkaiHoko2.図形名 = "生活_総合的な学習の時間"
        '
        'rdbComGakkiTenkaiHoko1
        '
        Me.rdbComGakkiTenkaiHoko1.AutoSize = True
        Me.rdbComGakkiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComGakkiTenkaiHoko1.Location = New System.Drawing.Point(49, 24)
        Me.rdbComGakkiTenkaiHoko1.Name = "rdbComGakkiTenkaiHoko1"
        Me.rdbComGakkiTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
        Me.rdbComGakkiTenkaiHoko1.TabIndex = 0
        Me.rdbComGakkiTenkaiHoko1.Text = "横書き"
        Me.rdbComGakkiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbComGakkiTenkaiHoko1.ページ番号 = CType(3, Short)
        Me.rdbComGakkiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbComGakkiTenkaiHoko1.全ページ更新対象 = True
        Me.rdbComGakkiTenkaiHoko1.図形プロパティ = "SogoGakusyu.GakkiLabel"
        Me.rdbComGakkiTenkaiHoko1.図形名 = "生活_総合的な学習の時間"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(8, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 20)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "学期"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSeiTenkaiHoko
        '
        Me.chkSeiTenkaiHoko.AutoSize = True
        Me.chkSeiTenkaiHoko.Checked = True
        Me.chkSeiTenkaiHoko.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiTenkaiHoko.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiTenkaiHoko.Location = New System.Drawing.Point(16, 208)
        Me.chkSeiTenkaiHoko.MoveType = ComControl.ComCheckBox.遷移タイプ.XからY
        Me.chkSeiTenkaiHoko.Name = "chkSeiTenkaiHoko"
        Me.chkSeiTenkaiHoko.Size = New System.Drawing.Size(96, 18)
        Me.chkSeiTenkaiHoko.TabIndex = 3
        Me.chkSeiTenkaiHoko.Text = "項目の表示"
        Me.chkSeiTenkaiHoko.UseVisualStyleBackColor = True
        Me.chkSeiTenkaiHoko.ページ番号 = CType(3, Short)
        Me.chkSeiTenkaiHoko.リアルタイム再描画 = False
        Me.chkSeiTenkaiHoko.図形プロパティ = "SogoGakusyu.MidashiHyoji"
        Me.chkSeiTenkaiHoko.図形名 = "生活_総合的な学習の時間"
        Me.chkSeiTenkaiHoko.関連コントロール1 = Me.gpbSeiTenkaiHoko
        '
        'gpbSeiTenkaiHoko
        '
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.rdbSeiTenkaiHoko2)
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.rdbSeiTenkaiHoko1)
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.lblComTenkaiHoko)
        Me.gpbSeiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiTenkaiHoko.Location = New System.Drawing.Point(8, 208)
        Me.gpbSeiTenkaiHoko.Name = "gpbSeiTenkaiHoko"
        Me.gpbSeiTenkaiHoko.Size = New System.Drawing.Size(179, 48)
        Me.gpbSeiTenkaiHoko.TabIndex = 4
        Me.gpbSeiTenkaiHoko.TabStop = False
        '
        'rdbSeiTenkaiHoko2
        '
        Me.rdbSeiTenkaiHoko2.AutoSize = True
        Me.rdbSeiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko2.Location = New System.Drawing.Point(136, 24)
        Me.rdbSeiTenkaiHoko2.Name = "rdbSeiTenkaiHoko2"
        Me.rdbSeiTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko2.TabIndex = 1
        Me.rdbSeiTenkaiHoko2.Text = "↓"
        Me.rdbSeiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko2.ページ番号 = CType(3, Short)
        Me.rdbSeiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko2.図形プロパティ = "SogoGakusyu.TenkaiHoko"
        Me.rdbSeiTenkaiHoko2.図形名 = "生活_総合的な学習の時間"
        '
        'rdbSeiTenkaiHoko1
        '
        Me.rdbSeiTenkaiHoko1.AutoSize = True
        Me.rdbSeiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko1.Location = New System.Drawing.Point(80, 24)
        Me.rdbSeiTenkaiHoko1.Name = "rdbSeiTenkaiHoko1"
        Me.rdbSeiTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko1.TabIndex = 0
        Me.rdbSeiTenkaiHoko1.Text = "→"
        Me.rdbSeiTenkaiHoko1.TRUE値 = 1
        Me.rdbSeiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko1.ページ番号 = CType(3, Short)
        Me.rdbSeiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko1.図形プロパティ = "SogoGakusyu.TenkaiHoko"
        Me.rdbSeiTenkaiHoko1.図形名 = "生活_総合的な学習の時間"
        '
        'lblComTenkaiHoko
        '
        Me.lblComTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblComTenkaiHoko.Location = New System.Drawing.Point(8, 24)
        Me.lblComTenkaiHoko.Name = "lblComTenkaiHoko"
        Me.lblComTenkaiHoko.Size = New System.Drawing.Size(64, 20)
        Me.lblComTenkaiHoko.TabIndex = 1
        Me.lblComTenkaiHoko.Text = "並び方"
        Me.lblComTenkaiHoko.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitleFontSize
        '
        Me.txtSeiTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiTitleFontSize.HighlightText = True
        Me.txtSeiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize.Location = New System.Drawing.Point(360, 24)
        Me.txtSeiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiTitleFontSize.Name = "txtSeiTitleFontSize"
        Me.txtSeiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtSeiTitleFontSize.Spin = Spin2
        Me.txtSeiTitleFontSize.TabIndex = 1
        Me.txtSeiTitleFontSize.TagSave = True
        Me.txtSeiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiTitleFontSize.ページ番号 = CType(3, Short)
        Me.txtSeiTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize.図形プロパティ = "SogoGakusyu.TitleFontSIze"
        Me.txtSeiTitleFontSize.図形名 = "生活_総合的な学習の時間"
        '
        'txtSeiTitle
        '
        Me.txtSeiTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle.HighlightText = True
        Me.txtSeiTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle.Location = New System.Drawing.Point(64, 24)
        Me.txtSeiTitle.MaxLength = 100
        Me.txtSeiTitle.MoveType = ComControl.ComEdit.遷移タイプ.XからY
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.NoChangeBackColor = False
        Me.txtSeiTitle.ScrollBarControl = True
        Me.txtSeiTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiTitle.TabIndex = 0
        Me.txtSeiTitle.TagSave = True
        Me.txtSeiTitle.ページ番号 = CType(3, Short)
        Me.txtSeiTitle.リアルタイム再描画 = False
        Me.txtSeiTitle.図形プロパティ = "SogoGakusyu.Title"
        Me.txtSeiTitle.図形名 = "生活_総合的な学習の時間"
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
        Me.btnClose.Location = New System.Drawing.Point(400, 520)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSeiHyojiKomoku
        '
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitle3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label8)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiFontSize3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label9)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitleFontSize3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiMojiSu3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label11)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label13)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitle2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiFontSize2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label5)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitleFontSize2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiMojiSu2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label6)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label7)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitle1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiFontSize1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.chkSeiHyojiUmu3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.chkSeiHyojiUmu2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.chkSeiHyojiUmu1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitleFontSize1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiMojiSu1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblGakFontSize1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblGakFontSize)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblGakMojiSu1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblGakMojiSu)
        Me.gpbSeiHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiHyojiKomoku.Location = New System.Drawing.Point(8, 56)
        Me.gpbSeiHyojiKomoku.Name = "gpbSeiHyojiKomoku"
        Me.gpbSeiHyojiKomoku.Size = New System.Drawing.Size(488, 144)
        Me.gpbSeiHyojiKomoku.TabIndex = 2
        Me.gpbSeiHyojiKomoku.TabStop = False
        Me.gpbSeiHyojiKomoku.Text = "表示項目選択"
        '
        'txtSeiTitle3
        '
        Me.txtSeiTitle3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle3.HighlightText = True
        Me.txtSeiTitle3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle3.Location = New System.Drawing.Point(112, 120)
        Me.txtSeiTitle3.MaxLength = 100
        Me.txtSeiTitle3.MoveType = ComControl.ComEdit.遷移タイプ.XからY
        Me.txtSeiTitle3.Name = "txtSeiTitle3"
        Me.txtSeiTitle3.NoChangeBackColor = False
        Me.txtSeiTitle3.ScrollBarControl = True
        Me.txtSeiTitle3.Size = New System.Drawing.Size(112, 20)
        Me.txtSeiTitle3.TabIndex = 11
        Me.txtSeiTitle3.TagSave = True
        Me.txtSeiTitle3.ページ番号 = CType(3, Short)
        Me.txtSeiTitle3.リアルタイム再描画 = False
        Me.txtSeiTitle3.図形プロパティ = "SogoGakusyu.Detail3.Title"
        Me.txtSeiTitle3.図形名 = "生活_総合的な学習の時間"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 120)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 20)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "評価"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSeiFontSize3
        '
        Me.txtSeiFontSize3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiFontSize3.HighlightText = True
        Me.txtSeiFontSize3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize3.Location = New System.Drawing.Point(418, 120)
        Me.txtSeiFontSize3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize3.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiFontSize3.Name = "txtSeiFontSize3"
        Me.txtSeiFontSize3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize3.Size = New System.Drawing.Size(32, 20)
        Spin8.Enabled = False
        Me.txtSeiFontSize3.Spin = Spin8
        Me.txtSeiFontSize3.TabIndex = 14
        Me.txtSeiFontSize3.TagSave = True
        Me.txtSeiFontSize3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiFontSize3.ページ番号 = CType(3, Short)
        Me.txtSeiFontSize3.リアルタイム再描画 = False
        Me.txtSeiFontSize3.図形プロパティ = "SogoGakusyu.Detail3.DtlTextFontSize"
        Me.txtSeiFontSize3.図形名 = "生活_総合的な学習の時間"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(450, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 20)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "pt"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitleFontSize3
        '
        Me.txtSeiTitleFontSize3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiTitleFontSize3.HighlightText = True
        Me.txtSeiTitleFontSize3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize3.Location = New System.Drawing.Point(344, 120)
        Me.txtSeiTitleFontSize3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize3.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiTitleFontSize3.Name = "txtSeiTitleFontSize3"
        Me.txtSeiTitleFontSize3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize3.Size = New System.Drawing.Size(32, 20)
        Spin10.Enabled = False
        Me.txtSeiTitleFontSize3.Spin = Spin10
        Me.txtSeiTitleFontSize3.TabIndex = 13
        Me.txtSeiTitleFontSize3.TagSave = True
        Me.txtSeiTitleFontSize3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiTitleFontSize3.ページ番号 = CType(3, Short)
        Me.txtSeiTitleFontSize3.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize3.図形プロパティ = "SogoGakusyu.Detail3.DtlMidashiFontSize"
        Me.txtSeiTitleFontSize3.図形名 = "生活_総合的な学習の時間"
        '
        'txtSeiMojiSu3
        '
        Me.txtSeiMojiSu3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiMojiSu3.HighlightText = True
        Me.txtSeiMojiSu3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu3.Location = New System.Drawing.Point(244, 120)
        Me.txtSeiMojiSu3.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu3.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiMojiSu3.Name = "txtSeiMojiSu3"
        Me.txtSeiMojiSu3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu3.Size = New System.Drawing.Size(32, 20)
        Spin9.Enabled = False
        Me.txtSeiMojiSu3.Spin = Spin9
        Me.txtSeiMojiSu3.TabIndex = 12
        Me.txtSeiMojiSu3.TagSave = True
        Me.txtSeiMojiSu3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiMojiSu3.ページ番号 = CType(3, Short)
        Me.txtSeiMojiSu3.リアルタイム再描画 = False
        Me.txtSeiMojiSu3.図形プロパティ = "SogoGakusyu.Detail3.MojiSu"
        Me.txtSeiMojiSu3.図形名 = "生活_総合的な学習の時間"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(376, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 20)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "pt"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(284, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 20)
        Me.Label13.TabIndex = 34
        Me.Label13.Text = "文字"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitle2
        '
        Me.txtSeiTitle2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle2.HighlightText = True
        Me.txtSeiTitle2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle2.Location = New System.Drawing.Point(112, 96)
        Me.txtSeiTitle2.MaxLength = 100
        Me.txtSeiTitle2.MoveType = ComControl.ComEdit.遷移タイプ.XからY
        Me.txtSeiTitle2.Name = "txtSeiTitle2"
        Me.txtSeiTitle2.NoChangeBackColor = False
        Me.txtSeiTitle2.ScrollBarControl = True
        Me.txtSeiTitle2.Size = New System.Drawing.Size(112, 20)
        Me.txtSeiTitle2.TabIndex = 7
        Me.txtSeiTitle2.TagSave = True
        Me.txtSeiTitle2.ページ番号 = CType(3, Short)
        Me.txtSeiTitle2.リアルタイム再描画 = False
        Me.txtSeiTitle2.図形プロパティ = "SogoGakusyu.Detail2.Title"
        Me.txtSeiTitle2.図形名 = "生活_総合的な学習の時間"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 20)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "観点"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSeiFontSize2
        '
        Me.txtSeiFontSize2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiFontSize2.HighlightText = True
        Me.txtSeiFontSize2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize2.Location = New System.Drawing.Point(418, 96)
        Me.txtSeiFontSize2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize2.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiFontSize2.Name = "txtSeiFontSize2"
        Me.txtSeiFontSize2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize2.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtSeiFontSize2.Spin = Spin4
        Me.txtSeiFontSize2.TabIndex = 10
        Me.txtSeiFontSize2.TagSave = True
        Me.txtSeiFontSize2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiFontSize2.ページ番号 = CType(3, Short)
        Me.txtSeiFontSize2.リアルタイム再描画 = False
        Me.txtSeiFontSize2.図形プロパティ = "SogoGakusyu.Detail2.DtlTextFontSize"
        Me.txtSeiFontSize2.図形名 = "生活_総合的な学習の時間"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(450, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 20)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "pt"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitleFontSize2
        '
        Me.txtSeiTitleFontSize2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiTitleFontSize2.HighlightText = True
        Me.txtSeiTitleFontSize2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize2.Location = New System.Drawing.Point(344, 96)
        Me.txtSeiTitleFontSize2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize2.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiTitleFontSize2.Name = "txtSeiTitleFontSize2"
        Me.txtSeiTitleFontSize2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize2.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtSeiTitleFontSize2.Spin = Spin6
        Me.txtSeiTitleFontSize2.TabIndex = 9
        Me.txtSeiTitleFontSize2.TagSave = True
        Me.txtSeiTitleFontSize2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiTitleFontSize2.ページ番号 = CType(3, Short)
        Me.txtSeiTitleFontSize2.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize2.図形プロパティ = "SogoGakusyu.Detail2.DtlMidashiFontSize"
        Me.txtSeiTitleFontSize2.図形名 = "生活_総合的な学習の時間"
        '
        'txtSeiMojiSu2
        '
        Me.txtSeiMojiSu2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiMojiSu2.HighlightText = True
        Me.txtSeiMojiSu2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu2.Location = New System.Drawing.Point(244, 96)
        Me.txtSeiMojiSu2.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu2.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiMojiSu2.Name = "txtSeiMojiSu2"
        Me.txtSeiMojiSu2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu2.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtSeiMojiSu2.Spin = Spin7
        Me.txtSeiMojiSu2.TabIndex = 8
        Me.txtSeiMojiSu2.TagSave = True
        Me.txtSeiMojiSu2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiMojiSu2.ページ番号 = CType(3, Short)
        Me.txtSeiMojiSu2.リアルタイム再描画 = False
        Me.txtSeiMojiSu2.図形プロパティ = "SogoGakusyu.Detail2.MojiSu"
        Me.txtSeiMojiSu2.図形名 = "生活_総合的な学習の時間"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(376, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 20)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "pt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(284, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 20)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "文字"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitle1
        '
        Me.txtSeiTitle1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle1.HighlightText = True
        Me.txtSeiTitle1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle1.Location = New System.Drawing.Point(112, 72)
        Me.txtSeiTitle1.MaxLength = 100
        Me.txtSeiTitle1.MoveType = ComControl.ComEdit.遷移タイプ.XからY
        Me.txtSeiTitle1.Name = "txtSeiTitle1"
        Me.txtSeiTitle1.NoChangeBackColor = False
        Me.txtSeiTitle1.ScrollBarControl = True
        Me.txtSeiTitle1.Size = New System.Drawing.Size(112, 20)
        Me.txtSeiTitle1.TabIndex = 3
        Me.txtSeiTitle1.TagSave = True
        Me.txtSeiTitle1.ページ番号 = CType(3, Short)
        Me.txtSeiTitle1.リアルタイム再描画 = False
        Me.txtSeiTitle1.図形プロパティ = "SogoGakusyu.Detail1.Title"
        Me.txtSeiTitle1.図形名 = "生活_総合的な学習の時間"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "学習活動"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSeiFontSize1
        '
        Me.txtSeiFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiFontSize1.HighlightText = True
        Me.txtSeiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize1.Location = New System.Drawing.Point(418, 72)
        Me.txtSeiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiFontSize1.Name = "txtSeiFontSize1"
        Me.txtSeiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtSeiFontSize1.Spin = Spin1
        Me.txtSeiFontSize1.TabIndex = 6
        Me.txtSeiFontSize1.TagSave = True
        Me.txtSeiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiFontSize1.ページ番号 = CType(3, Short)
        Me.txtSeiFontSize1.リアルタイム再描画 = False
        Me.txtSeiFontSize1.図形プロパティ = "SogoGakusyu.Detail1.DtlTextFontSize"
        Me.txtSeiFontSize1.図形名 = "生活_総合的な学習の時間"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(450, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "pt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSeiHyojiUmu3
        '
        Me.chkSeiHyojiUmu3.AutoSize = True
        Me.chkSeiHyojiUmu3.Checked = True
        Me.chkSeiHyojiUmu3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyojiUmu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyojiUmu3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyojiUmu3.Location = New System.Drawing.Point(232, 24)
        Me.chkSeiHyojiUmu3.MoveType = ComControl.ComCheckBox.遷移タイプ.XからY
        Me.chkSeiHyojiUmu3.Name = "chkSeiHyojiUmu3"
        Me.chkSeiHyojiUmu3.Size = New System.Drawing.Size(54, 18)
        Me.chkSeiHyojiUmu3.TabIndex = 2
        Me.chkSeiHyojiUmu3.Text = "評価"
        Me.chkSeiHyojiUmu3.UseVisualStyleBackColor = True
        Me.chkSeiHyojiUmu3.ページ番号 = CType(3, Short)
        Me.chkSeiHyojiUmu3.リアルタイム再描画 = False
        Me.chkSeiHyojiUmu3.図形プロパティ = "SogoGakusyu.Detail3.Hyoji"
        Me.chkSeiHyojiUmu3.図形名 = "生活_総合的な学習の時間"
        Me.chkSeiHyojiUmu3.関連コントロール1 = Me.txtSeiTitleFontSize3
        Me.chkSeiHyojiUmu3.関連コントロール2 = Me.txtSeiTitle3
        Me.chkSeiHyojiUmu3.関連コントロール3 = Me.txtSeiMojiSu3
        Me.chkSeiHyojiUmu3.関連コントロール4 = Me.txtSeiFontSize3
        '
        'chkSeiHyojiUmu2
        '
        Me.chkSeiHyojiUmu2.AutoSize = True
        Me.chkSeiHyojiUmu2.Checked = True
        Me.chkSeiHyojiUmu2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyojiUmu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyojiUmu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyojiUmu2.Location = New System.Drawing.Point(136, 24)
        Me.chkSeiHyojiUmu2.MoveType = ComControl.ComCheckBox.遷移タイプ.XからY
        Me.chkSeiHyojiUmu2.Name = "chkSeiHyojiUmu2"
        Me.chkSeiHyojiUmu2.Size = New System.Drawing.Size(54, 18)
        Me.chkSeiHyojiUmu2.TabIndex = 1
        Me.chkSeiHyojiUmu2.Text = "観点"
        Me.chkSeiHyojiUmu2.UseVisualStyleBackColor = True
        Me.chkSeiHyojiUmu2.ページ番号 = CType(3, Short)
        Me.chkSeiHyojiUmu2.リアルタイム再描画 = False
        Me.chkSeiHyojiUmu2.図形プロパティ = "SogoGakusyu.Detail2.Hyoji"
        Me.chkSeiHyojiUmu2.図形名 = "生活_総合的な学習の時間"
        Me.chkSeiHyojiUmu2.関連コントロール1 = Me.txtSeiTitleFontSize2
        Me.chkSeiHyojiUmu2.関連コントロール2 = Me.txtSeiTitle2
        Me.chkSeiHyojiUmu2.関連コントロール3 = Me.txtSeiFontSize2
        Me.chkSeiHyojiUmu2.関連コントロール4 = Me.txtSeiMojiSu2
        '
        'chkSeiHyojiUmu1
        '
        Me.chkSeiHyojiUmu1.AutoSize = True
        Me.chkSeiHyojiUmu1.Checked = True
        Me.chkSeiHyojiUmu1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyojiUmu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyojiUmu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyojiUmu1.Location = New System.Drawing.Point(8, 24)
        Me.chkSeiHyojiUmu1.MoveType = ComControl.ComCheckBox.遷移タイプ.XからY
        Me.chkSeiHyojiUmu1.Name = "chkSeiHyojiUmu1"
        Me.chkSeiHyojiUmu1.Size = New System.Drawing.Size(82, 18)
        Me.chkSeiHyojiUmu1.TabIndex = 0
        Me.chkSeiHyojiUmu1.Text = "学習活動"
        Me.chkSeiHyojiUmu1.UseVisualStyleBackColor = True
        Me.chkSeiHyojiUmu1.ページ番号 = CType(3, Short)
        Me.chkSeiHyojiUmu1.リアルタイム再描画 = False
        Me.chkSeiHyojiUmu1.図形プロパティ = "SogoGakusyu.Detail1.Hyoji"
        Me.chkSeiHyojiUmu1.図形名 = "生活_総合的な学習の時間"
        Me.chkSeiHyojiUmu1.関連コントロール1 = Me.txtSeiTitleFontSize1
        Me.chkSeiHyojiUmu1.関連コントロール2 = Me.txtSeiFontSize1
        Me.chkSeiHyojiUmu1.関連コントロール3 = Me.txtSeiMojiSu1
        Me.chkSeiHyojiUmu1.関連コントロール4 = Me.txtSeiTitle1
        '
        'txtSeiTitleFontSize1
        '
        Me.txtSeiTitleFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiTitleFontSize1.HighlightText = True
        Me.txtSeiTitleFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize1.Location = New System.Drawing.Point(344, 72)
        Me.txtSeiTitleFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiTitleFontSize1.Name = "txtSeiTitleFontSize1"
        Me.txtSeiTitleFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtSeiTitleFontSize1.Spin = Spin5
        Me.txtSeiTitleFontSize1.TabIndex = 5
        Me.txtSeiTitleFontSize1.TagSave = True
        Me.txtSeiTitleFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiTitleFontSize1.ページ番号 = CType(3, Short)
        Me.txtSeiTitleFontSize1.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize1.図形プロパティ = "SogoGakusyu.Detail1.DtlMidashiFontSize"
        Me.txtSeiTitleFontSize1.図形名 = "生活_総合的な学習の時間"
        '
        'txtSeiMojiSu1
        '
        Me.txtSeiMojiSu1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiMojiSu1.HighlightText = True
        Me.txtSeiMojiSu1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu1.Location = New System.Drawing.Point(244, 72)
        Me.txtSeiMojiSu1.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu1.MoveType = ComControl.ComNumber.遷移タイプ.XからY
        Me.txtSeiMojiSu1.Name = "txtSeiMojiSu1"
        Me.txtSeiMojiSu1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu1.Size = New System.Drawing.Size(32, 20)
        Spin11.Enabled = False
        Me.txtSeiMojiSu1.Spin = Spin11
        Me.txtSeiMojiSu1.TabIndex = 4
        Me.txtSeiMojiSu1.TagSave = True
        Me.txtSeiMojiSu1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.AbsoluteNumber
        Me.txtSeiMojiSu1.ページ番号 = CType(3, Short)
        Me.txtSeiMojiSu1.リアルタイム再描画 = False
        Me.txtSeiMojiSu1.図形プロパティ = "SogoGakusyu.Detail1.MojiSu"
        Me.txtSeiMojiSu1.図形名 = "生活_総合的な学習の時間"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(418, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 22)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "内容ﾌｫﾝﾄ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakFontSize1
        '
        Me.lblGakFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize1.Location = New System.Drawing.Point(376, 72)
        Me.lblGakFontSize1.Name = "lblGakFontSize1"
        Me.lblGakFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblGakFontSize1.TabIndex = 5
        Me.lblGakFontSize1.Text = "pt"
        Me.lblGakFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakFontSize
        '
        Me.lblGakFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize.Location = New System.Drawing.Point(344, 48)
        Me.lblGakFontSize.Name = "lblGakFontSize"
        Me.lblGakFontSize.Size = New System.Drawing.Size(64, 22)
        Me.lblGakFontSize.TabIndex = 4
        Me.lblGakFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblGakFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakMojiSu1
        '
        Me.lblGakMojiSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakMojiSu1.Location = New System.Drawing.Point(284, 72)
        Me.lblGakMojiSu1.Name = "lblGakMojiSu1"
        Me.lblGakMojiSu1.Size = New System.Drawing.Size(40, 20)
        Me.lblGakMojiSu1.TabIndex = 2
        Me.lblGakMojiSu1.Text = "文字"
        Me.lblGakMojiSu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakMojiSu
        '
        Me.lblGakMojiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakMojiSu.Location = New System.Drawing.Point(244, 48)
        Me.lblGakMojiSu.Name = "lblGakMojiSu"
        Me.lblGakMojiSu.Size = New System.Drawing.Size(96, 20)
        Me.lblGakMojiSu.TabIndex = 1
        Me.lblGakMojiSu.Text = "目安の文字数"
        Me.lblGakMojiSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 272)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 236)
        Me.gpbSample.TabIndex = 5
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
        Me.pnlSample.Size = New System.Drawing.Size(476, 204)
        Me.pnlSample.TabIndex = 0
        '
        'pnlBackGround
        '
        Me.pnlBackGround.Controls.Add(Me.pnlPreview)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(472, 200)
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
        Me.pnlPreview.Size = New System.Drawing.Size(412, 180)
        Me.pnlPreview.TabIndex = 0
        '
        'F_HensyuSei2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 574)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSei2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSei2"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "総合的な学習の時間の編集"
        Me.gpbHensyuSei2.ResumeLayout(False)
        Me.gpbHensyuSei2.PerformLayout()
        Me.gpbComGakkiTenkaiHoko.ResumeLayout(False)
        Me.gpbComGakkiTenkaiHoko.PerformLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiTenkaiHoko.ResumeLayout(False)
        Me.gpbSeiTenkaiHoko.PerformLayout()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiHyojiKomoku.ResumeLayout(False)
        Me.gpbSeiHyojiKomoku.PerformLayout()
        CType(Me.txtSeiTitle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiFontSize3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiFontSize2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSei2 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents gpbSeiHyojiKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSeiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakFontSize1 As System.Windows.Forms.Label
    Friend WithEvents lblGakMojiSu1 As System.Windows.Forms.Label
    Friend WithEvents txtSeiMojiSu1 As PRJ_TsutiSakusei.TsutiMojiSu
    Friend WithEvents txtSeiTitleFontSize1 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblGakFontSize As System.Windows.Forms.Label
    Friend WithEvents lblGakMojiSu As System.Windows.Forms.Label
    Friend WithEvents chkSeiTenkaiHoko As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents lblComTenkaiHoko As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitle3 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSeiFontSize3 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitleFontSize3 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiMojiSu3 As PRJ_TsutiSakusei.TsutiMojiSu
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitle2 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSeiFontSize2 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitleFontSize2 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiMojiSu2 As PRJ_TsutiSakusei.TsutiMojiSu
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitle1 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSeiFontSize1 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkSeiHyojiUmu3 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSeiHyojiUmu2 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSeiHyojiUmu1 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents rdbSeiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSeiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents gpbComGakkiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents rdbComGakkiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbComGakkiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkComGakkiUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TsutiFontSize1 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
