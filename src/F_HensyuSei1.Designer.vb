Partial Class F_HensyuSei1
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin9 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim DefaultScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim DefaultScrollBarRenderer2 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim InputMap2 As FarPoint.Win.Spread.InputMap
        Dim InputMap1 As FarPoint.Win.Spread.InputMap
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
        Dim LineBorder7 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowText)
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder8 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSei1))
        Me.pnlGakusyuYosu = New System.Windows.Forms.Panel()
        Me.btnAllSet = New ComControl.ComButtonStandard()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numDefault = New TsutiFontSize()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.rdbGakkiDraw3 = New TsutiRadioButtonInt()
        Me.rdbGakkiDraw2 = New TsutiRadioButtonInt()
        Me.rdbGakkiDraw1 = New TsutiRadioButtonInt()
        Me.cmbSeiHyokaKigoGakki = New ComControl.ComClassicComboBox()
        Me.lblSeiHyokaNenkomoku = New System.Windows.Forms.Label()
        Me.txtSeiHyokaNenkomoku = New TsutiTextString()
        Me.chkSeiGakkiNow = New TsutiCheckBox()
        Me.btnCopyProperty = New ComControl.ComButtonStandard()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSeiHyokaRetsuSu = New System.Windows.Forms.GroupBox()
        Me.cmbSeiHyokaRetsuSu = New ComControl.ComClassicComboBox()
        Me.txtSeiHyokaBunC = New TsutiTextString()
        Me.txtSeiHyokaBunB = New TsutiTextString()
        Me.txtSeiHyokaBunA = New TsutiTextString()
        Me.lblHyokaretuGakki = New System.Windows.Forms.Label()
        Me.gpbSeiHyokaTextBlankHyoki = New System.Windows.Forms.GroupBox()
        Me.rdbSeiHyokaTextBlankHyoki3 = New TsutiRadioButtonInt()
        Me.rdbSeiHyokaTextBlankHyoki1 = New TsutiRadioButtonInt()
        Me.rdbSeiHyokaTextBlankHyoki2 = New TsutiRadioButtonInt()
        Me.gpbSeiRetsu2Type = New System.Windows.Forms.GroupBox()
        Me.rdbRetsu2Type2 = New TsutiRadioButtonInt()
        Me.rdbRetsu2Type1 = New TsutiRadioButtonInt()
        Me.rdbRetsu2Type0 = New TsutiRadioButtonInt()
        Me.lblHyoukaA = New System.Windows.Forms.Label()
        Me.lblHyoukaB = New System.Windows.Forms.Label()
        Me.lblHyoukaC = New System.Windows.Forms.Label()
        Me.lblSeiHyokaRetsuSu = New System.Windows.Forms.Label()
        Me.gpbSeiHyokaSetsumei = New System.Windows.Forms.GroupBox()
        Me.chkSeiHyokaSetsumeiUmu = New TsutiCheckBox()
        Me.pnlSeiHyokaSetsumei = New System.Windows.Forms.Panel()
        Me.txtSeiHyokaSetsumeiFontSize = New TsutiFontSize()
        Me.txtSeiHyokaSetsumei = New TsutiTextString()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblSetsumeiGakki = New System.Windows.Forms.Label()
        Me.gpbSeiHyokaKigo = New System.Windows.Forms.GroupBox()
        Me.txtSeiHyokaKigoC = New TsutiTextString()
        Me.txtSeiHyokaKigoB = New TsutiTextString()
        Me.txtSeiHyokaKigoA = New TsutiTextString()
        Me.txtSeiHyokaKigoFontSize = New TsutiFontSize()
        Me.txtSeiHyokaTextFontSize = New TsutiFontSize()
        Me.txtSeiHyoka = New TsutiTextString()
        Me.rdbSeiHyokaTypeBun = New TsutiRadioButtonInt()
        Me.rdbSeiHyokaTypeKigo = New TsutiRadioButtonInt()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.gpbSeiHyokaKigoBlankHyoki = New System.Windows.Forms.GroupBox()
        Me.rdbSeiHyokaKigoBlankHyoki3 = New TsutiRadioButtonInt()
        Me.rdbSeiHyokaKigoBlankHyoki1 = New TsutiRadioButtonInt()
        Me.rdbSeiHyokaKigoBlankHyoki2 = New TsutiRadioButtonInt()
        Me.lblGakFontSize1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblExcelMessage = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbl13 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnSeiEnd = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblSeiGakkiNow = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.gpbSeiHyojiKomoku = New System.Windows.Forms.GroupBox()
        Me.pnlSeiKomoku = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtSeiKomokuFontSize = New TsutiFontSize()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtSeiKomokuTitleFontSize = New TsutiFontSize()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSeiKomokuTitle = New TsutiTextString()
        Me.pnlSeiKanten = New System.Windows.Forms.Panel()
        Me.cmbKintoWari = New System.Windows.Forms.ComboBox()
        Me.chkSeiKantenCentering = New TsutiCenteringCheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSeiKantenFontSize = New TsutiFontSize()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSeiKantenTitleFontSize = New TsutiFontSize()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSeiKantenTitle = New TsutiTextString()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkSeiHyojiKomoku = New TsutiCheckBox()
        Me.pnlSeiTitleAll = New System.Windows.Forms.Panel()
        Me.chkSeiTitle = New TsutiCheckBox()
        Me.pnlSeiTitle = New System.Windows.Forms.Panel()
        Me.lblHyoGakunenKumiTitle = New System.Windows.Forms.Label()
        Me.lblHyoGakunenKumiTitleFontSizeUnit = New System.Windows.Forms.Label()
        Me.txtSeiTitleFontSize = New TsutiFontSize()
        Me.lblHyoGakunenKumiTitleFontSize = New System.Windows.Forms.Label()
        Me.txtSeiTitle = New TsutiTextString()
        Me.btnDown = New ComControl.ComButtonStandard()
        Me.btnUp = New ComControl.ComButtonStandard()
        Me.chkSeiHyokaHyoji = New TsutiCheckBox()
        Me.chkSeiKantenHyoji = New TsutiCheckBox()
        Me.sprSeikatsu = New ComSpread.ComSpread()
        Me.sprSeikatsu_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnSeiDefault = New ComControl.ComButtonStandard()
        Me.btnDefault = New ComControl.ComButtonStandard()
        Me.btnSeiExSave = New ComControl.ComButtonStandard()
        Me.pnlSeiZengaki = New System.Windows.Forms.Panel()
        Me.btnSeiZengaki = New ComControl.ComButtonStandard()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.cmbSeiGaki = New ComControl.ComClassicComboBox()
        Me.cmbSeiNen = New ComControl.ComClassicComboBox()
        Me.lblTitleSeikatsu = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        InputMap1 = New FarPoint.Win.Spread.InputMap()
        InputMap2 = New FarPoint.Win.Spread.InputMap()
        Me.pnlGakusyuYosu.SuspendLayout()
        CType(Me.numDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaNenkomoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiHyokaRetsuSu.SuspendLayout()
        CType(Me.txtSeiHyokaBunC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaBunB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaBunA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiHyokaTextBlankHyoki.SuspendLayout()
        Me.gpbSeiRetsu2Type.SuspendLayout()
        Me.gpbSeiHyokaSetsumei.SuspendLayout()
        Me.pnlSeiHyokaSetsumei.SuspendLayout()
        CType(Me.txtSeiHyokaSetsumeiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaSetsumei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiHyokaKigo.SuspendLayout()
        CType(Me.txtSeiHyokaKigoC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaKigoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaKigoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaKigoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyokaTextFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiHyoka, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiHyokaKigoBlankHyoki.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbSeiHyojiKomoku.SuspendLayout()
        Me.pnlSeiKomoku.SuspendLayout()
        CType(Me.txtSeiKomokuFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiKomokuTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiKomokuTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSeiKanten.SuspendLayout()
        CType(Me.txtSeiKantenFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiKantenTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiKantenTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSeiTitleAll.SuspendLayout()
        Me.pnlSeiTitle.SuspendLayout()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSeikatsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSeikatsu_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSeiZengaki.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGakusyuYosu
        '
        Me.pnlGakusyuYosu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlGakusyuYosu.Controls.Add(Me.btnAllSet)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label1)
        Me.pnlGakusyuYosu.Controls.Add(Me.numDefault)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label26)
        Me.pnlGakusyuYosu.Controls.Add(Me.rdbGakkiDraw3)
        Me.pnlGakusyuYosu.Controls.Add(Me.rdbGakkiDraw2)
        Me.pnlGakusyuYosu.Controls.Add(Me.rdbGakkiDraw1)
        Me.pnlGakusyuYosu.Controls.Add(Me.cmbSeiHyokaKigoGakki)
        Me.pnlGakusyuYosu.Controls.Add(Me.lblSeiHyokaNenkomoku)
        Me.pnlGakusyuYosu.Controls.Add(Me.txtSeiHyokaNenkomoku)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkSeiGakkiNow)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnCopyProperty)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnClose)
        Me.pnlGakusyuYosu.Controls.Add(Me.gpbSeiHyokaRetsuSu)
        Me.pnlGakusyuYosu.Controls.Add(Me.gpbSeiHyokaSetsumei)
        Me.pnlGakusyuYosu.Controls.Add(Me.gpbSeiHyokaKigo)
        Me.pnlGakusyuYosu.Controls.Add(Me.GroupBox1)
        Me.pnlGakusyuYosu.Controls.Add(Me.lblSeiGakkiNow)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl6)
        Me.pnlGakusyuYosu.Controls.Add(Me.gpbSeiHyojiKomoku)
        Me.pnlGakusyuYosu.Controls.Add(Me.pnlSeiTitleAll)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnDown)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnUp)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkSeiHyokaHyoji)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkSeiKantenHyoji)
        Me.pnlGakusyuYosu.Controls.Add(Me.sprSeikatsu)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSeiDefault)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnDefault)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSeiExSave)
        Me.pnlGakusyuYosu.Controls.Add(Me.pnlSeiZengaki)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label3)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl3)
        Me.pnlGakusyuYosu.Controls.Add(Me.cmbSeiGaki)
        Me.pnlGakusyuYosu.Controls.Add(Me.cmbSeiNen)
        Me.pnlGakusyuYosu.Controls.Add(Me.lblTitleSeikatsu)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl1)
        Me.pnlGakusyuYosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlGakusyuYosu.Location = New System.Drawing.Point(8, 4)
        Me.pnlGakusyuYosu.Name = "pnlGakusyuYosu"
        Me.pnlGakusyuYosu.Size = New System.Drawing.Size(1022, 692)
        Me.pnlGakusyuYosu.TabIndex = 0
        '
        'btnAllSet
        '
        Me.btnAllSet.Location = New System.Drawing.Point(611, 429)
        Me.btnAllSet.Name = "btnAllSet"
        Me.btnAllSet.Size = New System.Drawing.Size(85, 26)
        Me.btnAllSet.TabIndex = 87
        Me.btnAllSet.Text = "一括設定"
        Me.btnAllSet.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(586, 433)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 20)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "pt"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numDefault
        '
        Me.numDefault.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.numDefault.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.numDefault.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.numDefault.HighlightText = True
        Me.numDefault.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numDefault.Location = New System.Drawing.Point(554, 433)
        Me.numDefault.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numDefault.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDefault.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.numDefault.Name = "numDefault"
        Me.numDefault.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numDefault.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.numDefault.Spin = Spin1
        Me.numDefault.TabIndex = 84
        Me.numDefault.TagSave = True
        Me.numDefault.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.numDefault.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.numDefault.ページ番号 = 3
        Me.numDefault.リアルタイム再描画 = False
        Me.numDefault.図形プロパティ = "SeikatsuYosu.DetailKihon.KomokuFontSize"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(490, 433)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 20)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "内容ﾌｫﾝﾄ"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbGakkiDraw3
        '
        Me.rdbGakkiDraw3.AutoSize = True
        Me.rdbGakkiDraw3.Location = New System.Drawing.Point(904, 592)
        Me.rdbGakkiDraw3.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbGakkiDraw3.Name = "rdbGakkiDraw3"
        Me.rdbGakkiDraw3.Size = New System.Drawing.Size(123, 18)
        Me.rdbGakkiDraw3.TabIndex = 81
        Me.rdbGakkiDraw3.TabStop = True
        Me.rdbGakkiDraw3.Text = "１学期を分ける"
        Me.rdbGakkiDraw3.UseVisualStyleBackColor = True
        '
        'rdbGakkiDraw2
        '
        Me.rdbGakkiDraw2.AutoSize = True
        Me.rdbGakkiDraw2.Location = New System.Drawing.Point(798, 592)
        Me.rdbGakkiDraw2.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbGakkiDraw2.Name = "rdbGakkiDraw2"
        Me.rdbGakkiDraw2.Size = New System.Drawing.Size(109, 18)
        Me.rdbGakkiDraw2.TabIndex = 82
        Me.rdbGakkiDraw2.TabStop = True
        Me.rdbGakkiDraw2.Text = "該当学期まで"
        Me.rdbGakkiDraw2.UseVisualStyleBackColor = True
        '
        'rdbGakkiDraw1
        '
        Me.rdbGakkiDraw1.AutoSize = True
        Me.rdbGakkiDraw1.Location = New System.Drawing.Point(735, 592)
        Me.rdbGakkiDraw1.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbGakkiDraw1.Name = "rdbGakkiDraw1"
        Me.rdbGakkiDraw1.Size = New System.Drawing.Size(67, 18)
        Me.rdbGakkiDraw1.TabIndex = 83
        Me.rdbGakkiDraw1.TabStop = True
        Me.rdbGakkiDraw1.Text = "全学期"
        Me.rdbGakkiDraw1.UseVisualStyleBackColor = True
        '
        'cmbSeiHyokaKigoGakki
        '
        Me.cmbSeiHyokaKigoGakki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeiHyokaKigoGakki.FirstBrank = False
        Me.cmbSeiHyokaKigoGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbSeiHyokaKigoGakki.FormattingEnabled = True
        Me.cmbSeiHyokaKigoGakki.IntegralHeight = False
        Me.cmbSeiHyokaKigoGakki.Location = New System.Drawing.Point(897, 40)
        Me.cmbSeiHyokaKigoGakki.MoveType = ComControl.ComClassicComboBox.遷移タイプ.SirDS関数
        Me.cmbSeiHyokaKigoGakki.Name = "cmbSeiHyokaKigoGakki"
        Me.cmbSeiHyokaKigoGakki.Size = New System.Drawing.Size(80, 21)
        Me.cmbSeiHyokaKigoGakki.TabIndex = 0
        Me.cmbSeiHyokaKigoGakki.Value = ""
        '
        'lblSeiHyokaNenkomoku
        '
        Me.lblSeiHyokaNenkomoku.AutoSize = True
        Me.lblSeiHyokaNenkomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSeiHyokaNenkomoku.Location = New System.Drawing.Point(28, 431)
        Me.lblSeiHyokaNenkomoku.Name = "lblSeiHyokaNenkomoku"
        Me.lblSeiHyokaNenkomoku.Size = New System.Drawing.Size(105, 14)
        Me.lblSeiHyokaNenkomoku.TabIndex = 80
        Me.lblSeiHyokaNenkomoku.Text = "年間評価項目名"
        '
        'txtSeiHyokaNenkomoku
        '
        Me.txtSeiHyokaNenkomoku.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaNenkomoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaNenkomoku.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaNenkomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaNenkomoku.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaNenkomoku.HighlightText = True
        Me.txtSeiHyokaNenkomoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaNenkomoku.Location = New System.Drawing.Point(136, 429)
        Me.txtSeiHyokaNenkomoku.MaxLength = 100
        Me.txtSeiHyokaNenkomoku.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaNenkomoku.Name = "txtSeiHyokaNenkomoku"
        Me.txtSeiHyokaNenkomoku.NoChangeBackColor = False
        Me.txtSeiHyokaNenkomoku.ScrollBarControl = True
        Me.txtSeiHyokaNenkomoku.ShowContextMenu = False
        Me.txtSeiHyokaNenkomoku.Size = New System.Drawing.Size(134, 20)
        Me.txtSeiHyokaNenkomoku.TabIndex = 79
        Me.txtSeiHyokaNenkomoku.TagSave = True
        Me.txtSeiHyokaNenkomoku.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaNenkomoku.WordWrap = False
        Me.txtSeiHyokaNenkomoku.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaNenkomoku.ページ番号 = 3
        Me.txtSeiHyokaNenkomoku.リアルタイム再描画 = False
        Me.txtSeiHyokaNenkomoku.図形プロパティ = "SeikatsuYosu.NenkanGakiMei"
        Me.txtSeiHyokaNenkomoku.図形名 = "生活_学校生活のようす"
        '
        'chkSeiGakkiNow
        '
        Me.chkSeiGakkiNow.AutoSize = True
        Me.chkSeiGakkiNow.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiGakkiNow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiGakkiNow.Location = New System.Drawing.Point(744, 592)
        Me.chkSeiGakkiNow.MoveType = ComControl.ComCheckBox.遷移タイプ.SirDS関数
        Me.chkSeiGakkiNow.Name = "chkSeiGakkiNow"
        Me.chkSeiGakkiNow.Size = New System.Drawing.Size(180, 18)
        Me.chkSeiGakkiNow.TabIndex = 16
        Me.chkSeiGakkiNow.Text = "該当学期まで表示する。"
        Me.chkSeiGakkiNow.UseVisualStyleBackColor = True
        Me.chkSeiGakkiNow.ページ番号 = 3
        Me.chkSeiGakkiNow.リアルタイム再描画 = False
        Me.chkSeiGakkiNow.図形プロパティ = "SeikatsuYosu.HeaderKihon.GakkiNowFlg"
        Me.chkSeiGakkiNow.図形名 = "生活_学校生活のようす"
        '
        'btnCopyProperty
        '
        Me.btnCopyProperty.BackColor = System.Drawing.SystemColors.Control
        Me.btnCopyProperty.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCopyProperty.Location = New System.Drawing.Point(842, 15)
        Me.btnCopyProperty.Name = "btnCopyProperty"
        Me.btnCopyProperty.Size = New System.Drawing.Size(151, 24)
        Me.btnCopyProperty.TabIndex = 17
        Me.btnCopyProperty.Text = "前学期を貼付け"
        Me.btnCopyProperty.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(888, 662)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSeiHyokaRetsuSu
        '
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.cmbSeiHyokaRetsuSu)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.txtSeiHyokaBunC)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.txtSeiHyokaBunB)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.txtSeiHyokaBunA)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.lblHyokaretuGakki)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.gpbSeiHyokaTextBlankHyoki)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.gpbSeiRetsu2Type)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.lblHyoukaA)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.lblHyoukaB)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.lblHyoukaC)
        Me.gpbSeiHyokaRetsuSu.Controls.Add(Me.lblSeiHyokaRetsuSu)
        Me.gpbSeiHyokaRetsuSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiHyokaRetsuSu.Location = New System.Drawing.Point(748, 233)
        Me.gpbSeiHyokaRetsuSu.Name = "gpbSeiHyokaRetsuSu"
        Me.gpbSeiHyokaRetsuSu.Size = New System.Drawing.Size(248, 224)
        Me.gpbSeiHyokaRetsuSu.TabIndex = 14
        Me.gpbSeiHyokaRetsuSu.TabStop = False
        Me.gpbSeiHyokaRetsuSu.Text = "評価列の設定"
        '
        'cmbSeiHyokaRetsuSu
        '
        Me.cmbSeiHyokaRetsuSu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeiHyokaRetsuSu.FirstBrank = False
        Me.cmbSeiHyokaRetsuSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbSeiHyokaRetsuSu.FormattingEnabled = True
        Me.cmbSeiHyokaRetsuSu.IntegralHeight = False
        Me.cmbSeiHyokaRetsuSu.Location = New System.Drawing.Point(8, 24)
        Me.cmbSeiHyokaRetsuSu.MoveType = ComControl.ComClassicComboBox.遷移タイプ.SirDS関数
        Me.cmbSeiHyokaRetsuSu.Name = "cmbSeiHyokaRetsuSu"
        Me.cmbSeiHyokaRetsuSu.Size = New System.Drawing.Size(40, 21)
        Me.cmbSeiHyokaRetsuSu.TabIndex = 1
        Me.cmbSeiHyokaRetsuSu.Value = ""
        '
        'txtSeiHyokaBunC
        '
        Me.txtSeiHyokaBunC.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaBunC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaBunC.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaBunC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaBunC.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaBunC.HighlightText = True
        Me.txtSeiHyokaBunC.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaBunC.Location = New System.Drawing.Point(72, 96)
        Me.txtSeiHyokaBunC.MaxLength = 100
        Me.txtSeiHyokaBunC.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaBunC.Name = "txtSeiHyokaBunC"
        Me.txtSeiHyokaBunC.NoChangeBackColor = False
        Me.txtSeiHyokaBunC.ScrollBarControl = True
        Me.txtSeiHyokaBunC.ShowContextMenu = False
        Me.txtSeiHyokaBunC.Size = New System.Drawing.Size(112, 20)
        Me.txtSeiHyokaBunC.TabIndex = 7
        Me.txtSeiHyokaBunC.TagSave = True
        Me.txtSeiHyokaBunC.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaBunC.WordWrap = False
        Me.txtSeiHyokaBunC.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaBunC.ページ番号 = 3
        Me.txtSeiHyokaBunC.リアルタイム再描画 = False
        Me.txtSeiHyokaBunC.図形プロパティ = "SeikatsuYosu.HyokaText1"
        Me.txtSeiHyokaBunC.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyokaBunB
        '
        Me.txtSeiHyokaBunB.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaBunB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaBunB.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaBunB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaBunB.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaBunB.HighlightText = True
        Me.txtSeiHyokaBunB.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaBunB.Location = New System.Drawing.Point(72, 72)
        Me.txtSeiHyokaBunB.MaxLength = 100
        Me.txtSeiHyokaBunB.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaBunB.Name = "txtSeiHyokaBunB"
        Me.txtSeiHyokaBunB.NoChangeBackColor = False
        Me.txtSeiHyokaBunB.ScrollBarControl = True
        Me.txtSeiHyokaBunB.ShowContextMenu = False
        Me.txtSeiHyokaBunB.Size = New System.Drawing.Size(112, 20)
        Me.txtSeiHyokaBunB.TabIndex = 6
        Me.txtSeiHyokaBunB.TagSave = True
        Me.txtSeiHyokaBunB.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaBunB.WordWrap = False
        Me.txtSeiHyokaBunB.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaBunB.ページ番号 = 3
        Me.txtSeiHyokaBunB.リアルタイム再描画 = False
        Me.txtSeiHyokaBunB.図形プロパティ = "SeikatsuYosu.HyokaText2"
        Me.txtSeiHyokaBunB.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyokaBunA
        '
        Me.txtSeiHyokaBunA.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaBunA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaBunA.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaBunA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaBunA.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaBunA.HighlightText = True
        Me.txtSeiHyokaBunA.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaBunA.Location = New System.Drawing.Point(72, 48)
        Me.txtSeiHyokaBunA.MaxLength = 100
        Me.txtSeiHyokaBunA.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaBunA.Name = "txtSeiHyokaBunA"
        Me.txtSeiHyokaBunA.NoChangeBackColor = False
        Me.txtSeiHyokaBunA.ScrollBarControl = True
        Me.txtSeiHyokaBunA.ShowContextMenu = False
        Me.txtSeiHyokaBunA.Size = New System.Drawing.Size(112, 20)
        Me.txtSeiHyokaBunA.TabIndex = 5
        Me.txtSeiHyokaBunA.TagSave = True
        Me.txtSeiHyokaBunA.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaBunA.WordWrap = False
        Me.txtSeiHyokaBunA.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaBunA.ページ番号 = 3
        Me.txtSeiHyokaBunA.リアルタイム再描画 = False
        Me.txtSeiHyokaBunA.図形プロパティ = "SeikatsuYosu.HyokaText3"
        Me.txtSeiHyokaBunA.図形名 = "生活_学校生活のようす"
        '
        'lblHyokaretuGakki
        '
        Me.lblHyokaretuGakki.AutoSize = True
        Me.lblHyokaretuGakki.Location = New System.Drawing.Point(100, 1)
        Me.lblHyokaretuGakki.Name = "lblHyokaretuGakki"
        Me.lblHyokaretuGakki.Size = New System.Drawing.Size(56, 14)
        Me.lblHyokaretuGakki.TabIndex = 149
        Me.lblHyokaretuGakki.Text = "(1学期)"
        Me.lblHyokaretuGakki.Visible = False
        '
        'gpbSeiHyokaTextBlankHyoki
        '
        Me.gpbSeiHyokaTextBlankHyoki.Controls.Add(Me.rdbSeiHyokaTextBlankHyoki3)
        Me.gpbSeiHyokaTextBlankHyoki.Controls.Add(Me.rdbSeiHyokaTextBlankHyoki1)
        Me.gpbSeiHyokaTextBlankHyoki.Controls.Add(Me.rdbSeiHyokaTextBlankHyoki2)
        Me.gpbSeiHyokaTextBlankHyoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.gpbSeiHyokaTextBlankHyoki.Location = New System.Drawing.Point(8, 184)
        Me.gpbSeiHyokaTextBlankHyoki.Name = "gpbSeiHyokaTextBlankHyoki"
        Me.gpbSeiHyokaTextBlankHyoki.Size = New System.Drawing.Size(232, 36)
        Me.gpbSeiHyokaTextBlankHyoki.TabIndex = 9
        Me.gpbSeiHyokaTextBlankHyoki.TabStop = False
        Me.gpbSeiHyokaTextBlankHyoki.Text = "未入力の設定"
        '
        'rdbSeiHyokaTextBlankHyoki3
        '
        Me.rdbSeiHyokaTextBlankHyoki3.AutoSize = True
        Me.rdbSeiHyokaTextBlankHyoki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbSeiHyokaTextBlankHyoki3.Location = New System.Drawing.Point(128, 16)
        Me.rdbSeiHyokaTextBlankHyoki3.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaTextBlankHyoki3.Name = "rdbSeiHyokaTextBlankHyoki3"
        Me.rdbSeiHyokaTextBlankHyoki3.Size = New System.Drawing.Size(95, 16)
        Me.rdbSeiHyokaTextBlankHyoki3.TabIndex = 2
        Me.rdbSeiHyokaTextBlankHyoki3.Text = "－(ハイフン)"
        Me.rdbSeiHyokaTextBlankHyoki3.TRUE値 = 4
        Me.rdbSeiHyokaTextBlankHyoki3.UseVisualStyleBackColor = True
        Me.rdbSeiHyokaTextBlankHyoki3.ページ番号 = 3
        Me.rdbSeiHyokaTextBlankHyoki3.リアルタイム再描画 = False
        Me.rdbSeiHyokaTextBlankHyoki3.図形プロパティ = "SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaText"
        Me.rdbSeiHyokaTextBlankHyoki3.図形名 = "生活_学校生活のようす"
        '
        'rdbSeiHyokaTextBlankHyoki1
        '
        Me.rdbSeiHyokaTextBlankHyoki1.AutoSize = True
        Me.rdbSeiHyokaTextBlankHyoki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbSeiHyokaTextBlankHyoki1.Location = New System.Drawing.Point(8, 16)
        Me.rdbSeiHyokaTextBlankHyoki1.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaTextBlankHyoki1.Name = "rdbSeiHyokaTextBlankHyoki1"
        Me.rdbSeiHyokaTextBlankHyoki1.Size = New System.Drawing.Size(47, 16)
        Me.rdbSeiHyokaTextBlankHyoki1.TabIndex = 0
        Me.rdbSeiHyokaTextBlankHyoki1.Text = "空欄"
        Me.rdbSeiHyokaTextBlankHyoki1.TRUE値 = 2
        Me.rdbSeiHyokaTextBlankHyoki1.UseVisualStyleBackColor = True
        Me.rdbSeiHyokaTextBlankHyoki1.ページ番号 = 3
        Me.rdbSeiHyokaTextBlankHyoki1.リアルタイム再描画 = False
        Me.rdbSeiHyokaTextBlankHyoki1.図形プロパティ = "SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaText"
        Me.rdbSeiHyokaTextBlankHyoki1.図形名 = "生活_学校生活のようす"
        '
        'rdbSeiHyokaTextBlankHyoki2
        '
        Me.rdbSeiHyokaTextBlankHyoki2.AutoSize = True
        Me.rdbSeiHyokaTextBlankHyoki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbSeiHyokaTextBlankHyoki2.Location = New System.Drawing.Point(56, 16)
        Me.rdbSeiHyokaTextBlankHyoki2.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaTextBlankHyoki2.Name = "rdbSeiHyokaTextBlankHyoki2"
        Me.rdbSeiHyokaTextBlankHyoki2.Size = New System.Drawing.Size(71, 16)
        Me.rdbSeiHyokaTextBlankHyoki2.TabIndex = 1
        Me.rdbSeiHyokaTextBlankHyoki2.Text = "／(斜線)"
        Me.rdbSeiHyokaTextBlankHyoki2.TRUE値 = 3
        Me.rdbSeiHyokaTextBlankHyoki2.UseVisualStyleBackColor = True
        Me.rdbSeiHyokaTextBlankHyoki2.ページ番号 = 3
        Me.rdbSeiHyokaTextBlankHyoki2.リアルタイム再描画 = False
        Me.rdbSeiHyokaTextBlankHyoki2.図形プロパティ = "SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaText"
        Me.rdbSeiHyokaTextBlankHyoki2.図形名 = "生活_学校生活のようす"
        '
        'gpbSeiRetsu2Type
        '
        Me.gpbSeiRetsu2Type.Controls.Add(Me.rdbRetsu2Type2)
        Me.gpbSeiRetsu2Type.Controls.Add(Me.rdbRetsu2Type1)
        Me.gpbSeiRetsu2Type.Controls.Add(Me.rdbRetsu2Type0)
        Me.gpbSeiRetsu2Type.Location = New System.Drawing.Point(8, 116)
        Me.gpbSeiRetsu2Type.Name = "gpbSeiRetsu2Type"
        Me.gpbSeiRetsu2Type.Size = New System.Drawing.Size(232, 64)
        Me.gpbSeiRetsu2Type.TabIndex = 8
        Me.gpbSeiRetsu2Type.TabStop = False
        '
        'rdbRetsu2Type2
        '
        Me.rdbRetsu2Type2.AutoSize = True
        Me.rdbRetsu2Type2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbRetsu2Type2.Location = New System.Drawing.Point(8, 40)
        Me.rdbRetsu2Type2.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbRetsu2Type2.Name = "rdbRetsu2Type2"
        Me.rdbRetsu2Type2.Size = New System.Drawing.Size(207, 18)
        Me.rdbRetsu2Type2.TabIndex = 2
        Me.rdbRetsu2Type2.Text = "１列目がＡとＢ、２列目がＣ"
        Me.rdbRetsu2Type2.TRUE値 = 2
        Me.rdbRetsu2Type2.UseVisualStyleBackColor = True
        Me.rdbRetsu2Type2.ページ番号 = 3
        Me.rdbRetsu2Type2.リアルタイム再描画 = False
        Me.rdbRetsu2Type2.図形プロパティ = "SeikatsuYosu.Retsu2Type"
        Me.rdbRetsu2Type2.図形名 = "生活_学校生活のようす"
        '
        'rdbRetsu2Type1
        '
        Me.rdbRetsu2Type1.AutoSize = True
        Me.rdbRetsu2Type1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbRetsu2Type1.Location = New System.Drawing.Point(8, 16)
        Me.rdbRetsu2Type1.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbRetsu2Type1.Name = "rdbRetsu2Type1"
        Me.rdbRetsu2Type1.Size = New System.Drawing.Size(207, 18)
        Me.rdbRetsu2Type1.TabIndex = 1
        Me.rdbRetsu2Type1.Text = "１列目がＡ、２列目がＢとＣ"
        Me.rdbRetsu2Type1.TRUE値 = 1
        Me.rdbRetsu2Type1.UseVisualStyleBackColor = True
        Me.rdbRetsu2Type1.ページ番号 = 3
        Me.rdbRetsu2Type1.リアルタイム再描画 = False
        Me.rdbRetsu2Type1.図形プロパティ = "SeikatsuYosu.Retsu2Type"
        Me.rdbRetsu2Type1.図形名 = "生活_学校生活のようす"
        '
        'rdbRetsu2Type0
        '
        Me.rdbRetsu2Type0.AutoSize = True
        Me.rdbRetsu2Type0.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbRetsu2Type0.Location = New System.Drawing.Point(8, 16)
        Me.rdbRetsu2Type0.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbRetsu2Type0.Name = "rdbRetsu2Type0"
        Me.rdbRetsu2Type0.Size = New System.Drawing.Size(263, 18)
        Me.rdbRetsu2Type0.TabIndex = 0
        Me.rdbRetsu2Type0.Text = "１列目がＡ、２列目がＢ、３列目がＣ"
        Me.rdbRetsu2Type0.UseVisualStyleBackColor = True
        Me.rdbRetsu2Type0.Visible = False
        '
        'lblHyoukaA
        '
        Me.lblHyoukaA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyoukaA.Location = New System.Drawing.Point(8, 48)
        Me.lblHyoukaA.Name = "lblHyoukaA"
        Me.lblHyoukaA.Size = New System.Drawing.Size(64, 20)
        Me.lblHyoukaA.TabIndex = 3
        Me.lblHyoukaA.Text = "　　Ａ="
        Me.lblHyoukaA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHyoukaB
        '
        Me.lblHyoukaB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyoukaB.Location = New System.Drawing.Point(8, 72)
        Me.lblHyoukaB.Name = "lblHyoukaB"
        Me.lblHyoukaB.Size = New System.Drawing.Size(64, 20)
        Me.lblHyoukaB.TabIndex = 5
        Me.lblHyoukaB.Text = "ＢとＣ="
        Me.lblHyoukaB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHyoukaC
        '
        Me.lblHyoukaC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyoukaC.Location = New System.Drawing.Point(8, 96)
        Me.lblHyoukaC.Name = "lblHyoukaC"
        Me.lblHyoukaC.Size = New System.Drawing.Size(64, 20)
        Me.lblHyoukaC.TabIndex = 7
        Me.lblHyoukaC.Text = "　　Ｃ="
        Me.lblHyoukaC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiHyokaRetsuSu
        '
        Me.lblSeiHyokaRetsuSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSeiHyokaRetsuSu.Location = New System.Drawing.Point(48, 24)
        Me.lblSeiHyokaRetsuSu.Name = "lblSeiHyokaRetsuSu"
        Me.lblSeiHyokaRetsuSu.Size = New System.Drawing.Size(64, 20)
        Me.lblSeiHyokaRetsuSu.TabIndex = 2
        Me.lblSeiHyokaRetsuSu.Text = "列評価"
        Me.lblSeiHyokaRetsuSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbSeiHyokaSetsumei
        '
        Me.gpbSeiHyokaSetsumei.Controls.Add(Me.chkSeiHyokaSetsumeiUmu)
        Me.gpbSeiHyokaSetsumei.Controls.Add(Me.lblSetsumeiGakki)
        Me.gpbSeiHyokaSetsumei.Controls.Add(Me.pnlSeiHyokaSetsumei)
        Me.gpbSeiHyokaSetsumei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiHyokaSetsumei.Location = New System.Drawing.Point(750, 463)
        Me.gpbSeiHyokaSetsumei.Name = "gpbSeiHyokaSetsumei"
        Me.gpbSeiHyokaSetsumei.Size = New System.Drawing.Size(248, 125)
        Me.gpbSeiHyokaSetsumei.TabIndex = 15
        Me.gpbSeiHyokaSetsumei.TabStop = False
        Me.gpbSeiHyokaSetsumei.Text = "評価の説明"
        '
        'chkSeiHyokaSetsumeiUmu
        '
        Me.chkSeiHyokaSetsumeiUmu.AutoSize = True
        Me.chkSeiHyokaSetsumeiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyokaSetsumeiUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyokaSetsumeiUmu.Location = New System.Drawing.Point(8, 24)
        Me.chkSeiHyokaSetsumeiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.SirDS関数
        Me.chkSeiHyokaSetsumeiUmu.Name = "chkSeiHyokaSetsumeiUmu"
        Me.chkSeiHyokaSetsumeiUmu.Size = New System.Drawing.Size(82, 18)
        Me.chkSeiHyokaSetsumeiUmu.TabIndex = 0
        Me.chkSeiHyokaSetsumeiUmu.Text = "表示する"
        Me.chkSeiHyokaSetsumeiUmu.UseVisualStyleBackColor = True
        Me.chkSeiHyokaSetsumeiUmu.ページ番号 = 3
        Me.chkSeiHyokaSetsumeiUmu.リアルタイム再描画 = False
        Me.chkSeiHyokaSetsumeiUmu.図形プロパティ = "SeikatsuYosu.HyokaSetsumeiUmu"
        Me.chkSeiHyokaSetsumeiUmu.図形名 = "生活_学校生活のようす"
        Me.chkSeiHyokaSetsumeiUmu.関連コントロール1 = Me.pnlSeiHyokaSetsumei
        '
        'pnlSeiHyokaSetsumei
        '
        Me.pnlSeiHyokaSetsumei.Controls.Add(Me.txtSeiHyokaSetsumeiFontSize)
        Me.pnlSeiHyokaSetsumei.Controls.Add(Me.txtSeiHyokaSetsumei)
        Me.pnlSeiHyokaSetsumei.Controls.Add(Me.Label16)
        Me.pnlSeiHyokaSetsumei.Controls.Add(Me.Label64)
        Me.pnlSeiHyokaSetsumei.Location = New System.Drawing.Point(8, 48)
        Me.pnlSeiHyokaSetsumei.Name = "pnlSeiHyokaSetsumei"
        Me.pnlSeiHyokaSetsumei.Size = New System.Drawing.Size(232, 72)
        Me.pnlSeiHyokaSetsumei.TabIndex = 1
        '
        'txtSeiHyokaSetsumeiFontSize
        '
        Me.txtSeiHyokaSetsumeiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaSetsumeiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiHyokaSetsumeiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiHyokaSetsumeiFontSize.HighlightText = True
        Me.txtSeiHyokaSetsumeiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiHyokaSetsumeiFontSize.Location = New System.Drawing.Point(176, 50)
        Me.txtSeiHyokaSetsumeiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiHyokaSetsumeiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiHyokaSetsumeiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiHyokaSetsumeiFontSize.Name = "txtSeiHyokaSetsumeiFontSize"
        Me.txtSeiHyokaSetsumeiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiHyokaSetsumeiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtSeiHyokaSetsumeiFontSize.Spin = Spin2
        Me.txtSeiHyokaSetsumeiFontSize.TabIndex = 1
        Me.txtSeiHyokaSetsumeiFontSize.TagSave = True
        Me.txtSeiHyokaSetsumeiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiHyokaSetsumeiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiHyokaSetsumeiFontSize.ページ番号 = 3
        Me.txtSeiHyokaSetsumeiFontSize.リアルタイム再描画 = False
        Me.txtSeiHyokaSetsumeiFontSize.図形プロパティ = "SeikatsuYosu.HyokaSetsumeiFontSize"
        Me.txtSeiHyokaSetsumeiFontSize.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyokaSetsumei
        '
        Me.txtSeiHyokaSetsumei.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaSetsumei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaSetsumei.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaSetsumei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaSetsumei.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaSetsumei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaSetsumei.Location = New System.Drawing.Point(0, 0)
        Me.txtSeiHyokaSetsumei.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaSetsumei.Multiline = True
        Me.txtSeiHyokaSetsumei.Name = "txtSeiHyokaSetsumei"
        Me.txtSeiHyokaSetsumei.NoChangeBackColor = False
        Me.txtSeiHyokaSetsumei.ScrollBarControl = True
        Me.txtSeiHyokaSetsumei.ShowContextMenu = False
        Me.txtSeiHyokaSetsumei.Size = New System.Drawing.Size(232, 48)
        Me.txtSeiHyokaSetsumei.TabIndex = 0
        Me.txtSeiHyokaSetsumei.TagSave = True
        Me.txtSeiHyokaSetsumei.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaSetsumei.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaSetsumei.ページ番号 = 3
        Me.txtSeiHyokaSetsumei.リアルタイム再描画 = False
        Me.txtSeiHyokaSetsumei.図形プロパティ = "SeikatsuYosu.HyokaSetsumei"
        Me.txtSeiHyokaSetsumei.図形名 = "生活_学校生活のようす"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(208, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 20)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "pt"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(112, 50)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 20)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSetsumeiGakki
        '
        Me.lblSetsumeiGakki.AutoSize = True
        Me.lblSetsumeiGakki.Location = New System.Drawing.Point(81, 0)
        Me.lblSetsumeiGakki.Name = "lblSetsumeiGakki"
        Me.lblSetsumeiGakki.Size = New System.Drawing.Size(56, 14)
        Me.lblSetsumeiGakki.TabIndex = 148
        Me.lblSetsumeiGakki.Text = "(1学期)"
        Me.lblSetsumeiGakki.Visible = False
        '
        'gpbSeiHyokaKigo
        '
        Me.gpbSeiHyokaKigo.Controls.Add(Me.txtSeiHyokaKigoC)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.txtSeiHyokaKigoB)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.txtSeiHyokaKigoA)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.txtSeiHyokaKigoFontSize)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.txtSeiHyokaTextFontSize)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.txtSeiHyoka)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.rdbSeiHyokaTypeBun)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.rdbSeiHyokaTypeKigo)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.Label2)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.gpbSeiHyokaKigoBlankHyoki)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.lblGakFontSize1)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.Label4)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.Label7)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.Label8)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.Label9)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.Label17)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.Label18)
        Me.gpbSeiHyokaKigo.Controls.Add(Me.lblExcelMessage)
        Me.gpbSeiHyokaKigo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiHyokaKigo.Location = New System.Drawing.Point(750, 6)
        Me.gpbSeiHyokaKigo.Name = "gpbSeiHyokaKigo"
        Me.gpbSeiHyokaKigo.Size = New System.Drawing.Size(248, 221)
        Me.gpbSeiHyokaKigo.TabIndex = 13
        Me.gpbSeiHyokaKigo.TabStop = False
        Me.gpbSeiHyokaKigo.Text = "評価の記号"
        '
        'txtSeiHyokaKigoC
        '
        Me.txtSeiHyokaKigoC.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaKigoC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaKigoC.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaKigoC.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaKigoC.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaKigoC.HighlightText = True
        Me.txtSeiHyokaKigoC.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaKigoC.Location = New System.Drawing.Point(208, 133)
        Me.txtSeiHyokaKigoC.MaxLength = 2
        Me.txtSeiHyokaKigoC.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaKigoC.Name = "txtSeiHyokaKigoC"
        Me.txtSeiHyokaKigoC.NoChangeBackColor = False
        Me.txtSeiHyokaKigoC.ScrollBarControl = True
        Me.txtSeiHyokaKigoC.ShowContextMenu = False
        Me.txtSeiHyokaKigoC.Size = New System.Drawing.Size(32, 20)
        Me.txtSeiHyokaKigoC.TabIndex = 8
        Me.txtSeiHyokaKigoC.TagSave = True
        Me.txtSeiHyokaKigoC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSeiHyokaKigoC.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txtSeiHyokaKigoC.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaKigoC.WordWrap = False
        Me.txtSeiHyokaKigoC.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaKigoC.ページ番号 = 3
        Me.txtSeiHyokaKigoC.リアルタイム再描画 = False
        Me.txtSeiHyokaKigoC.図形プロパティ = "SeikatsuYosu.HyokaKigo1"
        Me.txtSeiHyokaKigoC.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyokaKigoB
        '
        Me.txtSeiHyokaKigoB.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaKigoB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaKigoB.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaKigoB.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaKigoB.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaKigoB.HighlightText = True
        Me.txtSeiHyokaKigoB.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaKigoB.Location = New System.Drawing.Point(128, 133)
        Me.txtSeiHyokaKigoB.MaxLength = 2
        Me.txtSeiHyokaKigoB.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaKigoB.Name = "txtSeiHyokaKigoB"
        Me.txtSeiHyokaKigoB.NoChangeBackColor = False
        Me.txtSeiHyokaKigoB.ScrollBarControl = True
        Me.txtSeiHyokaKigoB.ShowContextMenu = False
        Me.txtSeiHyokaKigoB.Size = New System.Drawing.Size(32, 20)
        Me.txtSeiHyokaKigoB.TabIndex = 7
        Me.txtSeiHyokaKigoB.TagSave = True
        Me.txtSeiHyokaKigoB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSeiHyokaKigoB.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txtSeiHyokaKigoB.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaKigoB.WordWrap = False
        Me.txtSeiHyokaKigoB.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaKigoB.ページ番号 = 3
        Me.txtSeiHyokaKigoB.リアルタイム再描画 = False
        Me.txtSeiHyokaKigoB.図形プロパティ = "SeikatsuYosu.HyokaKigo2"
        Me.txtSeiHyokaKigoB.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyokaKigoA
        '
        Me.txtSeiHyokaKigoA.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaKigoA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyokaKigoA.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyokaKigoA.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyokaKigoA.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyokaKigoA.HighlightText = True
        Me.txtSeiHyokaKigoA.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyokaKigoA.Location = New System.Drawing.Point(48, 133)
        Me.txtSeiHyokaKigoA.MaxLength = 2
        Me.txtSeiHyokaKigoA.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyokaKigoA.Name = "txtSeiHyokaKigoA"
        Me.txtSeiHyokaKigoA.NoChangeBackColor = False
        Me.txtSeiHyokaKigoA.ScrollBarControl = True
        Me.txtSeiHyokaKigoA.ShowContextMenu = False
        Me.txtSeiHyokaKigoA.Size = New System.Drawing.Size(32, 20)
        Me.txtSeiHyokaKigoA.TabIndex = 6
        Me.txtSeiHyokaKigoA.TagSave = True
        Me.txtSeiHyokaKigoA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSeiHyokaKigoA.TextHAlign = GrapeCity.Win.Input.Interop.AlignHorizontal.Center
        Me.txtSeiHyokaKigoA.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyokaKigoA.WordWrap = False
        Me.txtSeiHyokaKigoA.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyokaKigoA.ページ番号 = 3
        Me.txtSeiHyokaKigoA.リアルタイム再描画 = False
        Me.txtSeiHyokaKigoA.図形プロパティ = "SeikatsuYosu.HyokaKigo3"
        Me.txtSeiHyokaKigoA.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyokaKigoFontSize
        '
        Me.txtSeiHyokaKigoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaKigoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiHyokaKigoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiHyokaKigoFontSize.HighlightText = True
        Me.txtSeiHyokaKigoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiHyokaKigoFontSize.Location = New System.Drawing.Point(192, 109)
        Me.txtSeiHyokaKigoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiHyokaKigoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiHyokaKigoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiHyokaKigoFontSize.Name = "txtSeiHyokaKigoFontSize"
        Me.txtSeiHyokaKigoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiHyokaKigoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtSeiHyokaKigoFontSize.Spin = Spin3
        Me.txtSeiHyokaKigoFontSize.TabIndex = 5
        Me.txtSeiHyokaKigoFontSize.TagSave = True
        Me.txtSeiHyokaKigoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiHyokaKigoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiHyokaKigoFontSize.ページ番号 = 3
        Me.txtSeiHyokaKigoFontSize.リアルタイム再描画 = False
        Me.txtSeiHyokaKigoFontSize.図形プロパティ = "SeikatsuYosu.DetailKihon.HyokaFontSize"
        Me.txtSeiHyokaKigoFontSize.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyokaTextFontSize
        '
        Me.txtSeiHyokaTextFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyokaTextFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiHyokaTextFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiHyokaTextFontSize.HighlightText = True
        Me.txtSeiHyokaTextFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiHyokaTextFontSize.Location = New System.Drawing.Point(72, 109)
        Me.txtSeiHyokaTextFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiHyokaTextFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiHyokaTextFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiHyokaTextFontSize.Name = "txtSeiHyokaTextFontSize"
        Me.txtSeiHyokaTextFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiHyokaTextFontSize.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtSeiHyokaTextFontSize.Spin = Spin4
        Me.txtSeiHyokaTextFontSize.TabIndex = 4
        Me.txtSeiHyokaTextFontSize.TagSave = True
        Me.txtSeiHyokaTextFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiHyokaTextFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiHyokaTextFontSize.ページ番号 = 3
        Me.txtSeiHyokaTextFontSize.リアルタイム再描画 = False
        Me.txtSeiHyokaTextFontSize.図形プロパティ = "SeikatsuYosu.HeaderKihon.HyokaFontSize"
        Me.txtSeiHyokaTextFontSize.図形名 = "生活_学校生活のようす"
        '
        'txtSeiHyoka
        '
        Me.txtSeiHyoka.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiHyoka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiHyoka.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiHyoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiHyoka.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiHyoka.HighlightText = True
        Me.txtSeiHyoka.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiHyoka.Location = New System.Drawing.Point(72, 85)
        Me.txtSeiHyoka.MaxLength = 100
        Me.txtSeiHyoka.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiHyoka.Name = "txtSeiHyoka"
        Me.txtSeiHyoka.NoChangeBackColor = False
        Me.txtSeiHyoka.ScrollBarControl = True
        Me.txtSeiHyoka.ShowContextMenu = False
        Me.txtSeiHyoka.Size = New System.Drawing.Size(120, 20)
        Me.txtSeiHyoka.TabIndex = 3
        Me.txtSeiHyoka.TagSave = True
        Me.txtSeiHyoka.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiHyoka.WordWrap = False
        Me.txtSeiHyoka.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiHyoka.ページ番号 = 3
        Me.txtSeiHyoka.リアルタイム再描画 = False
        Me.txtSeiHyoka.図形プロパティ = "SeikatsuYosu.HeaderKihon.Hyoka"
        Me.txtSeiHyoka.図形名 = "生活_学校生活のようす"
        '
        'rdbSeiHyokaTypeBun
        '
        Me.rdbSeiHyokaTypeBun.AutoSize = True
        Me.rdbSeiHyokaTypeBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiHyokaTypeBun.Location = New System.Drawing.Point(120, 61)
        Me.rdbSeiHyokaTypeBun.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaTypeBun.Name = "rdbSeiHyokaTypeBun"
        Me.rdbSeiHyokaTypeBun.Size = New System.Drawing.Size(109, 18)
        Me.rdbSeiHyokaTypeBun.TabIndex = 2
        Me.rdbSeiHyokaTypeBun.Text = "ことばで表示"
        Me.rdbSeiHyokaTypeBun.UseVisualStyleBackColor = True
        '
        'rdbSeiHyokaTypeKigo
        '
        Me.rdbSeiHyokaTypeKigo.AutoSize = True
        Me.rdbSeiHyokaTypeKigo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiHyokaTypeKigo.Location = New System.Drawing.Point(8, 61)
        Me.rdbSeiHyokaTypeKigo.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaTypeKigo.Name = "rdbSeiHyokaTypeKigo"
        Me.rdbSeiHyokaTypeKigo.Size = New System.Drawing.Size(95, 18)
        Me.rdbSeiHyokaTypeKigo.TabIndex = 1
        Me.rdbSeiHyokaTypeKigo.Text = "記号で表示"
        Me.rdbSeiHyokaTypeKigo.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "評価"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbSeiHyokaKigoBlankHyoki
        '
        Me.gpbSeiHyokaKigoBlankHyoki.Controls.Add(Me.rdbSeiHyokaKigoBlankHyoki3)
        Me.gpbSeiHyokaKigoBlankHyoki.Controls.Add(Me.rdbSeiHyokaKigoBlankHyoki1)
        Me.gpbSeiHyokaKigoBlankHyoki.Controls.Add(Me.rdbSeiHyokaKigoBlankHyoki2)
        Me.gpbSeiHyokaKigoBlankHyoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.gpbSeiHyokaKigoBlankHyoki.Location = New System.Drawing.Point(6, 180)
        Me.gpbSeiHyokaKigoBlankHyoki.Name = "gpbSeiHyokaKigoBlankHyoki"
        Me.gpbSeiHyokaKigoBlankHyoki.Size = New System.Drawing.Size(232, 36)
        Me.gpbSeiHyokaKigoBlankHyoki.TabIndex = 9
        Me.gpbSeiHyokaKigoBlankHyoki.TabStop = False
        Me.gpbSeiHyokaKigoBlankHyoki.Text = "未入力の設定"
        '
        'rdbSeiHyokaKigoBlankHyoki3
        '
        Me.rdbSeiHyokaKigoBlankHyoki3.AutoSize = True
        Me.rdbSeiHyokaKigoBlankHyoki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbSeiHyokaKigoBlankHyoki3.Location = New System.Drawing.Point(128, 16)
        Me.rdbSeiHyokaKigoBlankHyoki3.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaKigoBlankHyoki3.Name = "rdbSeiHyokaKigoBlankHyoki3"
        Me.rdbSeiHyokaKigoBlankHyoki3.Size = New System.Drawing.Size(95, 16)
        Me.rdbSeiHyokaKigoBlankHyoki3.TabIndex = 2
        Me.rdbSeiHyokaKigoBlankHyoki3.Text = "－(ハイフン)"
        Me.rdbSeiHyokaKigoBlankHyoki3.TRUE値 = 4
        Me.rdbSeiHyokaKigoBlankHyoki3.UseVisualStyleBackColor = True
        Me.rdbSeiHyokaKigoBlankHyoki3.ページ番号 = 3
        Me.rdbSeiHyokaKigoBlankHyoki3.リアルタイム再描画 = False
        Me.rdbSeiHyokaKigoBlankHyoki3.図形プロパティ = "SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaKigo"
        Me.rdbSeiHyokaKigoBlankHyoki3.図形名 = "生活_学校生活のようす"
        '
        'rdbSeiHyokaKigoBlankHyoki1
        '
        Me.rdbSeiHyokaKigoBlankHyoki1.AutoSize = True
        Me.rdbSeiHyokaKigoBlankHyoki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbSeiHyokaKigoBlankHyoki1.Location = New System.Drawing.Point(8, 16)
        Me.rdbSeiHyokaKigoBlankHyoki1.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaKigoBlankHyoki1.Name = "rdbSeiHyokaKigoBlankHyoki1"
        Me.rdbSeiHyokaKigoBlankHyoki1.Size = New System.Drawing.Size(47, 16)
        Me.rdbSeiHyokaKigoBlankHyoki1.TabIndex = 0
        Me.rdbSeiHyokaKigoBlankHyoki1.Text = "空欄"
        Me.rdbSeiHyokaKigoBlankHyoki1.TRUE値 = 2
        Me.rdbSeiHyokaKigoBlankHyoki1.UseVisualStyleBackColor = True
        Me.rdbSeiHyokaKigoBlankHyoki1.ページ番号 = 3
        Me.rdbSeiHyokaKigoBlankHyoki1.リアルタイム再描画 = False
        Me.rdbSeiHyokaKigoBlankHyoki1.図形プロパティ = "SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaKigo"
        Me.rdbSeiHyokaKigoBlankHyoki1.図形名 = "生活_学校生活のようす"
        '
        'rdbSeiHyokaKigoBlankHyoki2
        '
        Me.rdbSeiHyokaKigoBlankHyoki2.AutoSize = True
        Me.rdbSeiHyokaKigoBlankHyoki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbSeiHyokaKigoBlankHyoki2.Location = New System.Drawing.Point(56, 16)
        Me.rdbSeiHyokaKigoBlankHyoki2.MoveType = ComControl.ComRadioButton.遷移タイプ.SirDS関数
        Me.rdbSeiHyokaKigoBlankHyoki2.Name = "rdbSeiHyokaKigoBlankHyoki2"
        Me.rdbSeiHyokaKigoBlankHyoki2.Size = New System.Drawing.Size(71, 16)
        Me.rdbSeiHyokaKigoBlankHyoki2.TabIndex = 1
        Me.rdbSeiHyokaKigoBlankHyoki2.Text = "／(斜線)"
        Me.rdbSeiHyokaKigoBlankHyoki2.TRUE値 = 3
        Me.rdbSeiHyokaKigoBlankHyoki2.UseVisualStyleBackColor = True
        Me.rdbSeiHyokaKigoBlankHyoki2.ページ番号 = 3
        Me.rdbSeiHyokaKigoBlankHyoki2.リアルタイム再描画 = False
        Me.rdbSeiHyokaKigoBlankHyoki2.図形プロパティ = "SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaKigo"
        Me.rdbSeiHyokaKigoBlankHyoki2.図形名 = "生活_学校生活のようす"
        '
        'lblGakFontSize1
        '
        Me.lblGakFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize1.Location = New System.Drawing.Point(104, 109)
        Me.lblGakFontSize1.Name = "lblGakFontSize1"
        Me.lblGakFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblGakFontSize1.TabIndex = 6
        Me.lblGakFontSize1.Text = "pt"
        Me.lblGakFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(128, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "記号ｻｲｽﾞ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 22)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 20)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Ａ="
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(88, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 20)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Ｂ="
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(168, 133)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 20)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Ｃ="
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(224, 92)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 20)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "pt"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblExcelMessage
        '
        Me.lblExcelMessage.AutoSize = True
        Me.lblExcelMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblExcelMessage.Location = New System.Drawing.Point(13, 155)
        Me.lblExcelMessage.Name = "lblExcelMessage"
        Me.lblExcelMessage.Size = New System.Drawing.Size(209, 24)
        Me.lblExcelMessage.TabIndex = 17
        Me.lblExcelMessage.Text = "※「③」を設定すると通知表印刷時に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　三重丸が印字されます。"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbl13)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.btnSeiEnd)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(784, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 120)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "※削除"
        Me.GroupBox1.Visible = False
        '
        'lbl13
        '
        Me.lbl13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13.Location = New System.Drawing.Point(8, 40)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(113, 18)
        Me.lbl13.TabIndex = 2
        Me.lbl13.Text = "<評価の記号>"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(17, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 18)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "Ａ="
        '
        'btnSeiEnd
        '
        Me.btnSeiEnd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSeiEnd.Location = New System.Drawing.Point(24, 24)
        Me.btnSeiEnd.Name = "btnSeiEnd"
        Me.btnSeiEnd.Size = New System.Drawing.Size(104, 36)
        Me.btnSeiEnd.TabIndex = 0
        Me.btnSeiEnd.Text = "戻る"
        Me.btnSeiEnd.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(88, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 18)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "Ｂ="
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(158, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 18)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Ｃ="
        '
        'lblSeiGakkiNow
        '
        Me.lblSeiGakkiNow.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSeiGakkiNow.Location = New System.Drawing.Point(744, 616)
        Me.lblSeiGakkiNow.Name = "lblSeiGakkiNow"
        Me.lblSeiGakkiNow.Size = New System.Drawing.Size(271, 48)
        Me.lblSeiGakkiNow.TabIndex = 75
        Me.lblSeiGakkiNow.Text = "※１学期時は１学期のみ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　２学期時は１・２学期、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　３学期" & _
    "には全学期表示されます。"
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl6.Location = New System.Drawing.Point(8, 472)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(416, 20)
        Me.lbl6.TabIndex = 70
        Me.lbl6.Text = "[表示]にチェックを入れた評価項目が通知表に反映されます。"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbSeiHyojiKomoku
        '
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.pnlSeiKomoku)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.pnlSeiKanten)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label6)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label5)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.chkSeiHyojiKomoku)
        Me.gpbSeiHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiHyojiKomoku.Location = New System.Drawing.Point(8, 536)
        Me.gpbSeiHyojiKomoku.Name = "gpbSeiHyojiKomoku"
        Me.gpbSeiHyojiKomoku.Size = New System.Drawing.Size(700, 128)
        Me.gpbSeiHyojiKomoku.TabIndex = 12
        Me.gpbSeiHyojiKomoku.TabStop = False
        Me.gpbSeiHyojiKomoku.Text = "表示項目などの編集"
        '
        'pnlSeiKomoku
        '
        Me.pnlSeiKomoku.Controls.Add(Me.Label15)
        Me.pnlSeiKomoku.Controls.Add(Me.txtSeiKomokuFontSize)
        Me.pnlSeiKomoku.Controls.Add(Me.Label19)
        Me.pnlSeiKomoku.Controls.Add(Me.Label20)
        Me.pnlSeiKomoku.Controls.Add(Me.Label21)
        Me.pnlSeiKomoku.Controls.Add(Me.txtSeiKomokuTitleFontSize)
        Me.pnlSeiKomoku.Controls.Add(Me.Label22)
        Me.pnlSeiKomoku.Controls.Add(Me.txtSeiKomokuTitle)
        Me.pnlSeiKomoku.Location = New System.Drawing.Point(128, 100)
        Me.pnlSeiKomoku.Name = "pnlSeiKomoku"
        Me.pnlSeiKomoku.Size = New System.Drawing.Size(448, 24)
        Me.pnlSeiKomoku.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(416, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 20)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "pt"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Visible = False
        '
        'txtSeiKomokuFontSize
        '
        Me.txtSeiKomokuFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKomokuFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiKomokuFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiKomokuFontSize.HighlightText = True
        Me.txtSeiKomokuFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiKomokuFontSize.Location = New System.Drawing.Point(384, 0)
        Me.txtSeiKomokuFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiKomokuFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKomokuFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiKomokuFontSize.Name = "txtSeiKomokuFontSize"
        Me.txtSeiKomokuFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiKomokuFontSize.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtSeiKomokuFontSize.Spin = Spin5
        Me.txtSeiKomokuFontSize.TabIndex = 2
        Me.txtSeiKomokuFontSize.TagSave = True
        Me.txtSeiKomokuFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKomokuFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiKomokuFontSize.Visible = False
        Me.txtSeiKomokuFontSize.ページ番号 = 3
        Me.txtSeiKomokuFontSize.リアルタイム再描画 = False
        Me.txtSeiKomokuFontSize.図形プロパティ = "SeikatsuYosu.DetailKihon.KomokuFontSize"
        Me.txtSeiKomokuFontSize.図形名 = "生活_学校生活のようす"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(320, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 20)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "内容ﾌｫﾝﾄ"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 20)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "ﾀｲﾄﾙ名"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(288, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 20)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "pt"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiKomokuTitleFontSize
        '
        Me.txtSeiKomokuTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKomokuTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiKomokuTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiKomokuTitleFontSize.HighlightText = True
        Me.txtSeiKomokuTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiKomokuTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtSeiKomokuTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiKomokuTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKomokuTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiKomokuTitleFontSize.Name = "txtSeiKomokuTitleFontSize"
        Me.txtSeiKomokuTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiKomokuTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtSeiKomokuTitleFontSize.Spin = Spin6
        Me.txtSeiKomokuTitleFontSize.TabIndex = 1
        Me.txtSeiKomokuTitleFontSize.TagSave = True
        Me.txtSeiKomokuTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKomokuTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiKomokuTitleFontSize.ページ番号 = 3
        Me.txtSeiKomokuTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiKomokuTitleFontSize.図形プロパティ = "SeikatsuYosu.HeaderKihon.KomokuFontSize"
        Me.txtSeiKomokuTitleFontSize.図形名 = "生活_学校生活のようす"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(192, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 20)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiKomokuTitle
        '
        Me.txtSeiKomokuTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKomokuTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiKomokuTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiKomokuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiKomokuTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiKomokuTitle.HighlightText = True
        Me.txtSeiKomokuTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiKomokuTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtSeiKomokuTitle.MaxLength = 100
        Me.txtSeiKomokuTitle.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiKomokuTitle.Name = "txtSeiKomokuTitle"
        Me.txtSeiKomokuTitle.NoChangeBackColor = False
        Me.txtSeiKomokuTitle.ScrollBarControl = True
        Me.txtSeiKomokuTitle.ShowContextMenu = False
        Me.txtSeiKomokuTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtSeiKomokuTitle.TabIndex = 0
        Me.txtSeiKomokuTitle.TagSave = True
        Me.txtSeiKomokuTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiKomokuTitle.WordWrap = False
        Me.txtSeiKomokuTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiKomokuTitle.ページ番号 = 3
        Me.txtSeiKomokuTitle.リアルタイム再描画 = False
        Me.txtSeiKomokuTitle.図形プロパティ = "SeikatsuYosu.HeaderKihon.Komoku"
        Me.txtSeiKomokuTitle.図形名 = "生活_学校生活のようす"
        '
        'pnlSeiKanten
        '
        Me.pnlSeiKanten.Controls.Add(Me.cmbKintoWari)
        Me.pnlSeiKanten.Controls.Add(Me.chkSeiKantenCentering)
        Me.pnlSeiKanten.Controls.Add(Me.Label10)
        Me.pnlSeiKanten.Controls.Add(Me.txtSeiKantenFontSize)
        Me.pnlSeiKanten.Controls.Add(Me.Label11)
        Me.pnlSeiKanten.Controls.Add(Me.Label12)
        Me.pnlSeiKanten.Controls.Add(Me.Label13)
        Me.pnlSeiKanten.Controls.Add(Me.txtSeiKantenTitleFontSize)
        Me.pnlSeiKanten.Controls.Add(Me.Label14)
        Me.pnlSeiKanten.Controls.Add(Me.txtSeiKantenTitle)
        Me.pnlSeiKanten.Location = New System.Drawing.Point(128, 44)
        Me.pnlSeiKanten.Name = "pnlSeiKanten"
        Me.pnlSeiKanten.Size = New System.Drawing.Size(568, 50)
        Me.pnlSeiKanten.TabIndex = 1
        '
        'cmbKintoWari
        '
        Me.cmbKintoWari.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKintoWari.FormattingEnabled = True
        Me.cmbKintoWari.Items.AddRange(New Object() {"均等割付なし", "均等割付(前後余白なし)", "均等割付(前後余白1文字)", "均等割付(前後余白2文字)", "均等割付(前後余白3文字)", "均等割付(前後余白4文字)", "均等割付(前後余白5文字)"})
        Me.cmbKintoWari.Location = New System.Drawing.Point(384, 27)
        Me.cmbKintoWari.Name = "cmbKintoWari"
        Me.cmbKintoWari.Size = New System.Drawing.Size(182, 21)
        Me.cmbKintoWari.TabIndex = 20
        '
        'chkSeiKantenCentering
        '
        Me.chkSeiKantenCentering.AutoSize = True
        Me.chkSeiKantenCentering.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiKantenCentering.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiKantenCentering.Location = New System.Drawing.Point(269, 28)
        Me.chkSeiKantenCentering.MoveType = ComControl.ComCheckBox.遷移タイプ.SirDS関数
        Me.chkSeiKantenCentering.Name = "chkSeiKantenCentering"
        Me.chkSeiKantenCentering.Size = New System.Drawing.Size(110, 18)
        Me.chkSeiKantenCentering.TabIndex = 3
        Me.chkSeiKantenCentering.Text = "中央に揃える"
        Me.chkSeiKantenCentering.UseVisualStyleBackColor = True
        Me.chkSeiKantenCentering.ページ番号 = 3
        Me.chkSeiKantenCentering.リアルタイム再描画 = False
        Me.chkSeiKantenCentering.図形プロパティ = "SeikatsuYosu.DetailKihon.KantenTextAlign"
        Me.chkSeiKantenCentering.図形名 = "生活_学校生活のようす"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(416, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 20)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "pt"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiKantenFontSize
        '
        Me.txtSeiKantenFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKantenFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiKantenFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiKantenFontSize.HighlightText = True
        Me.txtSeiKantenFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiKantenFontSize.Location = New System.Drawing.Point(384, 0)
        Me.txtSeiKantenFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiKantenFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKantenFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiKantenFontSize.Name = "txtSeiKantenFontSize"
        Me.txtSeiKantenFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiKantenFontSize.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtSeiKantenFontSize.Spin = Spin7
        Me.txtSeiKantenFontSize.TabIndex = 2
        Me.txtSeiKantenFontSize.TagSave = True
        Me.txtSeiKantenFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKantenFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiKantenFontSize.ページ番号 = 3
        Me.txtSeiKantenFontSize.リアルタイム再描画 = False
        Me.txtSeiKantenFontSize.図形プロパティ = "SeikatsuYosu.DetailKihon.KantenFontSize"
        Me.txtSeiKantenFontSize.図形名 = "生活_学校生活のようす"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(320, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 20)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "内容ﾌｫﾝﾄ"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 20)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "ﾀｲﾄﾙ名"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(288, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 20)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "pt"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiKantenTitleFontSize
        '
        Me.txtSeiKantenTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKantenTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiKantenTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiKantenTitleFontSize.HighlightText = True
        Me.txtSeiKantenTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiKantenTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtSeiKantenTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiKantenTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKantenTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiKantenTitleFontSize.Name = "txtSeiKantenTitleFontSize"
        Me.txtSeiKantenTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiKantenTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin8.Enabled = False
        Me.txtSeiKantenTitleFontSize.Spin = Spin8
        Me.txtSeiKantenTitleFontSize.TabIndex = 1
        Me.txtSeiKantenTitleFontSize.TagSave = True
        Me.txtSeiKantenTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiKantenTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiKantenTitleFontSize.ページ番号 = 3
        Me.txtSeiKantenTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiKantenTitleFontSize.図形プロパティ = "SeikatsuYosu.HeaderKihon.KantenFontSize"
        Me.txtSeiKantenTitleFontSize.図形名 = "生活_学校生活のようす"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(192, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiKantenTitle
        '
        Me.txtSeiKantenTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiKantenTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiKantenTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiKantenTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiKantenTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiKantenTitle.HighlightText = True
        Me.txtSeiKantenTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiKantenTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtSeiKantenTitle.MaxLength = 100
        Me.txtSeiKantenTitle.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiKantenTitle.Name = "txtSeiKantenTitle"
        Me.txtSeiKantenTitle.NoChangeBackColor = False
        Me.txtSeiKantenTitle.ScrollBarControl = True
        Me.txtSeiKantenTitle.ShowContextMenu = False
        Me.txtSeiKantenTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtSeiKantenTitle.TabIndex = 0
        Me.txtSeiKantenTitle.TagSave = True
        Me.txtSeiKantenTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiKantenTitle.WordWrap = False
        Me.txtSeiKantenTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiKantenTitle.ページ番号 = 3
        Me.txtSeiKantenTitle.リアルタイム再描画 = False
        Me.txtSeiKantenTitle.図形プロパティ = "SeikatsuYosu.HeaderKihon.Kanten"
        Me.txtSeiKantenTitle.図形名 = "生活_学校生活のようす"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(24, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "・評価項目"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(24, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "・観点"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSeiHyojiKomoku
        '
        Me.chkSeiHyojiKomoku.AutoSize = True
        Me.chkSeiHyojiKomoku.Checked = True
        Me.chkSeiHyojiKomoku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyojiKomoku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyojiKomoku.Location = New System.Drawing.Point(8, 20)
        Me.chkSeiHyojiKomoku.MoveType = ComControl.ComCheckBox.遷移タイプ.SirDS関数
        Me.chkSeiHyojiKomoku.Name = "chkSeiHyojiKomoku"
        Me.chkSeiHyojiKomoku.Size = New System.Drawing.Size(96, 18)
        Me.chkSeiHyojiKomoku.TabIndex = 0
        Me.chkSeiHyojiKomoku.Text = "項目の表示"
        Me.chkSeiHyojiKomoku.UseVisualStyleBackColor = True
        Me.chkSeiHyojiKomoku.ページ番号 = 3
        Me.chkSeiHyojiKomoku.リアルタイム再描画 = False
        Me.chkSeiHyojiKomoku.図形プロパティ = "SeikatsuYosu.HeaderKihon.MidashiUmu"
        Me.chkSeiHyojiKomoku.図形名 = "生活_学校生活のようす"
        Me.chkSeiHyojiKomoku.関連コントロール1 = Me.pnlSeiKanten
        Me.chkSeiHyojiKomoku.関連コントロール2 = Me.pnlSeiKomoku
        '
        'pnlSeiTitleAll
        '
        Me.pnlSeiTitleAll.Controls.Add(Me.chkSeiTitle)
        Me.pnlSeiTitleAll.Controls.Add(Me.pnlSeiTitle)
        Me.pnlSeiTitleAll.Location = New System.Drawing.Point(8, 496)
        Me.pnlSeiTitleAll.Name = "pnlSeiTitleAll"
        Me.pnlSeiTitleAll.Size = New System.Drawing.Size(640, 32)
        Me.pnlSeiTitleAll.TabIndex = 11
        '
        'chkSeiTitle
        '
        Me.chkSeiTitle.AutoSize = True
        Me.chkSeiTitle.Checked = True
        Me.chkSeiTitle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiTitle.Location = New System.Drawing.Point(8, 8)
        Me.chkSeiTitle.MoveType = ComControl.ComCheckBox.遷移タイプ.SirDS関数
        Me.chkSeiTitle.Name = "chkSeiTitle"
        Me.chkSeiTitle.Size = New System.Drawing.Size(138, 18)
        Me.chkSeiTitle.TabIndex = 0
        Me.chkSeiTitle.Text = "学校生活のようす"
        Me.chkSeiTitle.UseVisualStyleBackColor = True
        Me.chkSeiTitle.ページ番号 = 3
        Me.chkSeiTitle.リアルタイム再描画 = False
        Me.chkSeiTitle.図形プロパティ = "SeikatsuYosu.HeaderKihon.TitleUmu"
        Me.chkSeiTitle.図形名 = "生活_学校生活のようす"
        Me.chkSeiTitle.関連コントロール1 = Me.pnlSeiTitle
        '
        'pnlSeiTitle
        '
        Me.pnlSeiTitle.Controls.Add(Me.lblHyoGakunenKumiTitle)
        Me.pnlSeiTitle.Controls.Add(Me.lblHyoGakunenKumiTitleFontSizeUnit)
        Me.pnlSeiTitle.Controls.Add(Me.txtSeiTitleFontSize)
        Me.pnlSeiTitle.Controls.Add(Me.lblHyoGakunenKumiTitleFontSize)
        Me.pnlSeiTitle.Controls.Add(Me.txtSeiTitle)
        Me.pnlSeiTitle.Location = New System.Drawing.Point(176, 8)
        Me.pnlSeiTitle.Name = "pnlSeiTitle"
        Me.pnlSeiTitle.Size = New System.Drawing.Size(416, 24)
        Me.pnlSeiTitle.TabIndex = 1
        '
        'lblHyoGakunenKumiTitle
        '
        Me.lblHyoGakunenKumiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblHyoGakunenKumiTitle.Name = "lblHyoGakunenKumiTitle"
        Me.lblHyoGakunenKumiTitle.Size = New System.Drawing.Size(56, 20)
        Me.lblHyoGakunenKumiTitle.TabIndex = 15
        Me.lblHyoGakunenKumiTitle.Text = "ﾀｲﾄﾙ名"
        Me.lblHyoGakunenKumiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHyoGakunenKumiTitleFontSizeUnit
        '
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Location = New System.Drawing.Point(384, 0)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Name = "lblHyoGakunenKumiTitleFontSizeUnit"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Size = New System.Drawing.Size(24, 20)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TabIndex = 8
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Text = "pt"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitleFontSize
        '
        Me.txtSeiTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSeiTitleFontSize.HighlightText = True
        Me.txtSeiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize.Location = New System.Drawing.Point(352, 0)
        Me.txtSeiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.SirDS関数
        Me.txtSeiTitleFontSize.Name = "txtSeiTitleFontSize"
        Me.txtSeiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin9.Enabled = False
        Me.txtSeiTitleFontSize.Spin = Spin9
        Me.txtSeiTitleFontSize.TabIndex = 1
        Me.txtSeiTitleFontSize.TagSave = True
        Me.txtSeiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Plus
        Me.txtSeiTitleFontSize.ページ番号 = 3
        Me.txtSeiTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize.図形プロパティ = "SeikatsuYosu.HeaderKihon.TitleFontSize"
        Me.txtSeiTitleFontSize.図形名 = "生活_学校生活のようす"
        '
        'lblHyoGakunenKumiTitleFontSize
        '
        Me.lblHyoGakunenKumiTitleFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitleFontSize.Location = New System.Drawing.Point(288, 0)
        Me.lblHyoGakunenKumiTitleFontSize.Name = "lblHyoGakunenKumiTitleFontSize"
        Me.lblHyoGakunenKumiTitleFontSize.Size = New System.Drawing.Size(64, 20)
        Me.lblHyoGakunenKumiTitleFontSize.TabIndex = 6
        Me.lblHyoGakunenKumiTitleFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblHyoGakunenKumiTitleFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitle
        '
        Me.txtSeiTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiTitle.HighlightText = True
        Me.txtSeiTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtSeiTitle.MaxLength = 100
        Me.txtSeiTitle.MoveType = ComControl.ComEdit.遷移タイプ.SirDS関数
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.NoChangeBackColor = False
        Me.txtSeiTitle.ScrollBarControl = True
        Me.txtSeiTitle.ShowContextMenu = False
        Me.txtSeiTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiTitle.TabIndex = 0
        Me.txtSeiTitle.TagSave = True
        Me.txtSeiTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiTitle.WordWrap = False
        Me.txtSeiTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtSeiTitle.ページ番号 = 3
        Me.txtSeiTitle.リアルタイム再描画 = False
        Me.txtSeiTitle.図形プロパティ = "SeikatsuYosu.HeaderKihon.Title"
        Me.txtSeiTitle.図形名 = "生活_学校生活のようす"
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.SystemColors.Control
        Me.btnDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.btnDown.Location = New System.Drawing.Point(700, 288)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(32, 32)
        Me.btnDown.TabIndex = 10
        Me.btnDown.Text = "▼"
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.SystemColors.Control
        Me.btnUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.btnUp.Location = New System.Drawing.Point(700, 216)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(32, 32)
        Me.btnUp.TabIndex = 9
        Me.btnUp.Text = "▲"
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'chkSeiHyokaHyoji
        '
        Me.chkSeiHyokaHyoji.AutoSize = True
        Me.chkSeiHyokaHyoji.BackColor = System.Drawing.Color.Lavender
        Me.chkSeiHyokaHyoji.Checked = True
        Me.chkSeiHyokaHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyokaHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.chkSeiHyokaHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyokaHyoji.Location = New System.Drawing.Point(571, 125)
        Me.chkSeiHyokaHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.SirDS関数
        Me.chkSeiHyokaHyoji.Name = "chkSeiHyokaHyoji"
        Me.chkSeiHyokaHyoji.Size = New System.Drawing.Size(48, 16)
        Me.chkSeiHyokaHyoji.TabIndex = 7
        Me.chkSeiHyokaHyoji.Text = "表示"
        Me.chkSeiHyokaHyoji.UseVisualStyleBackColor = False
        Me.chkSeiHyokaHyoji.ページ番号 = 3
        Me.chkSeiHyokaHyoji.リアルタイム再描画 = False
        Me.chkSeiHyokaHyoji.図形プロパティ = "SeikatsuYosu.HeaderKihon.KomokuUmu"
        Me.chkSeiHyokaHyoji.図形名 = "生活_学校生活のようす"
        '
        'chkSeiKantenHyoji
        '
        Me.chkSeiKantenHyoji.AutoSize = True
        Me.chkSeiKantenHyoji.BackColor = System.Drawing.Color.Lavender
        Me.chkSeiKantenHyoji.Checked = True
        Me.chkSeiKantenHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiKantenHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.chkSeiKantenHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiKantenHyoji.Location = New System.Drawing.Point(196, 125)
        Me.chkSeiKantenHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.SirDS関数
        Me.chkSeiKantenHyoji.Name = "chkSeiKantenHyoji"
        Me.chkSeiKantenHyoji.Size = New System.Drawing.Size(48, 16)
        Me.chkSeiKantenHyoji.TabIndex = 6
        Me.chkSeiKantenHyoji.Text = "表示"
        Me.chkSeiKantenHyoji.UseVisualStyleBackColor = False
        Me.chkSeiKantenHyoji.ページ番号 = 3
        Me.chkSeiKantenHyoji.リアルタイム再描画 = False
        Me.chkSeiKantenHyoji.図形プロパティ = "SeikatsuYosu.HeaderKihon.KantenUmu"
        Me.chkSeiKantenHyoji.図形名 = "生活_学校生活のようす"
        '
        'sprSeikatsu
        '
        Me.sprSeikatsu.AccessibleDescription = "sprSeikatsu, Sheet1, Row 0, Column 0, 連番"
        Me.sprSeikatsu.AllowUserToTouchZoom = False
        Me.sprSeikatsu.AllowUserZoom = False
        Me.sprSeikatsu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sprSeikatsu.BackColor = System.Drawing.Color.LightYellow
        Me.sprSeikatsu.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Separate
        Me.sprSeikatsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprSeikatsu.CellModified = False
        Me.sprSeikatsu.ClipboardPasteFlg = True
        Me.sprSeikatsu.ColumnsFromExcel = 2
        Me.sprSeikatsu.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSeikatsu.EditCell = Nothing
        Me.sprSeikatsu.EditModePermanent = True
        Me.sprSeikatsu.EditModeReplace = True
        Me.sprSeikatsu.EnterMove = True
        Me.sprSeikatsu.ExcelPaste = False
        Me.sprSeikatsu.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.アクティブ解除
        Me.sprSeikatsu.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.アクティブ解除
        Me.sprSeikatsu.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprSeikatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprSeikatsu.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSeikatsu.HorizontalScrollBar.Name = ""
        Me.sprSeikatsu.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer1
        Me.sprSeikatsu.HorizontalScrollBar.TabIndex = 0
        Me.sprSeikatsu.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprSeikatsu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu.LastExecActionH = ComSpread.ComSpread.最終セルアクション.アクティブ解除
        Me.sprSeikatsu.LastExecActionV = ComSpread.ComSpread.最終セルアクション.アクティブ解除
        Me.sprSeikatsu.Location = New System.Drawing.Point(8, 120)
        Me.sprSeikatsu.MoveCellAction = ComSpread.ComSpread.カーソル方向.Right
        Me.sprSeikatsu.Name = "sprSeikatsu"
        Me.sprSeikatsu.PairSpread = Nothing
        Me.sprSeikatsu.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Both
        Me.sprSeikatsu.PasteFromExcel = True
        Me.sprSeikatsu.PasteNextSpread = Nothing
        Me.sprSeikatsu.RetainSelectionBlock = False
        Me.sprSeikatsu.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSeikatsu.ScrollBarControl = True
        Me.sprSeikatsu.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprSeikatsu.SetContextMenu = True
        Me.sprSeikatsu.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSeikatsu_Sheet1})
        Me.sprSeikatsu.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.左セル
        Me.sprSeikatsu.ShowGrippersInEditingStatus = False
        Me.sprSeikatsu.Size = New System.Drawing.Size(688, 303)
        Me.sprSeikatsu.SubjectWordWrapEndRow = Nothing
        Me.sprSeikatsu.SubjectWordWrapPairMoveRow = -1
        Me.sprSeikatsu.SubjectWordWrapStaRow = Nothing
        Me.sprSeikatsu.TabIndex = 8
        Me.sprSeikatsu.TabKeyAction = ComSpread.ComSpread.移動方向.右セル
        Me.sprSeikatsu.TangenWordWrapEndColumn = Nothing
        Me.sprSeikatsu.TangenWordWrapStaColumn = Nothing
        Me.sprSeikatsu.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSeikatsu.VerticalScrollBar.Name = ""
        Me.sprSeikatsu.VerticalScrollBar.Renderer = DefaultScrollBarRenderer2
        Me.sprSeikatsu.VerticalScrollBar.TabIndex = 5
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprSeikatsu.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprSeikatsu.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap2)
        Me.sprSeikatsu.SetViewportLeftColumn(0, 0, 3)
        Me.sprSeikatsu.SetViewportTopRow(0, 0, 1)
        Me.sprSeikatsu.SetActiveViewport(0, -1, -1)
        '
        'sprSeikatsu_Sheet1
        '
        Me.sprSeikatsu_Sheet1.Reset()
        Me.sprSeikatsu_Sheet1.SheetName = "Sheet1"
        Me.sprSeikatsu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSeikatsu_Sheet1.ColumnCount = 8
        Me.sprSeikatsu_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSeikatsu_Sheet1.RowCount = 1
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).Border = LineBorder1
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).TabStop = False
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).Value = "連番"
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).Border = LineBorder2
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).Value = "表示"
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).Border = LineBorder3
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).ColumnSpan = 2
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).Value = "観点"
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).Border = LineBorder4
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).Border = LineBorder5
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).CellType = TextCellType5
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).TabStop = False
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).Value = "評価項目"
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).Border = LineBorder6
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).CellType = TextCellType6
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).TabStop = False
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).Value = "観点コード"
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).Border = LineBorder7
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).CellType = TextCellType7
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).TabStop = False
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).Value = "観点並び順"
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 7).BackColor = System.Drawing.Color.Lavender
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 7).Border = LineBorder8
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 7).Value = "内容ﾌｫﾝﾄ"
        Me.sprSeikatsu_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSeikatsu_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSeikatsu_Sheet1.ColumnHeader.Visible = False
        Me.sprSeikatsu_Sheet1.Columns.Get(0).Width = 48.0!
        Me.sprSeikatsu_Sheet1.Columns.Get(1).Width = 48.0!
        Me.sprSeikatsu_Sheet1.Columns.Get(2).Width = 24.0!
        Me.sprSeikatsu_Sheet1.Columns.Get(3).Width = 120.0!
        Me.sprSeikatsu_Sheet1.Columns.Get(4).Width = 432.0!
        Me.sprSeikatsu_Sheet1.Columns.Get(5).Width = 100.0!
        Me.sprSeikatsu_Sheet1.Columns.Get(6).Width = 100.0!
        Me.sprSeikatsu_Sheet1.FrozenColumnCount = 3
        Me.sprSeikatsu_Sheet1.FrozenRowCount = 1
        Me.sprSeikatsu_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSeikatsu_Sheet1.RowHeader.Visible = False
        Me.sprSeikatsu_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprSeikatsu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnSeiDefault
        '
        Me.btnSeiDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnSeiDefault.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSeiDefault.Location = New System.Drawing.Point(604, 96)
        Me.btnSeiDefault.Name = "btnSeiDefault"
        Me.btnSeiDefault.Size = New System.Drawing.Size(96, 24)
        Me.btnSeiDefault.TabIndex = 5
        Me.btnSeiDefault.Text = "クリア"
        Me.btnSeiDefault.UseVisualStyleBackColor = False
        '
        'btnDefault
        '
        Me.btnDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnDefault.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDefault.Location = New System.Drawing.Point(484, 96)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(112, 24)
        Me.btnDefault.TabIndex = 4
        Me.btnDefault.Text = "初期値の読込"
        Me.btnDefault.UseVisualStyleBackColor = False
        '
        'btnSeiExSave
        '
        Me.btnSeiExSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnSeiExSave.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSeiExSave.Location = New System.Drawing.Point(624, 8)
        Me.btnSeiExSave.Name = "btnSeiExSave"
        Me.btnSeiExSave.Size = New System.Drawing.Size(104, 40)
        Me.btnSeiExSave.TabIndex = 3
        Me.btnSeiExSave.Text = "Excelで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存"
        Me.btnSeiExSave.UseVisualStyleBackColor = False
        '
        'pnlSeiZengaki
        '
        Me.pnlSeiZengaki.Controls.Add(Me.btnSeiZengaki)
        Me.pnlSeiZengaki.Location = New System.Drawing.Point(512, 8)
        Me.pnlSeiZengaki.Name = "pnlSeiZengaki"
        Me.pnlSeiZengaki.Size = New System.Drawing.Size(112, 48)
        Me.pnlSeiZengaki.TabIndex = 2
        '
        'btnSeiZengaki
        '
        Me.btnSeiZengaki.BackColor = System.Drawing.SystemColors.Control
        Me.btnSeiZengaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSeiZengaki.Location = New System.Drawing.Point(0, 0)
        Me.btnSeiZengaki.Name = "btnSeiZengaki"
        Me.btnSeiZengaki.Size = New System.Drawing.Size(104, 40)
        Me.btnSeiZengaki.TabIndex = 0
        Me.btnSeiZengaki.Text = "前学期を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貼り付け"
        Me.btnSeiZengaki.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(64, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "右クリックメニューで「Excelから貼り付け」ができます。"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl3.ForeColor = System.Drawing.Color.Red
        Me.lbl3.Location = New System.Drawing.Point(304, 56)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(288, 20)
        Me.lbl3.TabIndex = 10
        Me.lbl3.Text = "※全学年・全学期の設定をしてください。"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSeiGaki
        '
        Me.cmbSeiGaki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeiGaki.FirstBrank = False
        Me.cmbSeiGaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSeiGaki.FormattingEnabled = True
        Me.cmbSeiGaki.IntegralHeight = False
        Me.cmbSeiGaki.Location = New System.Drawing.Point(418, 32)
        Me.cmbSeiGaki.MoveType = ComControl.ComClassicComboBox.遷移タイプ.SirDS関数
        Me.cmbSeiGaki.Name = "cmbSeiGaki"
        Me.cmbSeiGaki.Size = New System.Drawing.Size(80, 20)
        Me.cmbSeiGaki.TabIndex = 1
        Me.cmbSeiGaki.Value = ""
        '
        'cmbSeiNen
        '
        Me.cmbSeiNen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeiNen.FirstBrank = False
        Me.cmbSeiNen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSeiNen.FormattingEnabled = True
        Me.cmbSeiNen.IntegralHeight = False
        Me.cmbSeiNen.Location = New System.Drawing.Point(307, 32)
        Me.cmbSeiNen.MoveType = ComControl.ComClassicComboBox.遷移タイプ.SirDS関数
        Me.cmbSeiNen.Name = "cmbSeiNen"
        Me.cmbSeiNen.Size = New System.Drawing.Size(96, 20)
        Me.cmbSeiNen.TabIndex = 0
        Me.cmbSeiNen.Value = ""
        '
        'lblTitleSeikatsu
        '
        Me.lblTitleSeikatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleSeikatsu.ForeColor = System.Drawing.Color.Black
        Me.lblTitleSeikatsu.Location = New System.Drawing.Point(40, 32)
        Me.lblTitleSeikatsu.Name = "lblTitleSeikatsu"
        Me.lblTitleSeikatsu.Size = New System.Drawing.Size(152, 20)
        Me.lblTitleSeikatsu.TabIndex = 2
        Me.lblTitleSeikatsu.Text = "学校生活のようす"
        Me.lblTitleSeikatsu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.Red
        Me.lbl1.Location = New System.Drawing.Point(16, 32)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(24, 20)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "■"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F_HensyuSei1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1042, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlGakusyuYosu)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSei1"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "学校生活のようす編集"
        Me.pnlGakusyuYosu.ResumeLayout(False)
        Me.pnlGakusyuYosu.PerformLayout()
        CType(Me.numDefault, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaNenkomoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiHyokaRetsuSu.ResumeLayout(False)
        Me.gpbSeiHyokaRetsuSu.PerformLayout()
        CType(Me.txtSeiHyokaBunC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaBunB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaBunA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiHyokaTextBlankHyoki.ResumeLayout(False)
        Me.gpbSeiHyokaTextBlankHyoki.PerformLayout()
        Me.gpbSeiRetsu2Type.ResumeLayout(False)
        Me.gpbSeiRetsu2Type.PerformLayout()
        Me.gpbSeiHyokaSetsumei.ResumeLayout(False)
        Me.gpbSeiHyokaSetsumei.PerformLayout()
        Me.pnlSeiHyokaSetsumei.ResumeLayout(False)
        CType(Me.txtSeiHyokaSetsumeiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaSetsumei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiHyokaKigo.ResumeLayout(False)
        Me.gpbSeiHyokaKigo.PerformLayout()
        CType(Me.txtSeiHyokaKigoC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaKigoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaKigoA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaKigoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyokaTextFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiHyoka, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiHyokaKigoBlankHyoki.ResumeLayout(False)
        Me.gpbSeiHyokaKigoBlankHyoki.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.gpbSeiHyojiKomoku.ResumeLayout(False)
        Me.gpbSeiHyojiKomoku.PerformLayout()
        Me.pnlSeiKomoku.ResumeLayout(False)
        CType(Me.txtSeiKomokuFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiKomokuTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiKomokuTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSeiKanten.ResumeLayout(False)
        Me.pnlSeiKanten.PerformLayout()
        CType(Me.txtSeiKantenFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiKantenTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiKantenTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSeiTitleAll.ResumeLayout(False)
        Me.pnlSeiTitleAll.PerformLayout()
        Me.pnlSeiTitle.ResumeLayout(False)
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSeikatsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSeikatsu_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSeiZengaki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
