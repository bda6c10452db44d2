Partial Class F_HensyuGak1
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim ScrollBarRenderer13 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim ScrollBarRenderer14 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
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
        Dim LineBorder7 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType7 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder8 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.Color.Black)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuGak1))
        Me.pnlGakusyuYosu = New System.Windows.Forms.Panel()
        Me.btnAllSet = New ComControl.ComButtonStandard()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.numDefault = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.gpbGakHyojiKomoku = New System.Windows.Forms.GroupBox()
        Me.pnlGakKomoku = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtGakKomokuTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtGakKomokuTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.pnlGakKanten = New System.Windows.Forms.Panel()
        Me.cmbKintoWari = New System.Windows.Forms.ComboBox()
        Me.chkGakKantenCentering = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtGakKantenFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtGakKantenTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtGakKantenTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.pnlGakSubject = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtGakSubjectFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtGakSubjectTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtGakSubjectTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkGakHyojiKomoku = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlGakTitleAll = New System.Windows.Forms.Panel()
        Me.chkGakTitle = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlGakTitle = New System.Windows.Forms.Panel()
        Me.lblHyoGakunenKumiTitle = New System.Windows.Forms.Label()
        Me.lblHyoGakunenKumiTitleFontSizeUnit = New System.Windows.Forms.Label()
        Me.txtGakTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.lblHyoGakunenKumiTitleFontSize = New System.Windows.Forms.Label()
        Me.txtGakTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.pnlRed = New System.Windows.Forms.Panel()
        Me.pnlYellow = New System.Windows.Forms.Panel()
        Me.btnRowChk = New ComControl.ComButtonStandard()
        Me.btnRowAll = New ComControl.ComButtonStandard()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnDown = New ComControl.ComButtonStandard()
        Me.btnUp = New ComControl.ComButtonStandard()
        Me.chkGakHyokaHyoji = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkGakKantenHyoji = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkGakSubjectHyoji = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.sprGakusyu = New ComSpread.ComSpread()
        Me.sprGakusyu_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnGakDefault = New ComControl.ComButtonStandard()
        Me.btnDefault = New ComControl.ComButtonStandard()
        Me.btnGakExSave = New ComControl.ComButtonStandard()
        Me.pnlGakZengaki = New System.Windows.Forms.Panel()
        Me.btnGakZengaki = New ComControl.ComButtonStandard()
        Me.btnSubject10 = New ComControl.ComButtonStandard()
        Me.btnSubject9 = New ComControl.ComButtonStandard()
        Me.btnSubject8 = New ComControl.ComButtonStandard()
        Me.btnSubject7 = New ComControl.ComButtonStandard()
        Me.btnSubject6 = New ComControl.ComButtonStandard()
        Me.btnSubject5 = New ComControl.ComButtonStandard()
        Me.btnSubject4 = New ComControl.ComButtonStandard()
        Me.btnSubject3 = New ComControl.ComButtonStandard()
        Me.btnSubject2 = New ComControl.ComButtonStandard()
        Me.btnSubject1 = New ComControl.ComButtonStandard()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnGakKyokaNarabi = New ComControl.ComButtonStandard()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.cmbGakGaki = New ComControl.ComClassicComboBox()
        Me.cmbGakNen = New ComControl.ComClassicComboBox()
        Me.lblTitleGakusyu = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        InputMap1 = New FarPoint.Win.Spread.InputMap()
        InputMap2 = New FarPoint.Win.Spread.InputMap()
        Me.pnlGakusyuYosu.SuspendLayout()
        CType(Me.numDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGakHyojiKomoku.SuspendLayout()
        Me.pnlGakKomoku.SuspendLayout()
        CType(Me.txtGakKomokuTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakKomokuTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakKanten.SuspendLayout()
        CType(Me.txtGakKantenFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakKantenTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakKantenTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakSubject.SuspendLayout()
        CType(Me.txtGakSubjectFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakSubjectTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakSubjectTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakTitleAll.SuspendLayout()
        Me.pnlGakTitle.SuspendLayout()
        CType(Me.txtGakTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRed.SuspendLayout()
        Me.pnlYellow.SuspendLayout()
        CType(Me.sprGakusyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprGakusyu_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakZengaki.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGakusyuYosu
        '
        Me.pnlGakusyuYosu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlGakusyuYosu.Controls.Add(Me.btnAllSet)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label24)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnClose)
        Me.pnlGakusyuYosu.Controls.Add(Me.numDefault)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label23)
        Me.pnlGakusyuYosu.Controls.Add(Me.gpbGakHyojiKomoku)
        Me.pnlGakusyuYosu.Controls.Add(Me.pnlGakTitleAll)
        Me.pnlGakusyuYosu.Controls.Add(Me.pnlRed)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnDown)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnUp)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkGakHyokaHyoji)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkGakKantenHyoji)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkGakSubjectHyoji)
        Me.pnlGakusyuYosu.Controls.Add(Me.sprGakusyu)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label18)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label17)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnGakDefault)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnDefault)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnGakExSave)
        Me.pnlGakusyuYosu.Controls.Add(Me.pnlGakZengaki)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject10)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject9)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject8)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject7)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject6)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject5)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject4)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject3)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject2)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnSubject1)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label3)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnGakKyokaNarabi)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl6)
        Me.pnlGakusyuYosu.Controls.Add(Me.cmbGakGaki)
        Me.pnlGakusyuYosu.Controls.Add(Me.cmbGakNen)
        Me.pnlGakusyuYosu.Controls.Add(Me.lblTitleGakusyu)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl4)
        Me.pnlGakusyuYosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlGakusyuYosu.Location = New System.Drawing.Point(8, 8)
        Me.pnlGakusyuYosu.Name = "pnlGakusyuYosu"
        Me.pnlGakusyuYosu.Size = New System.Drawing.Size(996, 680)
        Me.pnlGakusyuYosu.TabIndex = 0
        '
        'btnAllSet
        '
        Me.btnAllSet.Location = New System.Drawing.Point(861, 453)
        Me.btnAllSet.Name = "btnAllSet"
        Me.btnAllSet.Size = New System.Drawing.Size(85, 26)
        Me.btnAllSet.TabIndex = 69
        Me.btnAllSet.Text = "一括設定"
        Me.btnAllSet.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label24.Location = New System.Drawing.Point(836, 457)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 20)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "pt"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(888, 640)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 26
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'numDefault
        '
        Me.numDefault.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.numDefault.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.numDefault.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.numDefault.HighlightText = True
        Me.numDefault.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numDefault.Location = New System.Drawing.Point(804, 457)
        Me.numDefault.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numDefault.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDefault.MoveType = ComControl.ComNumber.遷移タイプ.タブキーとカーソル上下で遷移
        Me.numDefault.Name = "numDefault"
        Me.numDefault.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numDefault.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.numDefault.Spin = Spin6
        Me.numDefault.TabIndex = 2
        Me.numDefault.TagSave = True
        Me.numDefault.Value = New Decimal(New Integer() {8, 0, 0, 0})
        Me.numDefault.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.numDefault.ページ番号 = 2
        Me.numDefault.リアルタイム再描画 = False
        Me.numDefault.図形プロパティ = "GakusyuYosu.DetailKihon.KomokuFontSize"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(740, 457)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 20)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "内容ﾌｫﾝﾄ"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbGakHyojiKomoku
        '
        Me.gpbGakHyojiKomoku.Controls.Add(Me.pnlGakKomoku)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.pnlGakKanten)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.pnlGakSubject)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.Label16)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.Label6)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.Label5)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.chkGakHyojiKomoku)
        Me.gpbGakHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbGakHyojiKomoku.Location = New System.Drawing.Point(8, 536)
        Me.gpbGakHyojiKomoku.Name = "gpbGakHyojiKomoku"
        Me.gpbGakHyojiKomoku.Size = New System.Drawing.Size(874, 128)
        Me.gpbGakHyojiKomoku.TabIndex = 25
        Me.gpbGakHyojiKomoku.TabStop = False
        Me.gpbGakHyojiKomoku.Text = "表示項目などの編集"
        '
        'pnlGakKomoku
        '
        Me.pnlGakKomoku.Controls.Add(Me.Label20)
        Me.pnlGakKomoku.Controls.Add(Me.Label21)
        Me.pnlGakKomoku.Controls.Add(Me.txtGakKomokuTitleFontSize)
        Me.pnlGakKomoku.Controls.Add(Me.Label22)
        Me.pnlGakKomoku.Controls.Add(Me.txtGakKomokuTitle)
        Me.pnlGakKomoku.Location = New System.Drawing.Point(106, 100)
        Me.pnlGakKomoku.Name = "pnlGakKomoku"
        Me.pnlGakKomoku.Size = New System.Drawing.Size(448, 24)
        Me.pnlGakKomoku.TabIndex = 3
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
        'txtGakKomokuTitleFontSize
        '
        Me.txtGakKomokuTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakKomokuTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakKomokuTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtGakKomokuTitleFontSize.HighlightText = True
        Me.txtGakKomokuTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakKomokuTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtGakKomokuTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakKomokuTitleFontSize.Name = "txtGakKomokuTitleFontSize"
        Me.txtGakKomokuTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtGakKomokuTitleFontSize.Spin = Spin1
        Me.txtGakKomokuTitleFontSize.TabIndex = 1
        Me.txtGakKomokuTitleFontSize.TagSave = True
        Me.txtGakKomokuTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakKomokuTitleFontSize.ページ番号 = 2
        Me.txtGakKomokuTitleFontSize.図形プロパティ = "GakusyuYosu.HeaderKihon.KomokuFontSize"
        Me.txtGakKomokuTitleFontSize.図形名 = "学習_学習のようす"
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
        'txtGakKomokuTitle
        '
        Me.txtGakKomokuTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakKomokuTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGakKomokuTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtGakKomokuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtGakKomokuTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakKomokuTitle.HighlightText = True
        Me.txtGakKomokuTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakKomokuTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakKomokuTitle.MaxLength = 100
        Me.txtGakKomokuTitle.MoveType = ComControl.ComEdit.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakKomokuTitle.Name = "txtGakKomokuTitle"
        Me.txtGakKomokuTitle.NoChangeBackColor = False
        Me.txtGakKomokuTitle.ScrollBarControl = True
        Me.txtGakKomokuTitle.ShowContextMenu = False
        Me.txtGakKomokuTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtGakKomokuTitle.TabIndex = 0
        Me.txtGakKomokuTitle.TagSave = True
        Me.txtGakKomokuTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtGakKomokuTitle.WordWrap = False
        Me.txtGakKomokuTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtGakKomokuTitle.ページ番号 = 2
        Me.txtGakKomokuTitle.図形プロパティ = "GakusyuYosu.HeaderKihon.Komoku"
        Me.txtGakKomokuTitle.図形名 = "学習_学習のようす"
        '
        'pnlGakKanten
        '
        Me.pnlGakKanten.Controls.Add(Me.cmbKintoWari)
        Me.pnlGakKanten.Controls.Add(Me.chkGakKantenCentering)
        Me.pnlGakKanten.Controls.Add(Me.Label10)
        Me.pnlGakKanten.Controls.Add(Me.txtGakKantenFontSize)
        Me.pnlGakKanten.Controls.Add(Me.Label11)
        Me.pnlGakKanten.Controls.Add(Me.Label12)
        Me.pnlGakKanten.Controls.Add(Me.Label13)
        Me.pnlGakKanten.Controls.Add(Me.txtGakKantenTitleFontSize)
        Me.pnlGakKanten.Controls.Add(Me.Label14)
        Me.pnlGakKanten.Controls.Add(Me.txtGakKantenTitle)
        Me.pnlGakKanten.Location = New System.Drawing.Point(106, 72)
        Me.pnlGakKanten.Name = "pnlGakKanten"
        Me.pnlGakKanten.Size = New System.Drawing.Size(762, 24)
        Me.pnlGakKanten.TabIndex = 2
        '
        'cmbKintoWari
        '
        Me.cmbKintoWari.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKintoWari.FormattingEnabled = True
        Me.cmbKintoWari.Items.AddRange(New Object() {"均等割付なし", "均等割付(前後余白なし)", "均等割付(前後余白1文字)", "均等割付(前後余白2文字)", "均等割付(前後余白3文字)", "均等割付(前後余白4文字)", "均等割付(前後余白5文字)"})
        Me.cmbKintoWari.Location = New System.Drawing.Point(559, 2)
        Me.cmbKintoWari.Name = "cmbKintoWari"
        Me.cmbKintoWari.Size = New System.Drawing.Size(190, 21)
        Me.cmbKintoWari.TabIndex = 19
        '
        'chkGakKantenCentering
        '
        Me.chkGakKantenCentering.AutoSize = True
        Me.chkGakKantenCentering.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakKantenCentering.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakKantenCentering.Location = New System.Drawing.Point(450, 1)
        Me.chkGakKantenCentering.MoveType = ComControl.ComCheckBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.chkGakKantenCentering.Name = "chkGakKantenCentering"
        Me.chkGakKantenCentering.Size = New System.Drawing.Size(110, 18)
        Me.chkGakKantenCentering.TabIndex = 3
        Me.chkGakKantenCentering.Text = "中央に揃える"
        Me.chkGakKantenCentering.UseVisualStyleBackColor = True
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
        'txtGakKantenFontSize
        '
        Me.txtGakKantenFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakKantenFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakKantenFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtGakKantenFontSize.HighlightText = True
        Me.txtGakKantenFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakKantenFontSize.Location = New System.Drawing.Point(384, 0)
        Me.txtGakKantenFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakKantenFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKantenFontSize.MoveType = ComControl.ComNumber.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakKantenFontSize.Name = "txtGakKantenFontSize"
        Me.txtGakKantenFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakKantenFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtGakKantenFontSize.Spin = Spin2
        Me.txtGakKantenFontSize.TabIndex = 2
        Me.txtGakKantenFontSize.TagSave = True
        Me.txtGakKantenFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKantenFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakKantenFontSize.ページ番号 = 2
        Me.txtGakKantenFontSize.図形プロパティ = "GakusyuYosu.DetailKihon.KantenFontSize"
        Me.txtGakKantenFontSize.図形名 = "学習_学習のようす"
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
        'txtGakKantenTitleFontSize
        '
        Me.txtGakKantenTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakKantenTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakKantenTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtGakKantenTitleFontSize.HighlightText = True
        Me.txtGakKantenTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakKantenTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtGakKantenTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakKantenTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKantenTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakKantenTitleFontSize.Name = "txtGakKantenTitleFontSize"
        Me.txtGakKantenTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakKantenTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtGakKantenTitleFontSize.Spin = Spin3
        Me.txtGakKantenTitleFontSize.TabIndex = 1
        Me.txtGakKantenTitleFontSize.TagSave = True
        Me.txtGakKantenTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKantenTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakKantenTitleFontSize.ページ番号 = 2
        Me.txtGakKantenTitleFontSize.図形プロパティ = "GakusyuYosu.HeaderKihon.KantenFontSize"
        Me.txtGakKantenTitleFontSize.図形名 = "学習_学習のようす"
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
        'txtGakKantenTitle
        '
        Me.txtGakKantenTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakKantenTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGakKantenTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtGakKantenTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtGakKantenTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakKantenTitle.HighlightText = True
        Me.txtGakKantenTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakKantenTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakKantenTitle.MaxLength = 100
        Me.txtGakKantenTitle.MoveType = ComControl.ComEdit.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakKantenTitle.Name = "txtGakKantenTitle"
        Me.txtGakKantenTitle.NoChangeBackColor = False
        Me.txtGakKantenTitle.ScrollBarControl = True
        Me.txtGakKantenTitle.ShowContextMenu = False
        Me.txtGakKantenTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtGakKantenTitle.TabIndex = 0
        Me.txtGakKantenTitle.TagSave = True
        Me.txtGakKantenTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtGakKantenTitle.WordWrap = False
        Me.txtGakKantenTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtGakKantenTitle.ページ番号 = 2
        Me.txtGakKantenTitle.図形プロパティ = "GakusyuYosu.HeaderKihon.Kanten"
        Me.txtGakKantenTitle.図形名 = "学習_学習のようす"
        '
        'pnlGakSubject
        '
        Me.pnlGakSubject.Controls.Add(Me.Label8)
        Me.pnlGakSubject.Controls.Add(Me.txtGakSubjectFontSize)
        Me.pnlGakSubject.Controls.Add(Me.Label9)
        Me.pnlGakSubject.Controls.Add(Me.Label2)
        Me.pnlGakSubject.Controls.Add(Me.Label4)
        Me.pnlGakSubject.Controls.Add(Me.txtGakSubjectTitleFontSize)
        Me.pnlGakSubject.Controls.Add(Me.Label7)
        Me.pnlGakSubject.Controls.Add(Me.txtGakSubjectTitle)
        Me.pnlGakSubject.Location = New System.Drawing.Point(106, 44)
        Me.pnlGakSubject.Name = "pnlGakSubject"
        Me.pnlGakSubject.Size = New System.Drawing.Size(448, 24)
        Me.pnlGakSubject.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(416, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "pt"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakSubjectFontSize
        '
        Me.txtGakSubjectFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakSubjectFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakSubjectFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtGakSubjectFontSize.HighlightText = True
        Me.txtGakSubjectFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakSubjectFontSize.Location = New System.Drawing.Point(384, 0)
        Me.txtGakSubjectFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakSubjectFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectFontSize.MoveType = ComControl.ComNumber.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakSubjectFontSize.Name = "txtGakSubjectFontSize"
        Me.txtGakSubjectFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakSubjectFontSize.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtGakSubjectFontSize.Spin = Spin4
        Me.txtGakSubjectFontSize.TabIndex = 2
        Me.txtGakSubjectFontSize.TagSave = True
        Me.txtGakSubjectFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakSubjectFontSize.ページ番号 = 2
        Me.txtGakSubjectFontSize.図形プロパティ = "GakusyuYosu.DetailKihon.SubjectNameFontSize"
        Me.txtGakSubjectFontSize.図形名 = "学習_学習のようす"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(320, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 20)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "内容ﾌｫﾝﾄ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 20)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "ﾀｲﾄﾙ名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(288, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "pt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakSubjectTitleFontSize
        '
        Me.txtGakSubjectTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakSubjectTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakSubjectTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtGakSubjectTitleFontSize.HighlightText = True
        Me.txtGakSubjectTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakSubjectTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtGakSubjectTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakSubjectTitleFontSize.Name = "txtGakSubjectTitleFontSize"
        Me.txtGakSubjectTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtGakSubjectTitleFontSize.Spin = Spin5
        Me.txtGakSubjectTitleFontSize.TabIndex = 1
        Me.txtGakSubjectTitleFontSize.TagSave = True
        Me.txtGakSubjectTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakSubjectTitleFontSize.ページ番号 = 2
        Me.txtGakSubjectTitleFontSize.図形プロパティ = "GakusyuYosu.HeaderKihon.SubjectNameFontSize"
        Me.txtGakSubjectTitleFontSize.図形名 = "学習_学習のようす"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(192, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakSubjectTitle
        '
        Me.txtGakSubjectTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakSubjectTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGakSubjectTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtGakSubjectTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtGakSubjectTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakSubjectTitle.HighlightText = True
        Me.txtGakSubjectTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakSubjectTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakSubjectTitle.MaxLength = 100
        Me.txtGakSubjectTitle.MoveType = ComControl.ComEdit.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakSubjectTitle.Name = "txtGakSubjectTitle"
        Me.txtGakSubjectTitle.NoChangeBackColor = False
        Me.txtGakSubjectTitle.ScrollBarControl = True
        Me.txtGakSubjectTitle.ShowContextMenu = False
        Me.txtGakSubjectTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtGakSubjectTitle.TabIndex = 0
        Me.txtGakSubjectTitle.TagSave = True
        Me.txtGakSubjectTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtGakSubjectTitle.WordWrap = False
        Me.txtGakSubjectTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtGakSubjectTitle.ページ番号 = 2
        Me.txtGakSubjectTitle.図形プロパティ = "GakusyuYosu.HeaderKihon.SubjectName"
        Me.txtGakSubjectTitle.図形名 = "学習_学習のようす"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(24, 44)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 20)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "・教科"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label5.Location = New System.Drawing.Point(24, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "・観点"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkGakHyojiKomoku
        '
        Me.chkGakHyojiKomoku.AutoSize = True
        Me.chkGakHyojiKomoku.Checked = True
        Me.chkGakHyojiKomoku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakHyojiKomoku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakHyojiKomoku.Location = New System.Drawing.Point(8, 20)
        Me.chkGakHyojiKomoku.MoveType = ComControl.ComCheckBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.chkGakHyojiKomoku.Name = "chkGakHyojiKomoku"
        Me.chkGakHyojiKomoku.Size = New System.Drawing.Size(96, 18)
        Me.chkGakHyojiKomoku.TabIndex = 0
        Me.chkGakHyojiKomoku.Text = "項目の表示"
        Me.chkGakHyojiKomoku.UseVisualStyleBackColor = True
        Me.chkGakHyojiKomoku.ページ番号 = 2
        Me.chkGakHyojiKomoku.図形プロパティ = "GakusyuYosu.HeaderKihon.MidashiUmu"
        Me.chkGakHyojiKomoku.図形名 = "学習_学習のようす"
        Me.chkGakHyojiKomoku.関連コントロール1 = Me.pnlGakSubject
        Me.chkGakHyojiKomoku.関連コントロール2 = Me.pnlGakKanten
        Me.chkGakHyojiKomoku.関連コントロール3 = Me.pnlGakKomoku
        '
        'pnlGakTitleAll
        '
        Me.pnlGakTitleAll.Controls.Add(Me.chkGakTitle)
        Me.pnlGakTitleAll.Controls.Add(Me.pnlGakTitle)
        Me.pnlGakTitleAll.Location = New System.Drawing.Point(8, 496)
        Me.pnlGakTitleAll.Name = "pnlGakTitleAll"
        Me.pnlGakTitleAll.Size = New System.Drawing.Size(640, 32)
        Me.pnlGakTitleAll.TabIndex = 24
        '
        'chkGakTitle
        '
        Me.chkGakTitle.AutoSize = True
        Me.chkGakTitle.Checked = True
        Me.chkGakTitle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakTitle.Location = New System.Drawing.Point(8, 8)
        Me.chkGakTitle.MoveType = ComControl.ComCheckBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.chkGakTitle.Name = "chkGakTitle"
        Me.chkGakTitle.Size = New System.Drawing.Size(110, 18)
        Me.chkGakTitle.TabIndex = 0
        Me.chkGakTitle.Text = "学習のようす"
        Me.chkGakTitle.UseVisualStyleBackColor = True
        Me.chkGakTitle.ページ番号 = 2
        Me.chkGakTitle.リアルタイム再描画 = False
        Me.chkGakTitle.図形プロパティ = "GakusyuYosu.HeaderKihon.TitleUmu"
        Me.chkGakTitle.図形名 = "学習_学習のようすタイトル"
        Me.chkGakTitle.関連コントロール1 = Me.pnlGakTitle
        '
        'pnlGakTitle
        '
        Me.pnlGakTitle.Controls.Add(Me.lblHyoGakunenKumiTitle)
        Me.pnlGakTitle.Controls.Add(Me.lblHyoGakunenKumiTitleFontSizeUnit)
        Me.pnlGakTitle.Controls.Add(Me.txtGakTitleFontSize)
        Me.pnlGakTitle.Controls.Add(Me.lblHyoGakunenKumiTitleFontSize)
        Me.pnlGakTitle.Controls.Add(Me.txtGakTitle)
        Me.pnlGakTitle.Location = New System.Drawing.Point(176, 8)
        Me.pnlGakTitle.Name = "pnlGakTitle"
        Me.pnlGakTitle.Size = New System.Drawing.Size(416, 24)
        Me.pnlGakTitle.TabIndex = 1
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
        'txtGakTitleFontSize
        '
        Me.txtGakTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtGakTitleFontSize.HighlightText = True
        Me.txtGakTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakTitleFontSize.Location = New System.Drawing.Point(352, 0)
        Me.txtGakTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakTitleFontSize.Name = "txtGakTitleFontSize"
        Me.txtGakTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtGakTitleFontSize.Spin = Spin7
        Me.txtGakTitleFontSize.TabIndex = 1
        Me.txtGakTitleFontSize.TagSave = True
        Me.txtGakTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakTitleFontSize.ページ番号 = 2
        Me.txtGakTitleFontSize.図形プロパティ = "GakusyuYosu.HeaderKihon.TitleFontSize"
        Me.txtGakTitleFontSize.図形名 = "学習_学習のようすタイトル"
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
        'txtGakTitle
        '
        Me.txtGakTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGakTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtGakTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtGakTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakTitle.HighlightText = True
        Me.txtGakTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakTitle.MaxLength = 100
        Me.txtGakTitle.MoveType = ComControl.ComEdit.遷移タイプ.タブキーとカーソル上下で遷移
        Me.txtGakTitle.Name = "txtGakTitle"
        Me.txtGakTitle.NoChangeBackColor = False
        Me.txtGakTitle.ScrollBarControl = True
        Me.txtGakTitle.ShowContextMenu = False
        Me.txtGakTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtGakTitle.TabIndex = 0
        Me.txtGakTitle.TagSave = True
        Me.txtGakTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtGakTitle.WordWrap = False
        Me.txtGakTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtGakTitle.ページ番号 = 2
        Me.txtGakTitle.図形プロパティ = "GakusyuYosu.HeaderKihon.Title"
        Me.txtGakTitle.図形名 = "学習_学習のようすタイトル"
        '
        'pnlRed
        '
        Me.pnlRed.BackColor = System.Drawing.Color.Red
        Me.pnlRed.Controls.Add(Me.pnlYellow)
        Me.pnlRed.Location = New System.Drawing.Point(8, 456)
        Me.pnlRed.Name = "pnlRed"
        Me.pnlRed.Size = New System.Drawing.Size(376, 40)
        Me.pnlRed.TabIndex = 23
        '
        'pnlYellow
        '
        Me.pnlYellow.BackColor = System.Drawing.Color.White
        Me.pnlYellow.Controls.Add(Me.btnRowChk)
        Me.pnlYellow.Controls.Add(Me.btnRowAll)
        Me.pnlYellow.Controls.Add(Me.Label1)
        Me.pnlYellow.Location = New System.Drawing.Point(1, 1)
        Me.pnlYellow.Name = "pnlYellow"
        Me.pnlYellow.Size = New System.Drawing.Size(374, 38)
        Me.pnlYellow.TabIndex = 0
        '
        'btnRowChk
        '
        Me.btnRowChk.BackColor = System.Drawing.SystemColors.Control
        Me.btnRowChk.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRowChk.Location = New System.Drawing.Point(216, 8)
        Me.btnRowChk.Name = "btnRowChk"
        Me.btnRowChk.Size = New System.Drawing.Size(112, 24)
        Me.btnRowChk.TabIndex = 1
        Me.btnRowChk.Text = "チェックのみ"
        Me.btnRowChk.UseVisualStyleBackColor = False
        '
        'btnRowAll
        '
        Me.btnRowAll.BackColor = System.Drawing.SystemColors.Control
        Me.btnRowAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRowAll.Location = New System.Drawing.Point(96, 8)
        Me.btnRowAll.Name = "btnRowAll"
        Me.btnRowAll.Size = New System.Drawing.Size(112, 24)
        Me.btnRowAll.TabIndex = 0
        Me.btnRowAll.Text = "全て表示"
        Me.btnRowAll.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "評価項目："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.SystemColors.Control
        Me.btnDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.btnDown.Location = New System.Drawing.Point(956, 280)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(32, 32)
        Me.btnDown.TabIndex = 22
        Me.btnDown.Text = "▼"
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.SystemColors.Control
        Me.btnUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.btnUp.Location = New System.Drawing.Point(956, 208)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(32, 32)
        Me.btnUp.TabIndex = 21
        Me.btnUp.Text = "▲"
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'chkGakHyokaHyoji
        '
        Me.chkGakHyokaHyoji.AutoSize = True
        Me.chkGakHyokaHyoji.BackColor = System.Drawing.Color.Lavender
        Me.chkGakHyokaHyoji.Checked = True
        Me.chkGakHyokaHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakHyokaHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.chkGakHyokaHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakHyokaHyoji.Location = New System.Drawing.Point(804, 155)
        Me.chkGakHyokaHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.chkGakHyokaHyoji.Name = "chkGakHyokaHyoji"
        Me.chkGakHyokaHyoji.Size = New System.Drawing.Size(48, 16)
        Me.chkGakHyokaHyoji.TabIndex = 20
        Me.chkGakHyokaHyoji.Text = "表示"
        Me.chkGakHyokaHyoji.UseVisualStyleBackColor = False
        Me.chkGakHyokaHyoji.ページ番号 = 2
        Me.chkGakHyokaHyoji.リアルタイム再描画 = False
        Me.chkGakHyokaHyoji.図形プロパティ = "GakusyuYosu.HeaderKihon.KomokuUmu"
        Me.chkGakHyokaHyoji.図形名 = "学習_学習のようす"
        '
        'chkGakKantenHyoji
        '
        Me.chkGakKantenHyoji.AutoSize = True
        Me.chkGakKantenHyoji.BackColor = System.Drawing.Color.Lavender
        Me.chkGakKantenHyoji.Checked = True
        Me.chkGakKantenHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakKantenHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.chkGakKantenHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakKantenHyoji.Location = New System.Drawing.Point(352, 155)
        Me.chkGakKantenHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.chkGakKantenHyoji.Name = "chkGakKantenHyoji"
        Me.chkGakKantenHyoji.Size = New System.Drawing.Size(48, 16)
        Me.chkGakKantenHyoji.TabIndex = 19
        Me.chkGakKantenHyoji.Text = "表示"
        Me.chkGakKantenHyoji.UseVisualStyleBackColor = False
        Me.chkGakKantenHyoji.ページ番号 = 2
        Me.chkGakKantenHyoji.リアルタイム再描画 = False
        Me.chkGakKantenHyoji.図形プロパティ = "GakusyuYosu.HeaderKihon.KantenUmu"
        Me.chkGakKantenHyoji.図形名 = "学習_学習のようす"
        '
        'chkGakSubjectHyoji
        '
        Me.chkGakSubjectHyoji.AutoSize = True
        Me.chkGakSubjectHyoji.BackColor = System.Drawing.Color.Lavender
        Me.chkGakSubjectHyoji.Checked = True
        Me.chkGakSubjectHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakSubjectHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.chkGakSubjectHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakSubjectHyoji.Location = New System.Drawing.Point(157, 155)
        Me.chkGakSubjectHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.chkGakSubjectHyoji.Name = "chkGakSubjectHyoji"
        Me.chkGakSubjectHyoji.Size = New System.Drawing.Size(48, 16)
        Me.chkGakSubjectHyoji.TabIndex = 18
        Me.chkGakSubjectHyoji.Text = "表示"
        Me.chkGakSubjectHyoji.UseVisualStyleBackColor = False
        Me.chkGakSubjectHyoji.ページ番号 = 2
        Me.chkGakSubjectHyoji.リアルタイム再描画 = False
        Me.chkGakSubjectHyoji.図形プロパティ = "GakusyuYosu.HeaderKihon.SubjectNameUmu"
        Me.chkGakSubjectHyoji.図形名 = "学習_学習のようす"
        '
        'sprGakusyu
        '
        Me.sprGakusyu.AccessibleDescription = "sprGakusyu, Sheet1, Row 0, Column 0, 連番"
        Me.sprGakusyu.AllowUserToTouchZoom = False
        Me.sprGakusyu.AllowUserZoom = False
        Me.sprGakusyu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sprGakusyu.BackColor = System.Drawing.Color.LightYellow
        Me.sprGakusyu.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprGakusyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprGakusyu.CellModified = False
        Me.sprGakusyu.ClipboardPasteFlg = True
        Me.sprGakusyu.ColumnsFromExcel = 2
        Me.sprGakusyu.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprGakusyu.EditCell = Nothing
        Me.sprGakusyu.EditModePermanent = True
        Me.sprGakusyu.EditModeReplace = True
        Me.sprGakusyu.EnterMove = True
        Me.sprGakusyu.ExcelPaste = False
        Me.sprGakusyu.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.排他先頭
        Me.sprGakusyu.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.排他先頭
        Me.sprGakusyu.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprGakusyu.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyu.HorizontalScrollBar.Name = ""
        ScrollBarRenderer13.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyu.HorizontalScrollBar.Renderer = ScrollBarRenderer13
        Me.sprGakusyu.HorizontalScrollBar.TabIndex = 0
        Me.sprGakusyu.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprGakusyu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu.LastExecActionH = ComSpread.ComSpread.最終セルアクション.排他終端
        Me.sprGakusyu.LastExecActionV = ComSpread.ComSpread.最終セルアクション.排他終端
        Me.sprGakusyu.Location = New System.Drawing.Point(8, 150)
        Me.sprGakusyu.MoveCellAction = ComSpread.ComSpread.カーソル方向.右
        Me.sprGakusyu.Name = "sprGakusyu"
        Me.sprGakusyu.PairSpread = Nothing
        Me.sprGakusyu.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.None
        Me.sprGakusyu.PasteFromExcel = True
        Me.sprGakusyu.PasteNextSpread = Nothing
        Me.sprGakusyu.RetainSelectionBlock = False
        Me.sprGakusyu.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprGakusyu.ScrollBarControl = True
        Me.sprGakusyu.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprGakusyu.SetContextMenu = True
        Me.sprGakusyu.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprGakusyu_Sheet1})
        Me.sprGakusyu.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.左
        Me.sprGakusyu.ShowGrippersInEditingStatus = False
        Me.sprGakusyu.Size = New System.Drawing.Size(947, 299)
        Me.sprGakusyu.SubjectWordWrapEndRow = Nothing
        Me.sprGakusyu.SubjectWordWrapPairMoveRow = -1
        Me.sprGakusyu.SubjectWordWrapStaRow = Nothing
        Me.sprGakusyu.TabIndex = 17
        Me.sprGakusyu.TabKeyAction = ComSpread.ComSpread.移動方向.右
        Me.sprGakusyu.TangenWordWrapEndColumn = Nothing
        Me.sprGakusyu.TangenWordWrapStaColumn = Nothing
        Me.sprGakusyu.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyu.VerticalScrollBar.Name = ""
        ScrollBarRenderer14.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyu.VerticalScrollBar.Renderer = ScrollBarRenderer14
        Me.sprGakusyu.VerticalScrollBar.TabIndex = 7
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprGakusyu.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
        Me.sprGakusyu.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap2)
        Me.sprGakusyu.SetViewportTopRow(0, 0, 1)
        Me.sprGakusyu.SetActiveViewport(0, -1, 0)
        '
        'sprGakusyu_Sheet1
        '
        Me.sprGakusyu_Sheet1.Reset()
        Me.sprGakusyu_Sheet1.SheetName = "Sheet1"
        Me.sprGakusyu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprGakusyu_Sheet1.ColumnCount = 8
        Me.sprGakusyu_Sheet1.ColumnFooter.RowCount = 0
        Me.sprGakusyu_Sheet1.RowCount = 1
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).Border = LineBorder1
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).Value = "連番"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Border = LineBorder2
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Value = "表示"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Border = LineBorder3
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Value = "　教科"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).Border = LineBorder4
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).ColumnSpan = 3
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).Value = "観点"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).Border = LineBorder5
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).CellType = TextCellType5
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).Border = LineBorder6
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).CellType = TextCellType6
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).Border = LineBorder7
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).CellType = TextCellType7
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).Value = "評価項目"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).Border = LineBorder8
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).Value = "内容ﾌｫﾝﾄ"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.ColumnFooter.RowCount = 0
        Me.sprGakusyu_Sheet1.ColumnHeader.Visible = False
        Me.sprGakusyu_Sheet1.Columns.Get(0).Width = 48.0!
        Me.sprGakusyu_Sheet1.Columns.Get(1).Width = 48.0!
        Me.sprGakusyu_Sheet1.Columns.Get(2).Width = 104.0!
        Me.sprGakusyu_Sheet1.Columns.Get(3).Width = 24.0!
        Me.sprGakusyu_Sheet1.Columns.Get(4).Width = 80.0!
        Me.sprGakusyu_Sheet1.Columns.Get(5).Width = 104.0!
        Me.sprGakusyu_Sheet1.Columns.Get(6).Width = 520.0!
        Me.sprGakusyu_Sheet1.FrozenRowCount = 1
        Me.sprGakusyu_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprGakusyu_Sheet1.RowHeader.Visible = False
        Me.sprGakusyu_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprGakusyu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(799, 136)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(173, 11)
        Me.Label18.TabIndex = 68
        Me.Label18.Text = "その教科の先頭に移動します。"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(714, 124)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(149, 11)
        Me.Label17.TabIndex = 67
        Me.Label17.Text = "※教科名のボタンを押すと"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGakDefault
        '
        Me.btnGakDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnGakDefault.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGakDefault.Location = New System.Drawing.Point(860, 97)
        Me.btnGakDefault.Name = "btnGakDefault"
        Me.btnGakDefault.Size = New System.Drawing.Size(96, 24)
        Me.btnGakDefault.TabIndex = 16
        Me.btnGakDefault.Text = "クリア"
        Me.btnGakDefault.UseVisualStyleBackColor = False
        '
        'btnDefault
        '
        Me.btnDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnDefault.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDefault.Location = New System.Drawing.Point(740, 97)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(112, 24)
        Me.btnDefault.TabIndex = 15
        Me.btnDefault.Text = "初期値の読込"
        Me.btnDefault.UseVisualStyleBackColor = False
        '
        'btnGakExSave
        '
        Me.btnGakExSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnGakExSave.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGakExSave.Location = New System.Drawing.Point(880, 8)
        Me.btnGakExSave.Name = "btnGakExSave"
        Me.btnGakExSave.Size = New System.Drawing.Size(104, 40)
        Me.btnGakExSave.TabIndex = 3
        Me.btnGakExSave.Text = "Excelで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存"
        Me.btnGakExSave.UseVisualStyleBackColor = False
        '
        'pnlGakZengaki
        '
        Me.pnlGakZengaki.Controls.Add(Me.btnGakZengaki)
        Me.pnlGakZengaki.Location = New System.Drawing.Point(768, 8)
        Me.pnlGakZengaki.Name = "pnlGakZengaki"
        Me.pnlGakZengaki.Size = New System.Drawing.Size(112, 48)
        Me.pnlGakZengaki.TabIndex = 2
        '
        'btnGakZengaki
        '
        Me.btnGakZengaki.BackColor = System.Drawing.SystemColors.Control
        Me.btnGakZengaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGakZengaki.Location = New System.Drawing.Point(0, 0)
        Me.btnGakZengaki.Name = "btnGakZengaki"
        Me.btnGakZengaki.Size = New System.Drawing.Size(104, 40)
        Me.btnGakZengaki.TabIndex = 0
        Me.btnGakZengaki.Text = "前学期を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貼り付け"
        Me.btnGakZengaki.UseVisualStyleBackColor = False
        '
        'btnSubject10
        '
        Me.btnSubject10.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject10.Location = New System.Drawing.Point(638, 123)
        Me.btnSubject10.Name = "btnSubject10"
        Me.btnSubject10.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject10.TabIndex = 14
        Me.btnSubject10.Tag = "10"
        Me.btnSubject10.Text = "外国語"
        Me.btnSubject10.UseVisualStyleBackColor = False
        '
        'btnSubject9
        '
        Me.btnSubject9.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject9.Location = New System.Drawing.Point(568, 123)
        Me.btnSubject9.Name = "btnSubject9"
        Me.btnSubject9.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject9.TabIndex = 13
        Me.btnSubject9.Tag = "9"
        Me.btnSubject9.Text = "体育"
        Me.btnSubject9.UseVisualStyleBackColor = False
        '
        'btnSubject8
        '
        Me.btnSubject8.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject8.Location = New System.Drawing.Point(498, 123)
        Me.btnSubject8.Name = "btnSubject8"
        Me.btnSubject8.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject8.TabIndex = 12
        Me.btnSubject8.Tag = "8"
        Me.btnSubject8.Text = "家庭"
        Me.btnSubject8.UseVisualStyleBackColor = False
        '
        'btnSubject7
        '
        Me.btnSubject7.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject7.Location = New System.Drawing.Point(428, 123)
        Me.btnSubject7.Name = "btnSubject7"
        Me.btnSubject7.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject7.TabIndex = 11
        Me.btnSubject7.Tag = "7"
        Me.btnSubject7.Text = "図工"
        Me.btnSubject7.UseVisualStyleBackColor = False
        '
        'btnSubject6
        '
        Me.btnSubject6.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject6.Location = New System.Drawing.Point(358, 123)
        Me.btnSubject6.Name = "btnSubject6"
        Me.btnSubject6.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject6.TabIndex = 10
        Me.btnSubject6.Tag = "6"
        Me.btnSubject6.Text = "音楽"
        Me.btnSubject6.UseVisualStyleBackColor = False
        '
        'btnSubject5
        '
        Me.btnSubject5.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject5.Location = New System.Drawing.Point(288, 123)
        Me.btnSubject5.Name = "btnSubject5"
        Me.btnSubject5.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject5.TabIndex = 9
        Me.btnSubject5.Tag = "5"
        Me.btnSubject5.Text = "生活"
        Me.btnSubject5.UseVisualStyleBackColor = False
        '
        'btnSubject4
        '
        Me.btnSubject4.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject4.Location = New System.Drawing.Point(218, 123)
        Me.btnSubject4.Name = "btnSubject4"
        Me.btnSubject4.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject4.TabIndex = 8
        Me.btnSubject4.Tag = "4"
        Me.btnSubject4.Text = "理科"
        Me.btnSubject4.UseVisualStyleBackColor = False
        '
        'btnSubject3
        '
        Me.btnSubject3.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject3.Location = New System.Drawing.Point(148, 123)
        Me.btnSubject3.Name = "btnSubject3"
        Me.btnSubject3.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject3.TabIndex = 7
        Me.btnSubject3.Tag = "3"
        Me.btnSubject3.Text = "算数"
        Me.btnSubject3.UseVisualStyleBackColor = False
        '
        'btnSubject2
        '
        Me.btnSubject2.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject2.Location = New System.Drawing.Point(78, 123)
        Me.btnSubject2.Name = "btnSubject2"
        Me.btnSubject2.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject2.TabIndex = 6
        Me.btnSubject2.Tag = "2"
        Me.btnSubject2.Text = "社会"
        Me.btnSubject2.UseVisualStyleBackColor = False
        '
        'btnSubject1
        '
        Me.btnSubject1.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubject1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSubject1.Location = New System.Drawing.Point(8, 123)
        Me.btnSubject1.Name = "btnSubject1"
        Me.btnSubject1.Size = New System.Drawing.Size(70, 24)
        Me.btnSubject1.TabIndex = 5
        Me.btnSubject1.Tag = "1"
        Me.btnSubject1.Text = "国語"
        Me.btnSubject1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(272, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "右クリックメニューで「Excelから貼り付け」ができます。"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnGakKyokaNarabi
        '
        Me.btnGakKyokaNarabi.BackColor = System.Drawing.SystemColors.Control
        Me.btnGakKyokaNarabi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGakKyokaNarabi.Location = New System.Drawing.Point(8, 97)
        Me.btnGakKyokaNarabi.Name = "btnGakKyokaNarabi"
        Me.btnGakKyokaNarabi.Size = New System.Drawing.Size(128, 24)
        Me.btnGakKyokaNarabi.TabIndex = 4
        Me.btnGakKyokaNarabi.Text = "教科名・並び順"
        Me.btnGakKyokaNarabi.UseVisualStyleBackColor = False
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl6.ForeColor = System.Drawing.Color.Red
        Me.lbl6.Location = New System.Drawing.Point(304, 56)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(288, 20)
        Me.lbl6.TabIndex = 10
        Me.lbl6.Text = "※全学年・全学期の設定をしてください。"
        Me.lbl6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbGakGaki
        '
        Me.cmbGakGaki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakGaki.FirstBrank = False
        Me.cmbGakGaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbGakGaki.FormattingEnabled = True
        Me.cmbGakGaki.IntegralHeight = False
        Me.cmbGakGaki.Location = New System.Drawing.Point(418, 32)
        Me.cmbGakGaki.MoveType = ComControl.ComClassicComboBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.cmbGakGaki.Name = "cmbGakGaki"
        Me.cmbGakGaki.Size = New System.Drawing.Size(96, 20)
        Me.cmbGakGaki.TabIndex = 1
        Me.cmbGakGaki.Value = ""
        '
        'cmbGakNen
        '
        Me.cmbGakNen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakNen.FirstBrank = False
        Me.cmbGakNen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbGakNen.FormattingEnabled = True
        Me.cmbGakNen.IntegralHeight = False
        Me.cmbGakNen.Location = New System.Drawing.Point(307, 32)
        Me.cmbGakNen.MoveType = ComControl.ComClassicComboBox.遷移タイプ.タブキーとカーソル上下で遷移
        Me.cmbGakNen.Name = "cmbGakNen"
        Me.cmbGakNen.Size = New System.Drawing.Size(96, 20)
        Me.cmbGakNen.TabIndex = 0
        Me.cmbGakNen.Value = ""
        '
        'lblTitleGakusyu
        '
        Me.lblTitleGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleGakusyu.ForeColor = System.Drawing.Color.Black
        Me.lblTitleGakusyu.Location = New System.Drawing.Point(40, 32)
        Me.lblTitleGakusyu.Name = "lblTitleGakusyu"
        Me.lblTitleGakusyu.Size = New System.Drawing.Size(120, 20)
        Me.lblTitleGakusyu.TabIndex = 2
        Me.lblTitleGakusyu.Text = "学習のようす"
        Me.lblTitleGakusyu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.Red
        Me.lbl4.Location = New System.Drawing.Point(16, 32)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(24, 20)
        Me.lbl4.TabIndex = 1
        Me.lbl4.Text = "■"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F_HensyuGak1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlGakusyuYosu)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuGak1"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "学習のようすの編集"
        Me.pnlGakusyuYosu.ResumeLayout(False)
        Me.pnlGakusyuYosu.PerformLayout()
        CType(Me.numDefault, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGakHyojiKomoku.ResumeLayout(False)
        Me.gpbGakHyojiKomoku.PerformLayout()
        Me.pnlGakKomoku.ResumeLayout(False)
        CType(Me.txtGakKomokuTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakKomokuTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakKanten.ResumeLayout(False)
        Me.pnlGakKanten.PerformLayout()
        CType(Me.txtGakKantenFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakKantenTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakKantenTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakSubject.ResumeLayout(False)
        CType(Me.txtGakSubjectFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakSubjectTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakSubjectTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakTitleAll.ResumeLayout(False)
        Me.pnlGakTitleAll.PerformLayout()
        Me.pnlGakTitle.ResumeLayout(False)
        CType(Me.txtGakTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRed.ResumeLayout(False)
        Me.pnlYellow.ResumeLayout(False)
        CType(Me.sprGakusyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprGakusyu_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakZengaki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
