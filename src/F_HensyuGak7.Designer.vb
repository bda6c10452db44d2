Partial Class F_HensyuGak7
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin9 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Dim Spin10 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin
        Spin4 = New GrapeCity.Win.Input.Interop.Spin
        Dim DefaultScrollBarRenderer5 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim DefaultScrollBarRenderer6 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim InputMap1 As FarPoint.Win.Spread.InputMap
        Dim InputMap2 As FarPoint.Win.Spread.InputMap
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder2 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder3 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder4 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder5 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder6 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim LineBorder7 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim LineBorder8 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim LineBorder9 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuGak7))
        Me.pnlGakusyuYosu = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnAllSet = New ComControl.ComButtonStandard
        Me.Label3 = New System.Windows.Forms.Label
        Me.numDefault = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label26 = New System.Windows.Forms.Label
        Me.chkKobetuOption = New PRJ_TsutiSakusei.TsutiCheckBox
        Me.btnClose = New ComControl.ComButtonStandard
        Me.gpbGakHyojiKomoku = New System.Windows.Forms.GroupBox
        Me.pnlGakSyoken = New System.Windows.Forms.Panel
        Me.txtGakSyokenMojiSu = New PRJ_TsutiSakusei.TsutiMojiSu
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblSeiMojiSu1 = New System.Windows.Forms.Label
        Me.txtGakSyokenFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.lblSeiMojiSu = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtGakSyokenTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtGakSyokenTitle = New PRJ_TsutiSakusei.TsutiTextString
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnlGakKomoku = New System.Windows.Forms.Panel
        Me.TsutiMojiSu1 = New PRJ_TsutiSakusei.TsutiMojiSu
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtGakKomokuFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtGakKomokuTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtGakKomokuTitle = New PRJ_TsutiSakusei.TsutiTextString
        Me.pnlGakSubject = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtGakSubjectFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtGakSubjectTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtGakSubjectTitle = New PRJ_TsutiSakusei.TsutiTextString
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.chkGakHyojiKomoku = New PRJ_TsutiSakusei.TsutiCheckBox
        Me.pnlGakTitleAll = New System.Windows.Forms.Panel
        Me.chkGakTitle = New PRJ_TsutiSakusei.TsutiCheckBox
        Me.pnlGakTitle = New System.Windows.Forms.Panel
        Me.lblHyoGakunenKumiTitle = New System.Windows.Forms.Label
        Me.lblHyoGakunenKumiTitleFontSizeUnit = New System.Windows.Forms.Label
        Me.txtGakTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize
        Me.lblHyoGakunenKumiTitleFontSize = New System.Windows.Forms.Label
        Me.txtGakTitle = New PRJ_TsutiSakusei.TsutiTextString
        Me.chkGakHyokaHyoji = New PRJ_TsutiSakusei.TsutiCheckBox
        Me.chkGakSubjectHyoji = New PRJ_TsutiSakusei.TsutiCheckBox
        Me.sprGakusyu = New ComSpread.ComSpread
        Me.sprGakusyu_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.btnGakExSave = New ComControl.ComButtonStandard
        Me.pnlGakZengaki = New System.Windows.Forms.Panel
        Me.btnGakZengaki = New ComControl.ComButtonStandard
        Me.btnGakKyokaNarabi = New ComControl.ComButtonStandard
        Me.lbl6 = New System.Windows.Forms.Label
        Me.cmbGakGaki = New ComControl.ComClassicComboBox
        Me.cmbGakNen = New ComControl.ComClassicComboBox
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lblTitleGakusyu = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        InputMap1 = New FarPoint.Win.Spread.InputMap
        InputMap2 = New FarPoint.Win.Spread.InputMap
        Me.pnlGakusyuYosu.SuspendLayout()
        CType(Me.numDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGakHyojiKomoku.SuspendLayout()
        Me.pnlGakSyoken.SuspendLayout()
        CType(Me.txtGakSyokenMojiSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakSyokenFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakSyokenTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakSyokenTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakKomoku.SuspendLayout()
        CType(Me.TsutiMojiSu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakKomokuFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakKomokuTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakKomokuTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakSubject.SuspendLayout()
        CType(Me.txtGakSubjectFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakSubjectTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakSubjectTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakTitleAll.SuspendLayout()
        Me.pnlGakTitle.SuspendLayout()
        CType(Me.txtGakTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGakTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprGakusyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprGakusyu_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGakZengaki.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGakusyuYosu
        '
        Me.pnlGakusyuYosu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlGakusyuYosu.Controls.Add(Me.Label23)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label18)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnAllSet)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label3)
        Me.pnlGakusyuYosu.Controls.Add(Me.numDefault)
        Me.pnlGakusyuYosu.Controls.Add(Me.Label26)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkKobetuOption)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnClose)
        Me.pnlGakusyuYosu.Controls.Add(Me.gpbGakHyojiKomoku)
        Me.pnlGakusyuYosu.Controls.Add(Me.pnlGakTitleAll)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkGakHyokaHyoji)
        Me.pnlGakusyuYosu.Controls.Add(Me.chkGakSubjectHyoji)
        Me.pnlGakusyuYosu.Controls.Add(Me.sprGakusyu)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnGakExSave)
        Me.pnlGakusyuYosu.Controls.Add(Me.pnlGakZengaki)
        Me.pnlGakusyuYosu.Controls.Add(Me.btnGakKyokaNarabi)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl6)
        Me.pnlGakusyuYosu.Controls.Add(Me.cmbGakGaki)
        Me.pnlGakusyuYosu.Controls.Add(Me.cmbGakNen)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl5)
        Me.pnlGakusyuYosu.Controls.Add(Me.lblTitleGakusyu)
        Me.pnlGakusyuYosu.Controls.Add(Me.lbl4)
        Me.pnlGakusyuYosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlGakusyuYosu.Location = New System.Drawing.Point(8, 8)
        Me.pnlGakusyuYosu.Name = "pnlGakusyuYosu"
        Me.pnlGakusyuYosu.Size = New System.Drawing.Size(868, 705)
        Me.pnlGakusyuYosu.TabIndex = 0
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Lavender
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(717, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(121, 24)
        Me.Label23.TabIndex = 92
        Me.Label23.Text = "所見"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Lavender
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(597, 92)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 24)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "評価項目"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAllSet
        '
        Me.btnAllSet.Location = New System.Drawing.Point(770, 468)
        Me.btnAllSet.Name = "btnAllSet"
        Me.btnAllSet.Size = New System.Drawing.Size(85, 26)
        Me.btnAllSet.TabIndex = 91
        Me.btnAllSet.Text = "一括設定"
        Me.btnAllSet.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(745, 472)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 20)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "pt"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numDefault
        '
        Me.numDefault.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.numDefault.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.numDefault.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.numDefault.HighlightText = True
        Me.numDefault.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.numDefault.Location = New System.Drawing.Point(713, 472)
        Me.numDefault.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numDefault.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDefault.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.numDefault.Name = "numDefault"
        Me.numDefault.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numDefault.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.numDefault.Spin = Spin7
        Me.numDefault.TabIndex = 88
        Me.numDefault.TagSave = True
        Me.numDefault.Value = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numDefault.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.numDefault.ページ番号 = 2
        Me.numDefault.リアルタイム再描画 = False
        Me.numDefault.図形プロパティ = "TokuGakuYosu.DetailKihon.HyokaFontSize"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(649, 472)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 20)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "内容ﾌｫﾝﾄ"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkKobetuOption
        '
        Me.chkKobetuOption.AutoSize = True
        Me.chkKobetuOption.Location = New System.Drawing.Point(253, 93)
        Me.chkKobetuOption.Name = "chkKobetuOption"
        Me.chkKobetuOption.Size = New System.Drawing.Size(222, 18)
        Me.chkKobetuOption.TabIndex = 18
        Me.chkKobetuOption.Text = "評価項目を児童単位に編集する"
        Me.chkKobetuOption.UseVisualStyleBackColor = True
        Me.chkKobetuOption.ページ番号 = 2
        Me.chkKobetuOption.図形プロパティ = "TokuGakuYosu.HeaderKihon.KobetsuOption"
        Me.chkKobetuOption.図形名 = "学習_学習のようす所見評価"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(678, 670)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 26
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbGakHyojiKomoku
        '
        Me.gpbGakHyojiKomoku.Controls.Add(Me.pnlGakSyoken)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.Label13)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.pnlGakKomoku)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.pnlGakSubject)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.Label16)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.Label6)
        Me.gpbGakHyojiKomoku.Controls.Add(Me.chkGakHyojiKomoku)
        Me.gpbGakHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbGakHyojiKomoku.Location = New System.Drawing.Point(8, 536)
        Me.gpbGakHyojiKomoku.Name = "gpbGakHyojiKomoku"
        Me.gpbGakHyojiKomoku.Size = New System.Drawing.Size(765, 130)
        Me.gpbGakHyojiKomoku.TabIndex = 25
        Me.gpbGakHyojiKomoku.TabStop = False
        Me.gpbGakHyojiKomoku.Text = "表示項目などの編集"
        '
        'pnlGakSyoken
        '
        Me.pnlGakSyoken.Controls.Add(Me.txtGakSyokenMojiSu)
        Me.pnlGakSyoken.Controls.Add(Me.Label1)
        Me.pnlGakSyoken.Controls.Add(Me.lblSeiMojiSu1)
        Me.pnlGakSyoken.Controls.Add(Me.txtGakSyokenFontSize)
        Me.pnlGakSyoken.Controls.Add(Me.lblSeiMojiSu)
        Me.pnlGakSyoken.Controls.Add(Me.Label5)
        Me.pnlGakSyoken.Controls.Add(Me.Label10)
        Me.pnlGakSyoken.Controls.Add(Me.Label11)
        Me.pnlGakSyoken.Controls.Add(Me.txtGakSyokenTitleFontSize)
        Me.pnlGakSyoken.Controls.Add(Me.Label12)
        Me.pnlGakSyoken.Controls.Add(Me.txtGakSyokenTitle)
        Me.pnlGakSyoken.Location = New System.Drawing.Point(128, 100)
        Me.pnlGakSyoken.Name = "pnlGakSyoken"
        Me.pnlGakSyoken.Size = New System.Drawing.Size(624, 24)
        Me.pnlGakSyoken.TabIndex = 4
        '
        'txtGakSyokenMojiSu
        '
        Me.txtGakSyokenMojiSu.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakSyokenMojiSu.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakSyokenMojiSu.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakSyokenMojiSu.HighlightText = True
        Me.txtGakSyokenMojiSu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakSyokenMojiSu.Location = New System.Drawing.Point(542, 0)
        Me.txtGakSyokenMojiSu.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtGakSyokenMojiSu.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSyokenMojiSu.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakSyokenMojiSu.Name = "txtGakSyokenMojiSu"
        Me.txtGakSyokenMojiSu.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakSyokenMojiSu.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtGakSyokenMojiSu.Spin = Spin3
        Me.txtGakSyokenMojiSu.TabIndex = 3
        Me.txtGakSyokenMojiSu.TagSave = True
        Me.txtGakSyokenMojiSu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSyokenMojiSu.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakSyokenMojiSu.Visible = False
        Me.txtGakSyokenMojiSu.ページ番号 = 2
        Me.txtGakSyokenMojiSu.リアルタイム再描画 = False
        Me.txtGakSyokenMojiSu.図形プロパティ = "TokuGakuYosu.DetailKihon.HyokaMojisu"
        Me.txtGakSyokenMojiSu.図形名 = "学習_学習のようす所見評価"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(416, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "pt"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'lblSeiMojiSu1
        '
        Me.lblSeiMojiSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu1.Location = New System.Drawing.Point(582, 0)
        Me.lblSeiMojiSu1.Name = "lblSeiMojiSu1"
        Me.lblSeiMojiSu1.Size = New System.Drawing.Size(40, 20)
        Me.lblSeiMojiSu1.TabIndex = 21
        Me.lblSeiMojiSu1.Text = "文字"
        Me.lblSeiMojiSu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSeiMojiSu1.Visible = False
        '
        'txtGakSyokenFontSize
        '
        Me.txtGakSyokenFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakSyokenFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakSyokenFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakSyokenFontSize.HighlightText = True
        Me.txtGakSyokenFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakSyokenFontSize.Location = New System.Drawing.Point(384, 0)
        Me.txtGakSyokenFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakSyokenFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSyokenFontSize.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakSyokenFontSize.Name = "txtGakSyokenFontSize"
        Me.txtGakSyokenFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakSyokenFontSize.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtGakSyokenFontSize.Spin = Spin5
        Me.txtGakSyokenFontSize.TabIndex = 2
        Me.txtGakSyokenFontSize.TagSave = True
        Me.txtGakSyokenFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSyokenFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakSyokenFontSize.Visible = False
        Me.txtGakSyokenFontSize.ページ番号 = 2
        Me.txtGakSyokenFontSize.リアルタイム再描画 = False
        Me.txtGakSyokenFontSize.図形プロパティ = "TokuGakuYosu.DetailKihon.HyokaFontSize"
        Me.txtGakSyokenFontSize.図形名 = "学習_学習のようす所見評価"
        '
        'lblSeiMojiSu
        '
        Me.lblSeiMojiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu.Location = New System.Drawing.Point(446, 0)
        Me.lblSeiMojiSu.Name = "lblSeiMojiSu"
        Me.lblSeiMojiSu.Size = New System.Drawing.Size(96, 20)
        Me.lblSeiMojiSu.TabIndex = 19
        Me.lblSeiMojiSu.Text = "目安の文字数"
        Me.lblSeiMojiSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSeiMojiSu.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(320, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "内容ﾌｫﾝﾄ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "ﾀｲﾄﾙ名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(288, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 20)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "pt"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakSyokenTitleFontSize
        '
        Me.txtGakSyokenTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakSyokenTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakSyokenTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakSyokenTitleFontSize.HighlightText = True
        Me.txtGakSyokenTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakSyokenTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtGakSyokenTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakSyokenTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSyokenTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakSyokenTitleFontSize.Name = "txtGakSyokenTitleFontSize"
        Me.txtGakSyokenTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakSyokenTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtGakSyokenTitleFontSize.Spin = Spin6
        Me.txtGakSyokenTitleFontSize.TabIndex = 1
        Me.txtGakSyokenTitleFontSize.TagSave = True
        Me.txtGakSyokenTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSyokenTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakSyokenTitleFontSize.ページ番号 = 2
        Me.txtGakSyokenTitleFontSize.リアルタイム再描画 = False
        Me.txtGakSyokenTitleFontSize.図形プロパティ = "TokuGakuYosu.HeaderKihon.HyokaFontSize"
        Me.txtGakSyokenTitleFontSize.図形名 = "学習_学習のようす所見評価"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(192, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakSyokenTitle
        '
        Me.txtGakSyokenTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakSyokenTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGakSyokenTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtGakSyokenTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtGakSyokenTitle.GridLine = New GrapeCity.Win.Input.Interop.[Line](GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakSyokenTitle.HighlightText = True
        Me.txtGakSyokenTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakSyokenTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakSyokenTitle.MaxLength = 100
        Me.txtGakSyokenTitle.MoveType = ComControl.ComEdit.遷移タイプ.開放
        Me.txtGakSyokenTitle.Name = "txtGakSyokenTitle"
        Me.txtGakSyokenTitle.NoChangeBackColor = False
        Me.txtGakSyokenTitle.ScrollBarControl = True
        Me.txtGakSyokenTitle.ShowContextMenu = False
        Me.txtGakSyokenTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtGakSyokenTitle.TabIndex = 0
        Me.txtGakSyokenTitle.TagSave = True
        Me.txtGakSyokenTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtGakSyokenTitle.WordWrap = False
        Me.txtGakSyokenTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtGakSyokenTitle.ページ番号 = 2
        Me.txtGakSyokenTitle.リアルタイム再描画 = False
        Me.txtGakSyokenTitle.図形プロパティ = "TokuGakuYosu.HeaderKihon.Hyoka"
        Me.txtGakSyokenTitle.図形名 = "学習_学習のようす所見評価"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(24, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 20)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "・所見"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlGakKomoku
        '
        Me.pnlGakKomoku.Controls.Add(Me.TsutiMojiSu1)
        Me.pnlGakKomoku.Controls.Add(Me.Label15)
        Me.pnlGakKomoku.Controls.Add(Me.Label17)
        Me.pnlGakKomoku.Controls.Add(Me.txtGakKomokuFontSize)
        Me.pnlGakKomoku.Controls.Add(Me.Label19)
        Me.pnlGakKomoku.Controls.Add(Me.Label20)
        Me.pnlGakKomoku.Controls.Add(Me.Label14)
        Me.pnlGakKomoku.Controls.Add(Me.Label21)
        Me.pnlGakKomoku.Controls.Add(Me.txtGakKomokuTitleFontSize)
        Me.pnlGakKomoku.Controls.Add(Me.Label22)
        Me.pnlGakKomoku.Controls.Add(Me.txtGakKomokuTitle)
        Me.pnlGakKomoku.Location = New System.Drawing.Point(128, 72)
        Me.pnlGakKomoku.Name = "pnlGakKomoku"
        Me.pnlGakKomoku.Size = New System.Drawing.Size(624, 24)
        Me.pnlGakKomoku.TabIndex = 3
        '
        'TsutiMojiSu1
        '
        Me.TsutiMojiSu1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TsutiMojiSu1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.TsutiMojiSu1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.TsutiMojiSu1.HighlightText = True
        Me.TsutiMojiSu1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TsutiMojiSu1.Location = New System.Drawing.Point(542, 2)
        Me.TsutiMojiSu1.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TsutiMojiSu1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiMojiSu1.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.TsutiMojiSu1.Name = "TsutiMojiSu1"
        Me.TsutiMojiSu1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TsutiMojiSu1.Size = New System.Drawing.Size(32, 20)
        Spin8.Enabled = False
        Me.TsutiMojiSu1.Spin = Spin8
        Me.TsutiMojiSu1.TabIndex = 3
        Me.TsutiMojiSu1.TagSave = True
        Me.TsutiMojiSu1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiMojiSu1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.TsutiMojiSu1.Visible = False
        Me.TsutiMojiSu1.ページ番号 = 2
        Me.TsutiMojiSu1.リアルタイム再描画 = False
        Me.TsutiMojiSu1.図形プロパティ = "TokuGakuYosu.DetailKihon.KomokuMojisu"
        Me.TsutiMojiSu1.図形名 = "学習_学習のようす所見評価"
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
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(582, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 20)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "文字"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.Visible = False
        '
        'txtGakKomokuFontSize
        '
        Me.txtGakKomokuFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGakKomokuFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtGakKomokuFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakKomokuFontSize.HighlightText = True
        Me.txtGakKomokuFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakKomokuFontSize.Location = New System.Drawing.Point(384, 0)
        Me.txtGakKomokuFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakKomokuFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKomokuFontSize.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakKomokuFontSize.Name = "txtGakKomokuFontSize"
        Me.txtGakKomokuFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakKomokuFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtGakKomokuFontSize.Spin = Spin1
        Me.txtGakKomokuFontSize.TabIndex = 2
        Me.txtGakKomokuFontSize.TagSave = True
        Me.txtGakKomokuFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKomokuFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakKomokuFontSize.Visible = False
        Me.txtGakKomokuFontSize.ページ番号 = 2
        Me.txtGakKomokuFontSize.リアルタイム再描画 = False
        Me.txtGakKomokuFontSize.図形プロパティ = "TokuGakuYosu.DetailKihon.KomokuFontSize"
        Me.txtGakKomokuFontSize.図形名 = "学習_学習のようす所見評価"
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
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(446, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 20)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "目安の文字数"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Visible = False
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
        Me.txtGakKomokuTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakKomokuTitleFontSize.HighlightText = True
        Me.txtGakKomokuTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakKomokuTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtGakKomokuTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakKomokuTitleFontSize.Name = "txtGakKomokuTitleFontSize"
        Me.txtGakKomokuTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin9.Enabled = False
        Me.txtGakKomokuTitleFontSize.Spin = Spin9
        Me.txtGakKomokuTitleFontSize.TabIndex = 1
        Me.txtGakKomokuTitleFontSize.TagSave = True
        Me.txtGakKomokuTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakKomokuTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakKomokuTitleFontSize.ページ番号 = 2
        Me.txtGakKomokuTitleFontSize.リアルタイム再描画 = False
        Me.txtGakKomokuTitleFontSize.図形プロパティ = "TokuGakuYosu.HeaderKihon.KomokuFontSize"
        Me.txtGakKomokuTitleFontSize.図形名 = "学習_学習のようす所見評価"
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
        Me.txtGakKomokuTitle.GridLine = New GrapeCity.Win.Input.Interop.[Line](GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakKomokuTitle.HighlightText = True
        Me.txtGakKomokuTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakKomokuTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakKomokuTitle.MaxLength = 100
        Me.txtGakKomokuTitle.MoveType = ComControl.ComEdit.遷移タイプ.開放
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
        Me.txtGakKomokuTitle.リアルタイム再描画 = False
        Me.txtGakKomokuTitle.図形プロパティ = "TokuGakuYosu.HeaderKihon.Komoku"
        Me.txtGakKomokuTitle.図形名 = "学習_学習のようす所見評価"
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
        Me.pnlGakSubject.Location = New System.Drawing.Point(128, 44)
        Me.pnlGakSubject.Name = "pnlGakSubject"
        Me.pnlGakSubject.Size = New System.Drawing.Size(622, 24)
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
        Me.txtGakSubjectFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakSubjectFontSize.HighlightText = True
        Me.txtGakSubjectFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakSubjectFontSize.Location = New System.Drawing.Point(384, 0)
        Me.txtGakSubjectFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakSubjectFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectFontSize.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakSubjectFontSize.Name = "txtGakSubjectFontSize"
        Me.txtGakSubjectFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakSubjectFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtGakSubjectFontSize.Spin = Spin2
        Me.txtGakSubjectFontSize.TabIndex = 2
        Me.txtGakSubjectFontSize.TagSave = True
        Me.txtGakSubjectFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakSubjectFontSize.ページ番号 = 2
        Me.txtGakSubjectFontSize.リアルタイム再描画 = False
        Me.txtGakSubjectFontSize.図形プロパティ = "TokuGakuYosu.DetailKihon.SubjectNameFontSize"
        Me.txtGakSubjectFontSize.図形名 = "学習_学習のようす所見評価"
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
        Me.txtGakSubjectTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakSubjectTitleFontSize.HighlightText = True
        Me.txtGakSubjectTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakSubjectTitleFontSize.Location = New System.Drawing.Point(256, 0)
        Me.txtGakSubjectTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakSubjectTitleFontSize.Name = "txtGakSubjectTitleFontSize"
        Me.txtGakSubjectTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin10.Enabled = False
        Me.txtGakSubjectTitleFontSize.Spin = Spin10
        Me.txtGakSubjectTitleFontSize.TabIndex = 1
        Me.txtGakSubjectTitleFontSize.TagSave = True
        Me.txtGakSubjectTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakSubjectTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakSubjectTitleFontSize.ページ番号 = 2
        Me.txtGakSubjectTitleFontSize.リアルタイム再描画 = False
        Me.txtGakSubjectTitleFontSize.図形プロパティ = "TokuGakuYosu.HeaderKihon.SubjectNameFontSize"
        Me.txtGakSubjectTitleFontSize.図形名 = "学習_学習のようす所見評価"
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
        Me.txtGakSubjectTitle.GridLine = New GrapeCity.Win.Input.Interop.[Line](GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakSubjectTitle.HighlightText = True
        Me.txtGakSubjectTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakSubjectTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakSubjectTitle.MaxLength = 100
        Me.txtGakSubjectTitle.MoveType = ComControl.ComEdit.遷移タイプ.開放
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
        Me.txtGakSubjectTitle.リアルタイム再描画 = False
        Me.txtGakSubjectTitle.図形プロパティ = "TokuGakuYosu.HeaderKihon.SubjectName"
        Me.txtGakSubjectTitle.図形名 = "学習_学習のようす所見評価"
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
        Me.Label6.Location = New System.Drawing.Point(24, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "・評価項目"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkGakHyojiKomoku
        '
        Me.chkGakHyojiKomoku.AutoSize = True
        Me.chkGakHyojiKomoku.Checked = True
        Me.chkGakHyojiKomoku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakHyojiKomoku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakHyojiKomoku.Location = New System.Drawing.Point(8, 23)
        Me.chkGakHyojiKomoku.MoveType = ComControl.ComCheckBox.遷移タイプ.FalseだったらEnterで遷移
        Me.chkGakHyojiKomoku.Name = "chkGakHyojiKomoku"
        Me.chkGakHyojiKomoku.Size = New System.Drawing.Size(96, 18)
        Me.chkGakHyojiKomoku.TabIndex = 0
        Me.chkGakHyojiKomoku.Text = "項目の表示"
        Me.chkGakHyojiKomoku.UseVisualStyleBackColor = True
        Me.chkGakHyojiKomoku.ページ番号 = 2
        Me.chkGakHyojiKomoku.リアルタイム再描画 = False
        Me.chkGakHyojiKomoku.図形プロパティ = "TokuGakuYosu.HeaderKihon.MidashiUmu"
        Me.chkGakHyojiKomoku.図形名 = "学習_学習のようす所見評価"
        Me.chkGakHyojiKomoku.関連コントロール1 = Me.pnlGakSubject
        Me.chkGakHyojiKomoku.関連コントロール2 = Me.pnlGakKomoku
        Me.chkGakHyojiKomoku.関連コントロール3 = Me.pnlGakSyoken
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
        Me.chkGakTitle.MoveType = ComControl.ComCheckBox.遷移タイプ.FalseだったらEnterで遷移
        Me.chkGakTitle.Name = "chkGakTitle"
        Me.chkGakTitle.Size = New System.Drawing.Size(110, 18)
        Me.chkGakTitle.TabIndex = 0
        Me.chkGakTitle.Text = "学習のようす"
        Me.chkGakTitle.UseVisualStyleBackColor = True
        Me.chkGakTitle.ページ番号 = 2
        Me.chkGakTitle.リアルタイム再描画 = False
        Me.chkGakTitle.図形プロパティ = "TokuGakuYosu.HeaderKihon.TitleUmu"
        Me.chkGakTitle.図形名 = "学習_学習のようす所見評価タイトル"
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
        Me.txtGakTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(CType(0, Short), GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(CType(0, Short), GrapeCity.Win.Input.Interop.Visibility))
        Me.txtGakTitleFontSize.HighlightText = True
        Me.txtGakTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGakTitleFontSize.Location = New System.Drawing.Point(352, 0)
        Me.txtGakTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGakTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.FalseだったらEnterで遷移
        Me.txtGakTitleFontSize.Name = "txtGakTitleFontSize"
        Me.txtGakTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGakTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtGakTitleFontSize.Spin = Spin4
        Me.txtGakTitleFontSize.TabIndex = 1
        Me.txtGakTitleFontSize.TagSave = True
        Me.txtGakTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtGakTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtGakTitleFontSize.ページ番号 = 2
        Me.txtGakTitleFontSize.リアルタイム再描画 = False
        Me.txtGakTitleFontSize.図形プロパティ = "TokuGakuYosu.HeaderKihon.TitleFontSize"
        Me.txtGakTitleFontSize.図形名 = "学習_学習のようす所見評価タイトル"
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
        Me.txtGakTitle.GridLine = New GrapeCity.Win.Input.Interop.[Line](GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtGakTitle.HighlightText = True
        Me.txtGakTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGakTitle.Location = New System.Drawing.Point(56, 0)
        Me.txtGakTitle.MaxLength = 100
        Me.txtGakTitle.MoveType = ComControl.ComEdit.遷移タイプ.開放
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
        Me.txtGakTitle.リアルタイム再描画 = False
        Me.txtGakTitle.図形プロパティ = "TokuGakuYosu.HeaderKihon.Title"
        Me.txtGakTitle.図形名 = "学習_学習のようす所見評価タイトル"
        '
        'chkGakHyokaHyoji
        '
        Me.chkGakHyokaHyoji.AutoSize = True
        Me.chkGakHyokaHyoji.BackColor = System.Drawing.Color.Lavender
        Me.chkGakHyokaHyoji.Checked = True
        Me.chkGakHyokaHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakHyokaHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.chkGakHyokaHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakHyokaHyoji.Location = New System.Drawing.Point(541, 119)
        Me.chkGakHyokaHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.FalseだったらEnterで遷移
        Me.chkGakHyokaHyoji.Name = "chkGakHyokaHyoji"
        Me.chkGakHyokaHyoji.Size = New System.Drawing.Size(48, 16)
        Me.chkGakHyokaHyoji.TabIndex = 20
        Me.chkGakHyokaHyoji.Text = "表示"
        Me.chkGakHyokaHyoji.UseVisualStyleBackColor = False
        Me.chkGakHyokaHyoji.ページ番号 = 2
        Me.chkGakHyokaHyoji.リアルタイム再描画 = False
        Me.chkGakHyokaHyoji.図形プロパティ = "TokuGakuYosu.HeaderKihon.KomokuUmu"
        Me.chkGakHyokaHyoji.図形名 = "学習_学習のようす所見評価"
        '
        'chkGakSubjectHyoji
        '
        Me.chkGakSubjectHyoji.AutoSize = True
        Me.chkGakSubjectHyoji.BackColor = System.Drawing.Color.Lavender
        Me.chkGakSubjectHyoji.Checked = True
        Me.chkGakSubjectHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGakSubjectHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.chkGakSubjectHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakSubjectHyoji.Location = New System.Drawing.Point(108, 119)
        Me.chkGakSubjectHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.FalseだったらEnterで遷移
        Me.chkGakSubjectHyoji.Name = "chkGakSubjectHyoji"
        Me.chkGakSubjectHyoji.Size = New System.Drawing.Size(48, 16)
        Me.chkGakSubjectHyoji.TabIndex = 18
        Me.chkGakSubjectHyoji.Text = "表示"
        Me.chkGakSubjectHyoji.UseVisualStyleBackColor = False
        Me.chkGakSubjectHyoji.ページ番号 = 2
        Me.chkGakSubjectHyoji.リアルタイム再描画 = False
        Me.chkGakSubjectHyoji.図形プロパティ = "TokuGakuYosu.HeaderKihon.SubjectNameUmu"
        Me.chkGakSubjectHyoji.図形名 = "学習_学習のようす所見評価"
        '
        'sprGakusyu
        '
        Me.sprGakusyu.AccessibleDescription = "sprGakusyu, Sheet1, Row 0, Column 0, 表示"
        Me.sprGakusyu.AllowUserToTouchZoom = False
        Me.sprGakusyu.AllowUserZoom = False
        Me.sprGakusyu.BackColor = System.Drawing.Color.LightYellow
        Me.sprGakusyu.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprGakusyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprGakusyu.CellModified = False
        Me.sprGakusyu.ClipboardPasteFlg = True
        Me.sprGakusyu.ColumnsFromExcel = 1
        Me.sprGakusyu.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprGakusyu.EditCell = Nothing
        Me.sprGakusyu.EditModePermanent = True
        Me.sprGakusyu.EditModeReplace = True
        Me.sprGakusyu.EnterMove = True
        Me.sprGakusyu.ExcelPaste = False
        Me.sprGakusyu.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.先頭の列へ移動
        Me.sprGakusyu.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.先頭の列へ移動
        Me.sprGakusyu.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprGakusyu.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyu.HorizontalScrollBar.Name = ""
        Me.sprGakusyu.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer5
        Me.sprGakusyu.HorizontalScrollBar.TabIndex = 0
        Me.sprGakusyu.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprGakusyu.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu.LastExecActionH = ComSpread.ComSpread.最終セルアクション.最終の列へ移動
        Me.sprGakusyu.LastExecActionV = ComSpread.ComSpread.最終セルアクション.最終の列へ移動
        Me.sprGakusyu.Location = New System.Drawing.Point(8, 115)
        Me.sprGakusyu.MoveCellAction = ComSpread.ComSpread.カーソル方向.右
        Me.sprGakusyu.Name = "sprGakusyu"
        Me.sprGakusyu.PairSpread = Nothing
        Me.sprGakusyu.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Panning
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
        Me.sprGakusyu.Size = New System.Drawing.Size(848, 337)
        Me.sprGakusyu.SubjectWordWrapEndRow = Nothing
        Me.sprGakusyu.SubjectWordWrapPairMoveRow = -1
        Me.sprGakusyu.SubjectWordWrapStaRow = Nothing
        Me.sprGakusyu.TabIndex = 17
        Me.sprGakusyu.TabKeyAction = ComSpread.ComSpread.移動方向.右
        Me.sprGakusyu.TangenWordWrapEndColumn = Nothing
        Me.sprGakusyu.TangenWordWrapStaColumn = Nothing
        Me.sprGakusyu.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyu.VerticalScrollBar.Name = ""
        Me.sprGakusyu.VerticalScrollBar.Renderer = DefaultScrollBarRenderer6
        Me.sprGakusyu.VerticalScrollBar.TabIndex = 7
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.C, Global.System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprGakusyu.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.Enter, Global.System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.Down, Global.System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.Left, Global.System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.Right, Global.System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.Tab, Global.System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.Tab, Global.System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(Global.System.Windows.Forms.Keys.Up, Global.System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprGakusyu.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap2)
        Me.sprGakusyu.SetViewportLeftColumn(0, 0, 2)
        Me.sprGakusyu.SetViewportTopRow(0, 0, 1)
        Me.sprGakusyu.SetActiveViewport(0, -1, -1)
        '
        'sprGakusyu_Sheet1
        '
        Me.sprGakusyu_Sheet1.Reset()
        Me.sprGakusyu_Sheet1.SheetName = "Sheet1"
        '　データモデルの設定
        Me.sprGakusyu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprGakusyu_Sheet1.ColumnCount = 9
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
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).Value = "表示"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Border = LineBorder2
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).Value = "　教科"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Border = LineBorder3
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).Value = "評価項目"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).Border = LineBorder4
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).Value = "教科コード"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).Border = LineBorder5
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).CellType = TextCellType5
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).TabStop = False
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).Value = "教科並び順"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).Border = LineBorder6
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).Value = "内容ﾌｫﾝﾄ"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 5).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).Border = LineBorder7
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).Value = "目安文字"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 6).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).Border = LineBorder8
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).Value = "内容ﾌｫﾝﾄ"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 7).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 8).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyu_Sheet1.Cells.Get(0, 8).Border = LineBorder9
        Me.sprGakusyu_Sheet1.Cells.Get(0, 8).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyu_Sheet1.Cells.Get(0, 8).Value = "目安文字"
        Me.sprGakusyu_Sheet1.Cells.Get(0, 8).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyu_Sheet1.ColumnFooter.RowCount = 0
        '　ユーザー機能の設定
        Me.sprGakusyu_Sheet1.ColumnHeader.Visible = False
        Me.sprGakusyu_Sheet1.Columns.Get(0).Width = 48.0!
        Me.sprGakusyu_Sheet1.Columns.Get(1).Width = 104.0!
        Me.sprGakusyu_Sheet1.Columns.Get(2).Width = 437.0!
        Me.sprGakusyu_Sheet1.Columns.Get(3).Visible = False
        Me.sprGakusyu_Sheet1.Columns.Get(3).Width = 100.0!
        Me.sprGakusyu_Sheet1.Columns.Get(4).Visible = False
        Me.sprGakusyu_Sheet1.Columns.Get(4).Width = 100.0!
        Me.sprGakusyu_Sheet1.FrozenColumnCount = 2
        Me.sprGakusyu_Sheet1.FrozenRowCount = 1
        Me.sprGakusyu_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprGakusyu_Sheet1.RowHeader.Visible = False
        Me.sprGakusyu_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprGakusyu_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnGakExSave
        '
        Me.btnGakExSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnGakExSave.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGakExSave.Location = New System.Drawing.Point(732, 26)
        Me.btnGakExSave.Name = "btnGakExSave"
        Me.btnGakExSave.Size = New System.Drawing.Size(104, 40)
        Me.btnGakExSave.TabIndex = 3
        Me.btnGakExSave.Text = "Excelで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保存"
        Me.btnGakExSave.UseVisualStyleBackColor = False
        '
        'pnlGakZengaki
        '
        Me.pnlGakZengaki.Controls.Add(Me.btnGakZengaki)
        Me.pnlGakZengaki.Location = New System.Drawing.Point(620, 26)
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
        'btnGakKyokaNarabi
        '
        Me.btnGakKyokaNarabi.BackColor = System.Drawing.SystemColors.Control
        Me.btnGakKyokaNarabi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnGakKyokaNarabi.Location = New System.Drawing.Point(8, 89)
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
        Me.lbl6.Location = New System.Drawing.Point(250, 56)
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
        Me.cmbGakGaki.Location = New System.Drawing.Point(364, 32)
        Me.cmbGakGaki.MoveType = ComControl.ComClassicComboBox.遷移タイプ.FalseだったらEnterで遷移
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
        Me.cmbGakNen.Location = New System.Drawing.Point(253, 32)
        Me.cmbGakNen.MoveType = ComControl.ComClassicComboBox.遷移タイプ.FalseだったらEnterで遷移
        Me.cmbGakNen.Name = "cmbGakNen"
        Me.cmbGakNen.Size = New System.Drawing.Size(96, 20)
        Me.cmbGakNen.TabIndex = 0
        Me.cmbGakNen.Value = ""
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lbl5.Location = New System.Drawing.Point(40, 56)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(216, 20)
        Me.lbl5.TabIndex = 7
        Me.lbl5.Text = "(特別支援学級対応)"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl5.Visible = False
        '
        'lblTitleGakusyu
        '
        Me.lblTitleGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleGakusyu.ForeColor = System.Drawing.Color.Black
        Me.lblTitleGakusyu.Location = New System.Drawing.Point(40, 32)
        Me.lblTitleGakusyu.Name = "lblTitleGakusyu"
        Me.lblTitleGakusyu.Size = New System.Drawing.Size(200, 20)
        Me.lblTitleGakusyu.TabIndex = 2
        Me.lblTitleGakusyu.Text = "教科別所見（特別支援）"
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
        'F_HensyuGak7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(883, 722)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlGakusyuYosu)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuGak7"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "教科別所見（特別支援）の編集"
        Me.pnlGakusyuYosu.ResumeLayout(False)
        Me.pnlGakusyuYosu.PerformLayout()
        CType(Me.numDefault, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGakHyojiKomoku.ResumeLayout(False)
        Me.gpbGakHyojiKomoku.PerformLayout()
        Me.pnlGakSyoken.ResumeLayout(False)
        CType(Me.txtGakSyokenMojiSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakSyokenFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakSyokenTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakSyokenTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakKomoku.ResumeLayout(False)
        CType(Me.TsutiMojiSu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakKomokuFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakKomokuTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakKomokuTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakSubject.ResumeLayout(False)
        CType(Me.txtGakSubjectFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakSubjectTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakSubjectTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakTitleAll.ResumeLayout(False)
        Me.pnlGakTitleAll.PerformLayout()
        Me.pnlGakTitle.ResumeLayout(False)
        CType(Me.txtGakTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGakTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprGakusyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprGakusyu_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGakZengaki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
