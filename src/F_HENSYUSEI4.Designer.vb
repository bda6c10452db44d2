<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_HensyuSei4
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
        Dim ComThemeManager1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim ComThemeManager2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim ComThemeManager3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim ComThemeManager4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim DefaultScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim DefaultScrollBarRenderer2 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim InputMap1 As FarPoint.Win.Spread.InputMap
        Dim InputMap2 As FarPoint.Win.Spread.InputMap
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder2 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder3 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder4 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder5 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder6 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType6 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComThemeManager7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSei4))
        Me.gpbHensyuSei4 = New System.Windows.Forms.GroupBox()
        Me.gpbComGakkiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.rdbComGakkiTenkaiHoko2 = New TsutiRadioButtonInt()
        Me.rdbComGakkiTenkaiHoko1 = New TsutiRadioButtonInt()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TsutiFontSize1 = New TsutiFontSize()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TsutiCheckBox1 = New TsutiCheckBox()
        Me.btnDefault = New ComControl.ComButtonStandard()
        Me.chkSeiKatsudo = New TsutiCheckBox()
        Me.pnlSeiKatsudo = New System.Windows.Forms.Panel()
        Me.txtSeiKatsudoFontSize = New TsutiFontSize()
        Me.txtSeiKatsudoTitleFontSize = New TsutiFontSize()
        Me.txtSeiKatsudoMojiSu = New TsutiMojiSu()
        Me.txtSeiKatsudoTitle = New TsutiTextString()
        Me.lblSeiMojiSu = New System.Windows.Forms.Label()
        Me.lblSeiMojiSu1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblSeiKatsudoBlankHyoki0 = New System.Windows.Forms.Label()
        Me.chkSeiKakari = New TsutiCheckBox()
        Me.pnlSeiKakari = New System.Windows.Forms.Panel()
        Me.sprSettei = New ComSpread.ComSpread()
        Me.sprSettei_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.chkSeiHyokaUmu = New TsutiCheckBox()
        Me.chkSeiNaiyoUmu = New TsutiCheckBox()
        Me.chkSeiNaiyoCentering = New TsutiCenteringCheckBox()
        Me.tcrSeiTokkatsu = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.chkSeiTenkaiHoko = New TsutiCheckBox()
        Me.gpbSeiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.rdbSeiTenkaiHoko2 = New TsutiRadioButtonInt()
        Me.rdbSeiTenkaiHoko1 = New TsutiRadioButtonInt()
        Me.lblComTenkaiHoko = New System.Windows.Forms.Label()
        Me.txtSeiTitleFontSize = New TsutiFontSize()
        Me.txtSeiTitle = New TsutiTextString()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New TsutiPanel()
        InputMap2 = New FarPoint.Win.Spread.InputMap()
        InputMap1 = New FarPoint.Win.Spread.InputMap()
        Me.gpbHensyuSei4.SuspendLayout()
        Me.gpbComGakkiTenkaiHoko.SuspendLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSeiKatsudo.SuspendLayout()
        CType(Me.txtSeiKatsudoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiKatsudoTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiKatsudoMojiSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiKatsudoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSeiKakari.SuspendLayout()
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcrSeiTokkatsu.SuspendLayout()
        Me.gpbSeiTenkaiHoko.SuspendLayout()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuSei4
        '
        Me.gpbHensyuSei4.Controls.Add(Me.gpbComGakkiTenkaiHoko)
        Me.gpbHensyuSei4.Controls.Add(Me.btnDefault)
        Me.gpbHensyuSei4.Controls.Add(Me.chkSeiKatsudo)
        Me.gpbHensyuSei4.Controls.Add(Me.lblSeiKatsudoBlankHyoki0)
        Me.gpbHensyuSei4.Controls.Add(Me.chkSeiKakari)
        Me.gpbHensyuSei4.Controls.Add(Me.pnlSeiKatsudo)
        Me.gpbHensyuSei4.Controls.Add(Me.pnlSeiKakari)
        Me.gpbHensyuSei4.Controls.Add(Me.tcrSeiTokkatsu)
        Me.gpbHensyuSei4.Controls.Add(Me.chkSeiTenkaiHoko)
        Me.gpbHensyuSei4.Controls.Add(Me.txtSeiTitleFontSize)
        Me.gpbHensyuSei4.Controls.Add(Me.txtSeiTitle)
        Me.gpbHensyuSei4.Controls.Add(Me.Label10)
        Me.gpbHensyuSei4.Controls.Add(Me.Label14)
        Me.gpbHensyuSei4.Controls.Add(Me.Label12)
        Me.gpbHensyuSei4.Controls.Add(Me.gpbSeiTenkaiHoko)
        Me.gpbHensyuSei4.Controls.Add(Me.btnClose)
        Me.gpbHensyuSei4.Controls.Add(Me.gpbSample)
        Me.gpbHensyuSei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSei4.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSei4.Name = "gpbHensyuSei4"
        Me.gpbHensyuSei4.Size = New System.Drawing.Size(504, 680)
        Me.gpbHensyuSei4.TabIndex = 0
        Me.gpbHensyuSei4.TabStop = False
        Me.gpbHensyuSei4.Text = "項目別設定"
        '
        'gpbComGakkiTenkaiHoko
        '
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko2)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko1)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label1)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label5)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.TsutiFontSize1)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label2)
        Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.TsutiCheckBox1)
        Me.gpbComGakkiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComGakkiTenkaiHoko.Location = New System.Drawing.Point(180, 376)
        Me.gpbComGakkiTenkaiHoko.Name = "gpbComGakkiTenkaiHoko"
        Me.gpbComGakkiTenkaiHoko.Size = New System.Drawing.Size(312, 48)
        Me.gpbComGakkiTenkaiHoko.TabIndex = 1544
        Me.gpbComGakkiTenkaiHoko.TabStop = False
        '
        'rdbComGakkiTenkaiHoko2
        '
        Me.rdbComGakkiTenkaiHoko2.AutoSize = True
        Me.rdbComGakkiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComGakkiTenkaiHoko2.Location = New System.Drawing.Point(117, 24)
        Me.rdbComGakkiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印前後キー
        Me.rdbComGakkiTenkaiHoko2.Name = "rdbComGakkiTenkaiHoko2"
        Me.rdbComGakkiTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
        Me.rdbComGakkiTenkaiHoko2.TabIndex = 1
        Me.rdbComGakkiTenkaiHoko2.Text = "縦書き"
        Me.rdbComGakkiTenkaiHoko2.TRUE値 = 1
        Me.rdbComGakkiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbComGakkiTenkaiHoko2.ページ番号 = 3
        Me.rdbComGakkiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbComGakkiTenkaiHoko2.図形プロパティ = "Tokkatsu.GakkiLabel"
        Me.rdbComGakkiTenkaiHoko2.図形名 = "生活_特別活動の記録,生活_活動のようす"
        '
        'rdbComGakkiTenkaiHoko1
        '
        Me.rdbComGakkiTenkaiHoko1.AutoSize = True
        Me.rdbComGakkiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComGakkiTenkaiHoko1.Location = New System.Drawing.Point(49, 24)
        Me.rdbComGakkiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印前後キー
        Me.rdbComGakkiTenkaiHoko1.Name = "rdbComGakkiTenkaiHoko1"
        Me.rdbComGakkiTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
        Me.rdbComGakkiTenkaiHoko1.TabIndex = 0
        Me.rdbComGakkiTenkaiHoko1.Text = "横書き"
        Me.rdbComGakkiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbComGakkiTenkaiHoko1.ページ番号 = 3
        Me.rdbComGakkiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbComGakkiTenkaiHoko1.図形プロパティ = "Tokkatsu.GakkiLabel"
        Me.rdbComGakkiTenkaiHoko1.図形名 = "生活_特別活動の記録,生活_活動のようす"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "学期"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(188, 22)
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
        Me.TsutiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NoSet)
        Me.TsutiFontSize1.HighlightText = True
        Me.TsutiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TsutiFontSize1.Location = New System.Drawing.Point(252, 22)
        Me.TsutiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TsutiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.矢印前後キー
        Me.TsutiFontSize1.Name = "TsutiFontSize1"
        Me.TsutiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TsutiFontSize1.Size = New System.Drawing.Size(32, 20)
        ComThemeManager1.Enabled = False
        Me.TsutiFontSize1.Spin = ComThemeManager1
        Me.TsutiFontSize1.TabIndex = 1
        Me.TsutiFontSize1.TagSave = True
        Me.TsutiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.NoSet
        Me.TsutiFontSize1.ページ番号 = 3
        Me.TsutiFontSize1.リアルタイム再描画 = False
        Me.TsutiFontSize1.図形プロパティ = "Tokkatsu.DtlGakkiFontSize"
        Me.TsutiFontSize1.図形名 = "生活_特別活動の記録,生活_活動のようす"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(284, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "pt"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TsutiCheckBox1
        '
        Me.TsutiCheckBox1.AutoSize = True
        Me.TsutiCheckBox1.Checked = True
        Me.TsutiCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TsutiCheckBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.TsutiCheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TsutiCheckBox1.Location = New System.Drawing.Point(6, 3)
        Me.TsutiCheckBox1.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印前後キー
        Me.TsutiCheckBox1.Name = "TsutiCheckBox1"
        Me.TsutiCheckBox1.Size = New System.Drawing.Size(96, 18)
        Me.TsutiCheckBox1.TabIndex = 8
        Me.TsutiCheckBox1.Text = "学期の表示"
        Me.TsutiCheckBox1.UseVisualStyleBackColor = True
        Me.TsutiCheckBox1.ページ番号 = 3
        Me.TsutiCheckBox1.リアルタイム再描画 = False
        Me.TsutiCheckBox1.図形プロパティ = "Tokkatsu.GakkiHyoji"
        Me.TsutiCheckBox1.図形名 = "生活_特別活動の記録,生活_活動のようす"
        Me.TsutiCheckBox1.関連コントロール1 = Me.rdbComGakkiTenkaiHoko1
        Me.TsutiCheckBox1.関連コントロール2 = Me.rdbComGakkiTenkaiHoko2
        Me.TsutiCheckBox1.関連コントロール3 = Me.TsutiFontSize1
        '
        'btnDefault
        '
        Me.btnDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnDefault.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDefault.Location = New System.Drawing.Point(380, 332)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(96, 24)
        Me.btnDefault.TabIndex = 7
        Me.btnDefault.Text = "標準に戻す"
        Me.btnDefault.UseVisualStyleBackColor = False
        '
        'chkSeiKatsudo
        '
        Me.chkSeiKatsudo.AutoSize = True
        Me.chkSeiKatsudo.Checked = True
        Me.chkSeiKatsudo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiKatsudo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiKatsudo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiKatsudo.Location = New System.Drawing.Point(24, 257)
        Me.chkSeiKatsudo.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印前後キー
        Me.chkSeiKatsudo.Name = "chkSeiKatsudo"
        Me.chkSeiKatsudo.Size = New System.Drawing.Size(110, 18)
        Me.chkSeiKatsudo.TabIndex = 5
        Me.chkSeiKatsudo.Text = "活動のようす"
        Me.chkSeiKatsudo.UseVisualStyleBackColor = True
        Me.chkSeiKatsudo.ページ番号 = 3
        Me.chkSeiKatsudo.リアルタイム再描画 = False
        Me.chkSeiKatsudo.図形プロパティ = "TokkatsuUmuKatsudo"
        Me.chkSeiKatsudo.図形名 = "生活_活動のようす"
        Me.chkSeiKatsudo.関連コントロール1 = Me.pnlSeiKatsudo
        '
        'pnlSeiKatsudo
        '
        Me.pnlSeiKatsudo.Controls.Add(Me.txtSeiKatsudoFontSize)
        Me.pnlSeiKatsudo.Controls.Add(Me.txtSeiKatsudoTitleFontSize)
        Me.pnlSeiKatsudo.Controls.Add(Me.txtSeiKatsudoMojiSu)
        Me.pnlSeiKatsudo.Controls.Add(Me.txtSeiKatsudoTitle)
        Me.pnlSeiKatsudo.Controls.Add(Me.lblSeiMojiSu)
        Me.pnlSeiKatsudo.Controls.Add(Me.lblSeiMojiSu1)
        Me.pnlSeiKatsudo.Controls.Add(Me.Label15)
        Me.pnlSeiKatsudo.Controls.Add(Me.Label16)
        Me.pnlSeiKatsudo.Controls.Add(Me.Label17)
        Me.pnlSeiKatsudo.Controls.Add(Me.Label18)
        Me.pnlSeiKatsudo.Controls.Add(Me.Label27)
        Me.pnlSeiKatsudo.Location = New System.Drawing.Point(16, 277)
        Me.pnlSeiKatsudo.Name = "pnlSeiKatsudo"
        Me.pnlSeiKatsudo.Size = New System.Drawing.Size(464, 84)
        Me.pnlSeiKatsudo.TabIndex = 6
        '
        'txtSeiKatsudoFontSize
        '
        Me.txtSeiKatsudoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKatsudoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiKatsudoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NoSet)
        Me.txtSeiKatsudoFontSize.HighlightText = True
        Me.txtSeiKatsudoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiKatsudoFontSize.Location = New System.Drawing.Point(382, 32)
        Me.txtSeiKatsudoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiKatsudoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKatsudoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.矢印前後キー
        Me.txtSeiKatsudoFontSize.Name = "txtSeiKatsudoFontSize"
        Me.txtSeiKatsudoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiKatsudoFontSize.Size = New System.Drawing.Size(32, 20)
        ComThemeManager2.Enabled = False
        Me.txtSeiKatsudoFontSize.Spin = ComThemeManager2
        Me.txtSeiKatsudoFontSize.TabIndex = 14
        Me.txtSeiKatsudoFontSize.TagSave = True
        Me.txtSeiKatsudoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKatsudoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.NoSet
        Me.txtSeiKatsudoFontSize.ページ番号 = 3
        Me.txtSeiKatsudoFontSize.リアルタイム再描画 = False
        Me.txtSeiKatsudoFontSize.図形プロパティ = "Tokkatsu.Detail4.DtlTextFontSize"
        Me.txtSeiKatsudoFontSize.図形名 = "生活_活動のようす"
        '
        'txtSeiKatsudoTitleFontSize
        '
        Me.txtSeiKatsudoTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKatsudoTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiKatsudoTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NoSet)
        Me.txtSeiKatsudoTitleFontSize.HighlightText = True
        Me.txtSeiKatsudoTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiKatsudoTitleFontSize.Location = New System.Drawing.Point(254, 32)
        Me.txtSeiKatsudoTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiKatsudoTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKatsudoTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.矢印前後キー
        Me.txtSeiKatsudoTitleFontSize.Name = "txtSeiKatsudoTitleFontSize"
        Me.txtSeiKatsudoTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiKatsudoTitleFontSize.Size = New System.Drawing.Size(32, 20)
        ComThemeManager3.Enabled = False
        Me.txtSeiKatsudoTitleFontSize.Spin = ComThemeManager3
        Me.txtSeiKatsudoTitleFontSize.TabIndex = 13
        Me.txtSeiKatsudoTitleFontSize.TagSave = True
        Me.txtSeiKatsudoTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKatsudoTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.NoSet
        Me.txtSeiKatsudoTitleFontSize.ページ番号 = 3
        Me.txtSeiKatsudoTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiKatsudoTitleFontSize.図形プロパティ = "Tokkatsu.Detail4.DtlMidashiFontSize"
        Me.txtSeiKatsudoTitleFontSize.図形名 = "生活_活動のようす"
        '
        'txtSeiKatsudoMojiSu
        '
        Me.txtSeiKatsudoMojiSu.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKatsudoMojiSu.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiKatsudoMojiSu.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NoSet)
        Me.txtSeiKatsudoMojiSu.HighlightText = True
        Me.txtSeiKatsudoMojiSu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiKatsudoMojiSu.Location = New System.Drawing.Point(104, 32)
        Me.txtSeiKatsudoMojiSu.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiKatsudoMojiSu.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKatsudoMojiSu.MoveType = ComControl.ComNumber.遷移タイプ.矢印前後キー
        Me.txtSeiKatsudoMojiSu.Name = "txtSeiKatsudoMojiSu"
        Me.txtSeiKatsudoMojiSu.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiKatsudoMojiSu.Size = New System.Drawing.Size(32, 20)
        ComThemeManager4.Enabled = False
        Me.txtSeiKatsudoMojiSu.Spin = ComThemeManager4
        Me.txtSeiKatsudoMojiSu.TabIndex = 12
        Me.txtSeiKatsudoMojiSu.TagSave = True
        Me.txtSeiKatsudoMojiSu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKatsudoMojiSu.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.NoSet
        Me.txtSeiKatsudoMojiSu.ページ番号 = 3
        Me.txtSeiKatsudoMojiSu.リアルタイム再描画 = False
        Me.txtSeiKatsudoMojiSu.図形プロパティ = "Tokkatsu.Detail4.MojiSu"
        Me.txtSeiKatsudoMojiSu.図形名 = "生活_活動のようす"
        '
        'txtSeiKatsudoTitle
        '
        Me.txtSeiKatsudoTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKatsudoTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiKatsudoTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.NoSet
        Me.txtSeiKatsudoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiKatsudoTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.NoSet, System.Drawing.Color.Empty)
        Me.txtSeiKatsudoTitle.HighlightText = True
        Me.txtSeiKatsudoTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiKatsudoTitle.Location = New System.Drawing.Point(66, 8)
        Me.txtSeiKatsudoTitle.MaxLength = 100
        Me.txtSeiKatsudoTitle.MoveType = ComControl.ComEdit.遷移タイプ.矢印前後キー
        Me.txtSeiKatsudoTitle.Name = "txtSeiKatsudoTitle"
        Me.txtSeiKatsudoTitle.NoChangeBackColor = False
        Me.txtSeiKatsudoTitle.ScrollBarControl = True
        Me.txtSeiKatsudoTitle.ShowContextMenu = False
        Me.txtSeiKatsudoTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtSeiKatsudoTitle.TabIndex = 11
        Me.txtSeiKatsudoTitle.TagSave = True
        Me.txtSeiKatsudoTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiKatsudoTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoSet
        Me.txtSeiKatsudoTitle.ページ番号 = 3
        Me.txtSeiKatsudoTitle.リアルタイム再描画 = False
        Me.txtSeiKatsudoTitle.図形プロパティ = "Tokkatsu.Detail4.Title"
        Me.txtSeiKatsudoTitle.図形名 = "生活_活動のようす"
        '
        'lblSeiMojiSu
        '
        Me.lblSeiMojiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu.Location = New System.Drawing.Point(8, 32)
        Me.lblSeiMojiSu.Name = "lblSeiMojiSu"
        Me.lblSeiMojiSu.Size = New System.Drawing.Size(96, 20)
        Me.lblSeiMojiSu.TabIndex = 2
        Me.lblSeiMojiSu.Text = "目安の文字数"
        Me.lblSeiMojiSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiMojiSu1
        '
        Me.lblSeiMojiSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu1.Location = New System.Drawing.Point(144, 32)
        Me.lblSeiMojiSu1.Name = "lblSeiMojiSu1"
        Me.lblSeiMojiSu1.Size = New System.Drawing.Size(40, 20)
        Me.lblSeiMojiSu1.TabIndex = 4
        Me.lblSeiMojiSu1.Text = "文字"
        Me.lblSeiMojiSu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(286, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 20)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "pt"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(414, 32)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 20)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "pt"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(318, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 20)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "内容ﾌｫﾝﾄ"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(8, 8)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 20)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "ﾀｲﾄﾙ名"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label27.Location = New System.Drawing.Point(190, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 20)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiKatsudoBlankHyoki0
        '
        Me.lblSeiKatsudoBlankHyoki0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiKatsudoBlankHyoki0.Location = New System.Drawing.Point(272, 88)
        Me.lblSeiKatsudoBlankHyoki0.Name = "lblSeiKatsudoBlankHyoki0"
        Me.lblSeiKatsudoBlankHyoki0.Size = New System.Drawing.Size(216, 20)
        Me.lblSeiKatsudoBlankHyoki0.TabIndex = 1543
        Me.lblSeiKatsudoBlankHyoki0.Text = "※斜線・ハイフンは未入力時"
        Me.lblSeiKatsudoBlankHyoki0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSeiKakari
        '
        Me.chkSeiKakari.AutoSize = True
        Me.chkSeiKakari.Checked = True
        Me.chkSeiKakari.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiKakari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiKakari.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiKakari.Location = New System.Drawing.Point(24, 88)
        Me.chkSeiKakari.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印前後キー
        Me.chkSeiKakari.Name = "chkSeiKakari"
        Me.chkSeiKakari.Size = New System.Drawing.Size(124, 18)
        Me.chkSeiKakari.TabIndex = 3
        Me.chkSeiKakari.Text = "係・委員会など"
        Me.chkSeiKakari.UseVisualStyleBackColor = True
        Me.chkSeiKakari.ページ番号 = 3
        Me.chkSeiKakari.リアルタイム再描画 = False
        Me.chkSeiKakari.図形プロパティ = "TokkatsuUmuKakari"
        Me.chkSeiKakari.図形名 = "生活_特別活動の記録,生活_活動のようす"
        Me.chkSeiKakari.関連コントロール1 = Me.pnlSeiKakari
        '
        'pnlSeiKakari
        '
        Me.pnlSeiKakari.Controls.Add(Me.sprSettei)
        Me.pnlSeiKakari.Controls.Add(Me.chkSeiHyokaUmu)
        Me.pnlSeiKakari.Controls.Add(Me.chkSeiNaiyoUmu)
        Me.pnlSeiKakari.Controls.Add(Me.chkSeiNaiyoCentering)
        Me.pnlSeiKakari.Location = New System.Drawing.Point(16, 108)
        Me.pnlSeiKakari.Name = "pnlSeiKakari"
        Me.pnlSeiKakari.Size = New System.Drawing.Size(476, 142)
        Me.pnlSeiKakari.TabIndex = 4
        '
        'sprSettei
        '
        Me.sprSettei.AccessibleDescription = "sprGakusyuKyokaSort, Sheet1, Row 0, Column 0, "
        Me.sprSettei.AllowUserToTouchZoom = False
        Me.sprSettei.AllowUserZoom = False
        Me.sprSettei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sprSettei.BackColor = System.Drawing.Color.LightYellow
        Me.sprSettei.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprSettei.CellModified = False
        Me.sprSettei.ClipboardPasteFlg = True
        Me.sprSettei.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSettei.DownKeyAction = ComSpread.ComSpread.移動方向.下
        Me.sprSettei.EditCell = Nothing
        Me.sprSettei.EditModePermanent = True
        Me.sprSettei.EditModeReplace = True
        Me.sprSettei.EnterKeyAction = ComSpread.ComSpread.移動方向.右
        Me.sprSettei.EnterMove = True
        Me.sprSettei.ExcelPaste = False
        Me.sprSettei.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.無し
        Me.sprSettei.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.無し
        Me.sprSettei.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprSettei.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.HorizontalScrollBar.Name = ""
        Me.sprSettei.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer1
        Me.sprSettei.HorizontalScrollBar.TabIndex = 0
        Me.sprSettei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSettei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei.LastExecActionH = ComSpread.ComSpread.最終セルアクション.無し
        Me.sprSettei.LastExecActionV = ComSpread.ComSpread.最終セルアクション.無し
        Me.sprSettei.Location = New System.Drawing.Point(0, 8)
        Me.sprSettei.MoveCellAction = ComSpread.ComSpread.カーソル方向.無し
        Me.sprSettei.Name = "sprSettei"
        Me.sprSettei.PairSpread = Nothing
        Me.sprSettei.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Never
        Me.sprSettei.PasteFromExcel = False
        Me.sprSettei.PasteNextSpread = Nothing
        Me.sprSettei.RetainSelectionBlock = False
        Me.sprSettei.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSettei.ScrollBarControl = True
        Me.sprSettei.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprSettei.SetContextMenu = True
        Me.sprSettei.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSettei_Sheet1})
        Me.sprSettei.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.上
        Me.sprSettei.ShowGrippersInEditingStatus = False
        Me.sprSettei.Size = New System.Drawing.Size(474, 106)
        Me.sprSettei.SubjectWordWrapEndRow = Nothing
        Me.sprSettei.SubjectWordWrapPairMoveRow = -1
        Me.sprSettei.SubjectWordWrapStaRow = Nothing
        Me.sprSettei.TabIndex = 41
        Me.sprSettei.TabKeyAction = ComSpread.ComSpread.移動方向.左
        Me.sprSettei.TangenWordWrapEndColumn = Nothing
        Me.sprSettei.TangenWordWrapStaColumn = Nothing
        Me.sprSettei.UpKeyAction = ComSpread.ComSpread.移動方向.無し
        Me.sprSettei.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.VerticalScrollBar.Name = ""
        Me.sprSettei.VerticalScrollBar.Renderer = DefaultScrollBarRenderer2
        Me.sprSettei.VerticalScrollBar.TabIndex = 1
        Me.sprSettei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap2)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        Me.sprSettei.SetViewportTopRow(0, 0, 1)
        Me.sprSettei.SetActiveViewport(0, -1, 0)
        '
        'sprSettei_Sheet1
        '
        Me.sprSettei_Sheet1.Reset()
        Me.sprSettei_Sheet1.SheetName = "Sheet1"
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSettei_Sheet1.ColumnCount = 6
        Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSettei_Sheet1.RowCount = 1
        Me.sprSettei_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Border = LineBorder1
        Me.sprSettei_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 0).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Value = "表示"
        Me.sprSettei_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Border = LineBorder2
        Me.sprSettei_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Value = "項目"
        Me.sprSettei_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Border = LineBorder3
        Me.sprSettei_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Value = "タイトル"
        Me.sprSettei_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Border = LineBorder4
        Me.sprSettei_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Value = "ﾀｲﾄﾙﾌｫﾝﾄ pt"
        Me.sprSettei_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Border = LineBorder5
        Me.sprSettei_Sheet1.Cells.Get(0, 4).CellType = TextCellType5
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 4).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 4).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 4).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Value = "内容ﾌｫﾝﾄ pt"
        Me.sprSettei_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 5).Border = LineBorder6
        Me.sprSettei_Sheet1.Cells.Get(0, 5).CellType = TextCellType6
        Me.sprSettei_Sheet1.Cells.Get(0, 5).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 5).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 5).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 5).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 5).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 5).Value = "未入力"
        Me.sprSettei_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSettei_Sheet1.ColumnHeader.Visible = False
        Me.sprSettei_Sheet1.Columns.Get(0).Width = 48.0!
        Me.sprSettei_Sheet1.Columns.Get(1).Width = 96.0!
        Me.sprSettei_Sheet1.Columns.Get(2).Width = 112.0!
        Me.sprSettei_Sheet1.Columns.Get(3).Width = 80.0!
        Me.sprSettei_Sheet1.Columns.Get(4).Width = 80.0!
        Me.sprSettei_Sheet1.Columns.Get(5).Width = 56.0!
        Me.sprSettei_Sheet1.FrozenRowCount = 1
        Me.sprSettei_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSettei_Sheet1.RowHeader.Visible = False
        Me.sprSettei_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'chkSeiHyokaUmu
        '
        Me.chkSeiHyokaUmu.AutoSize = True
        Me.chkSeiHyokaUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyokaUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyokaUmu.Location = New System.Drawing.Point(312, 121)
        Me.chkSeiHyokaUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印前後キー
        Me.chkSeiHyokaUmu.Name = "chkSeiHyokaUmu"
        Me.chkSeiHyokaUmu.Size = New System.Drawing.Size(124, 18)
        Me.chkSeiHyokaUmu.TabIndex = 40
        Me.chkSeiHyokaUmu.Text = "評価を表示する"
        Me.chkSeiHyokaUmu.UseVisualStyleBackColor = True
        Me.chkSeiHyokaUmu.ページ番号 = 3
        Me.chkSeiHyokaUmu.リアルタイム再描画 = False
        Me.chkSeiHyokaUmu.図形プロパティ = "Tokkatsu.HyokaHyoji"
        Me.chkSeiHyokaUmu.図形名 = "生活_特別活動の記録"
        '
        'chkSeiNaiyoUmu
        '
        Me.chkSeiNaiyoUmu.AutoSize = True
        Me.chkSeiNaiyoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiNaiyoUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiNaiyoUmu.Location = New System.Drawing.Point(176, 121)
        Me.chkSeiNaiyoUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印前後キー
        Me.chkSeiNaiyoUmu.Name = "chkSeiNaiyoUmu"
        Me.chkSeiNaiyoUmu.Size = New System.Drawing.Size(124, 18)
        Me.chkSeiNaiyoUmu.TabIndex = 3
        Me.chkSeiNaiyoUmu.Text = "内容を表示する"
        Me.chkSeiNaiyoUmu.UseVisualStyleBackColor = True
        Me.chkSeiNaiyoUmu.ページ番号 = 3
        Me.chkSeiNaiyoUmu.リアルタイム再描画 = False
        Me.chkSeiNaiyoUmu.図形プロパティ = "Tokkatsu.NaiyoHyoji"
        Me.chkSeiNaiyoUmu.図形名 = "生活_特別活動の記録"
        '
        'chkSeiNaiyoCentering
        '
        Me.chkSeiNaiyoCentering.AutoSize = True
        Me.chkSeiNaiyoCentering.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiNaiyoCentering.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiNaiyoCentering.Location = New System.Drawing.Point(8, 121)
        Me.chkSeiNaiyoCentering.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印前後キー
        Me.chkSeiNaiyoCentering.Name = "chkSeiNaiyoCentering"
        Me.chkSeiNaiyoCentering.Size = New System.Drawing.Size(152, 18)
        Me.chkSeiNaiyoCentering.TabIndex = 2
        Me.chkSeiNaiyoCentering.Text = "内容を中央に揃える"
        Me.chkSeiNaiyoCentering.UseVisualStyleBackColor = True
        Me.chkSeiNaiyoCentering.ページ番号 = 3
        Me.chkSeiNaiyoCentering.リアルタイム再描画 = False
        Me.chkSeiNaiyoCentering.図形プロパティ = "Tokkatsu.NaiyoTextAlign"
        Me.chkSeiNaiyoCentering.図形名 = "生活_特別活動の記録"
        '
        'tcrSeiTokkatsu
        '
        Me.tcrSeiTokkatsu.Controls.Add(Me.TabPage1)
        Me.tcrSeiTokkatsu.Controls.Add(Me.TabPage2)
        Me.tcrSeiTokkatsu.Controls.Add(Me.TabPage3)
        Me.tcrSeiTokkatsu.Controls.Add(Me.TabPage4)
        Me.tcrSeiTokkatsu.Controls.Add(Me.TabPage5)
        Me.tcrSeiTokkatsu.Controls.Add(Me.TabPage6)
        Me.tcrSeiTokkatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.tcrSeiTokkatsu.Location = New System.Drawing.Point(8, 56)
        Me.tcrSeiTokkatsu.Name = "tcrSeiTokkatsu"
        Me.tcrSeiTokkatsu.SelectedIndex = 0
        Me.tcrSeiTokkatsu.Size = New System.Drawing.Size(488, 312)
        Me.tcrSeiTokkatsu.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(480, 285)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1年"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(480, 285)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2年"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(480, 285)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3年"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(480, 285)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4年"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(480, 285)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "5年"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(480, 285)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "6年"
        '
        'chkSeiTenkaiHoko
        '
        Me.chkSeiTenkaiHoko.AutoSize = True
        Me.chkSeiTenkaiHoko.Checked = True
        Me.chkSeiTenkaiHoko.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiTenkaiHoko.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiTenkaiHoko.Location = New System.Drawing.Point(16, 376)
        Me.chkSeiTenkaiHoko.MoveType = ComControl.ComCheckBox.遷移タイプ.矢印前後キー
        Me.chkSeiTenkaiHoko.Name = "chkSeiTenkaiHoko"
        Me.chkSeiTenkaiHoko.Size = New System.Drawing.Size(96, 18)
        Me.chkSeiTenkaiHoko.TabIndex = 8
        Me.chkSeiTenkaiHoko.Text = "項目の表示"
        Me.chkSeiTenkaiHoko.UseVisualStyleBackColor = True
        Me.chkSeiTenkaiHoko.ページ番号 = 3
        Me.chkSeiTenkaiHoko.リアルタイム再描画 = False
        Me.chkSeiTenkaiHoko.図形プロパティ = "Tokkatsu.MidashiHyoji"
        Me.chkSeiTenkaiHoko.図形名 = "生活_特別活動の記録,生活_活動のようす"
        Me.chkSeiTenkaiHoko.関連コントロール1 = Me.gpbSeiTenkaiHoko
        '
        'gpbSeiTenkaiHoko
        '
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.rdbSeiTenkaiHoko2)
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.rdbSeiTenkaiHoko1)
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.lblComTenkaiHoko)
        Me.gpbSeiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiTenkaiHoko.Location = New System.Drawing.Point(8, 376)
        Me.gpbSeiTenkaiHoko.Name = "gpbSeiTenkaiHoko"
        Me.gpbSeiTenkaiHoko.Size = New System.Drawing.Size(168, 48)
        Me.gpbSeiTenkaiHoko.TabIndex = 9
        Me.gpbSeiTenkaiHoko.TabStop = False
        '
        'rdbSeiTenkaiHoko2
        '
        Me.rdbSeiTenkaiHoko2.AutoSize = True
        Me.rdbSeiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko2.Location = New System.Drawing.Point(121, 24)
        Me.rdbSeiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印前後キー
        Me.rdbSeiTenkaiHoko2.Name = "rdbSeiTenkaiHoko2"
        Me.rdbSeiTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko2.TabIndex = 1
        Me.rdbSeiTenkaiHoko2.Text = "↓"
        Me.rdbSeiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko2.ページ番号 = 3
        Me.rdbSeiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko2.図形プロパティ = "Tokkatsu.TenkaiHoko"
        Me.rdbSeiTenkaiHoko2.図形名 = "生活_特別活動の記録,生活_活動のようす"
        '
        'rdbSeiTenkaiHoko1
        '
        Me.rdbSeiTenkaiHoko1.AutoSize = True
        Me.rdbSeiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko1.Location = New System.Drawing.Point(65, 24)
        Me.rdbSeiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.矢印前後キー
        Me.rdbSeiTenkaiHoko1.Name = "rdbSeiTenkaiHoko1"
        Me.rdbSeiTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko1.TabIndex = 0
        Me.rdbSeiTenkaiHoko1.Text = "→"
        Me.rdbSeiTenkaiHoko1.TRUE値 = 1
        Me.rdbSeiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko1.ページ番号 = 3
        Me.rdbSeiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko1.図形プロパティ = "Tokkatsu.TenkaiHoko"
        Me.rdbSeiTenkaiHoko1.図形名 = "生活_特別活動の記録,生活_活動のようす"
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
        Me.txtSeiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Inside, True, GrapeCity.Win.Input.Interop.Visibility.NoSet)
        Me.txtSeiTitleFontSize.HighlightText = True
        Me.txtSeiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize.Location = New System.Drawing.Point(360, 24)
        Me.txtSeiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.矢印前後キー
        Me.txtSeiTitleFontSize.Name = "txtSeiTitleFontSize"
        Me.txtSeiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        ComThemeManager7.Enabled = False
        Me.txtSeiTitleFontSize.Spin = ComThemeManager7
        Me.txtSeiTitleFontSize.TabIndex = 1
        Me.txtSeiTitleFontSize.TagSave = True
        Me.txtSeiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.NoSet
        Me.txtSeiTitleFontSize.ページ番号 = 3
        Me.txtSeiTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize.図形プロパティ = "Tokkatsu.TitleFontSize"
        Me.txtSeiTitleFontSize.図形名 = "生活_特別活動の記録,生活_活動のようす"
        '
        'txtSeiTitle
        '
        Me.txtSeiTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.NoSet
        Me.txtSeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.NoSet, System.Drawing.Color.Empty)
        Me.txtSeiTitle.HighlightText = True
        Me.txtSeiTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle.Location = New System.Drawing.Point(64, 24)
        Me.txtSeiTitle.MaxLength = 100
        Me.txtSeiTitle.MoveType = ComControl.ComEdit.遷移タイプ.矢印前後キー
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.NoChangeBackColor = False
        Me.txtSeiTitle.ScrollBarControl = True
        Me.txtSeiTitle.ShowContextMenu = False
        Me.txtSeiTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiTitle.TabIndex = 0
        Me.txtSeiTitle.TagSave = True
        Me.txtSeiTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoSet
        Me.txtSeiTitle.ページ番号 = 3
        Me.txtSeiTitle.リアルタイム再描画 = False
        Me.txtSeiTitle.図形プロパティ = "Tokkatsu.Title"
        Me.txtSeiTitle.図形名 = "生活_特別活動の記録,生活_活動のようす"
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
        Me.btnClose.Location = New System.Drawing.Point(400, 648)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 432)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 172)
        Me.gpbSample.TabIndex = 10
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
        'F_HensyuSei4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSei4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSei4"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "特別活動の記録の編集"
        Me.gpbHensyuSei4.ResumeLayout(False)
        Me.gpbHensyuSei4.PerformLayout()
        Me.gpbComGakkiTenkaiHoko.ResumeLayout(False)
        Me.gpbComGakkiTenkaiHoko.PerformLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSeiKatsudo.ResumeLayout(False)
        CType(Me.txtSeiKatsudoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiKatsudoTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiKatsudoMojiSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiKatsudoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSeiKakari.ResumeLayout(False)
        Me.pnlSeiKakari.PerformLayout()
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcrSeiTokkatsu.ResumeLayout(False)
        Me.gpbSeiTenkaiHoko.ResumeLayout(False)
        Me.gpbSeiTenkaiHoko.PerformLayout()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSei4 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents gpbSeiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents txtSeiTitleFontSize As TsutiFontSize
    Friend WithEvents txtSeiTitle As TsutiTextString
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkSeiTenkaiHoko As TsutiCheckBox
    Friend WithEvents lblComTenkaiHoko As System.Windows.Forms.Label
    Friend WithEvents rdbSeiTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents rdbSeiTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents btnDefault As ComControl.ComButtonStandard
    Friend WithEvents chkSeiKatsudo As TsutiCheckBox
    Friend WithEvents lblSeiKatsudoBlankHyoki0 As System.Windows.Forms.Label
    Friend WithEvents chkSeiKakari As TsutiCheckBox
    Friend WithEvents pnlSeiKatsudo As System.Windows.Forms.Panel
    Friend WithEvents txtSeiKatsudoFontSize As TsutiFontSize
    Friend WithEvents txtSeiKatsudoTitleFontSize As TsutiFontSize
    Friend WithEvents txtSeiKatsudoMojiSu As TsutiMojiSu
    Friend WithEvents txtSeiKatsudoTitle As TsutiTextString
    Friend WithEvents lblSeiMojiSu As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pnlSeiKakari As System.Windows.Forms.Panel
    Friend WithEvents chkSeiHyokaUmu As TsutiCheckBox
    Friend WithEvents chkSeiNaiyoUmu As TsutiCheckBox
    Friend WithEvents chkSeiNaiyoCentering As TsutiCenteringCheckBox
    Friend WithEvents tcrSeiTokkatsu As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents sprSettei As ComSpread.ComSpread
    Friend WithEvents sprSettei_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents gpbComGakkiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents rdbComGakkiTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents rdbComGakkiTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TsutiFontSize1 As TsutiFontSize
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TsutiCheckBox1 As TsutiCheckBox
End Class
