Partial Class F_TsutiSakusei
    Inherits PRJ_TsutiSakusei.TsutiMainForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tcrShoshiki = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.pnlHyo = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnKomokuAdd1 = New ComControl.ComButtonStandard
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnHyoHensyu1 = New TsutiHensyuButton
        Me.pnlHyoSyukketsuMitomein = New System.Windows.Forms.Panel
        Me.pnlPatternHyoC = New System.Windows.Forms.Panel
        Me.btnHyoHensyu3 = New TsutiHensyuButton
        Me.btnHyoHensyu2 = New TsutiHensyuButton
        Me.chkHyoMitomein = New TsutiCheckBox
        Me.pnlHyoMitomein = New System.Windows.Forms.Panel
        Me.chkHyoMitomeinHogosya = New TsutiCheckBox
        Me.chkHyoMitomeinTannin = New TsutiCheckBox
        Me.chkHyoMitomeinKocho = New TsutiCheckBox
        Me.chkHyoSyukketsu = New TsutiCheckBox
        Me.pnlHyoSyukketsu = New System.Windows.Forms.Panel
        Me.rdbHyoSyukketsuSyukeiGakki = New TsutiRadioButtonInt
        Me.rdbHyoSyukketsuSyukeiTsuki = New TsutiRadioButtonInt
        Me.pnlHyoHyoshi = New System.Windows.Forms.Panel
        Me.lblHyoImageKakunin2 = New TsutiLabel
        Me.lblHyoImageKakunin1 = New TsutiLabel
        Me.btnHyoImageClear2 = New TsutiImageClearButton
        Me.btnHyoImageClear1 = New TsutiImageClearButton
        Me.btnHyoImageRead2 = New TsutiImageOpenButton
        Me.btnHyoImageRead1 = New TsutiImageOpenButton
        Me.txtHyoKocho = New TsutiTextString
        Me.txtHyoGako = New TsutiTextString
        Me.txtHyoAyumi = New TsutiTextString
        Me.txtHyoNendo = New TsutiTextString
        Me.chkHyoImage2 = New TsutiCheckBox
        Me.chkHyoImage1 = New TsutiCheckBox
        Me.chkHyoKocho = New TsutiCheckBox
        Me.chkHyoTannin = New TsutiCheckBox
        Me.TsutiCheckBox2 = New TsutiCheckBox
        Me.chkHyoJido = New TsutiCheckBox
        Me.chkHyoSyussekiNo = New TsutiCheckBox
        Me.chkHyoKumi = New TsutiCheckBox
        Me.chkHyoGakunenKumi = New TsutiCheckBox
        Me.chkHyoGakunen = New TsutiCheckBox
        Me.pnlPatternHyoA = New System.Windows.Forms.Panel
        Me.txtHyoYearTarget = New TsutiTextString
        Me.txtHyoKyoikuTarget = New TsutiTextString
        Me.chkHyoYearTarget = New TsutiCheckBox
        Me.chkHyoKyoikuTarget = New TsutiCheckBox
        Me.chkHyoGako = New TsutiCheckBox
        Me.chkHyoAyumi = New TsutiCheckBox
        Me.chkHyoNendo = New TsutiCheckBox
        Me.pnlHyoPattern = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.rdbHyoPatternC = New ComControl.ComRadioButton
        Me.rdbHyoPatternB = New ComControl.ComRadioButton
        Me.rdbHyoPatternA = New ComControl.ComRadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.pnlHyoReport = New System.Windows.Forms.Panel
        Me.rdbHyoReportNenkan = New ComControl.ComRadioButton
        Me.rdbHyoReportGakki = New ComControl.ComRadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.pnlGak = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnKomokuAdd2 = New ComControl.ComButtonStandard
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnlGakGakusyu = New TsutiPanel
        Me.btnGakHensyu8 = New TsutiHensyuButton
        Me.btnGakHensyu7 = New TsutiHensyuButton
        Me.btnGakHensyu5 = New TsutiHensyuButton
        Me.chkGakTokuGakuHensyu = New TsutiCheckBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.btnGakHensyu4 = New TsutiHensyuButton
        Me.btnGakHensyu2 = New TsutiHensyuButton
        Me.btnGakHensyu1 = New TsutiHensyuButton
        Me.chkGakJidoInfo = New TsutiCheckBox
        Me.chkGakGakusyuSyoken = New TsutiCheckBox
        Me.pnlGakGakusyuSyoken = New System.Windows.Forms.Panel
        Me.btnGakHensyu6 = New TsutiHensyuButton
        Me.rdbGakGakusyuSyokenEng = New TsutiRadioButtonInt
        Me.rdbGakGakusyuSyokenGak = New TsutiRadioButtonInt
        Me.chkGakGakusyuHyotei = New TsutiCheckBox
        Me.chkGakGakusyuHyoka = New TsutiCheckBox
        Me.pnlGakGakusyuHyoka = New System.Windows.Forms.Panel
        Me.btnGakHensyu3 = New TsutiHensyuButton
        Me.rdbGakGakusyuHyoka3 = New ComControl.ComRadioButton
        Me.rdbGakGakusyuHyoka1 = New ComControl.ComRadioButton
        Me.Label42 = New System.Windows.Forms.Label
        Me.chkGakGakusyuHensyu = New TsutiCheckBox
        Me.chkGakGakusyuNenkan = New TsutiCheckBox
        Me.rdbGakGakusyuAll = New TsutiRadioButtonInt
        Me.rdbGakGakusyu = New TsutiRadioButtonInt
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.pnlGakHyoka = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.pnlGakReport = New System.Windows.Forms.Panel
        Me.rdbGakReportNenkan = New ComControl.ComRadioButton
        Me.rdbGakReportGakki = New ComControl.ComRadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.pnlSei = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.btnKomokuAdd3 = New ComControl.ComButtonStandard
        Me.Label14 = New System.Windows.Forms.Label
        Me.pnlSeiSeikatsu = New System.Windows.Forms.Panel
        Me.Label44 = New System.Windows.Forms.Label
        Me.btnSeiHensyu12 = New TsutiHensyuButton
        Me.btnSeiHensyu11 = New TsutiHensyuButton
        Me.btnSeiHensyu9 = New TsutiHensyuButton
        Me.chkSeiDokusyoSatsusu = New TsutiCheckBox
        Me.TsutiCheckBox1 = New TsutiCheckBox
        Me.chkSeiKoryuSyoken = New TsutiCheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.btnSeiHensyu7 = New TsutiHensyuButton
        Me.chkSeiSyukketsu = New TsutiCheckBox
        Me.pnlSeiSyukketsu = New System.Windows.Forms.Panel
        Me.rdbSeiSyukketsuSyukeiGakki = New TsutiRadioButtonInt
        Me.rdbSeiSyukketsuSyukeiTsuki = New TsutiRadioButtonInt
        Me.btnSeiHensyu5 = New TsutiHensyuButton
        Me.chkSeiSogoSyoken = New TsutiCheckBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.btnSeiHensyu3 = New TsutiHensyuButton
        Me.chkSeiGaikokugo = New TsutiCheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.btnSeiHensyu2 = New TsutiHensyuButton
        Me.chkSeiSogoGakusyu = New TsutiCheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnSeiHensyu10 = New TsutiHensyuButton
        Me.btnSeiHensyu8 = New TsutiHensyuButton
        Me.btnSeiHensyu6 = New TsutiHensyuButton
        Me.btnSeiHensyu4 = New TsutiHensyuButton
        Me.btnSeiHensyu1 = New TsutiHensyuButton
        Me.chkSeiJidoInfo = New TsutiCheckBox
        Me.chkSeiMitomein = New TsutiCheckBox
        Me.pnlSeiMitomein = New System.Windows.Forms.Panel
        Me.chkSeiMitomeinHogosya = New TsutiCheckBox
        Me.chkSeiMitomeinTannin = New TsutiCheckBox
        Me.chkSeiMitomeinKocho = New TsutiCheckBox
        Me.chkSeiKateiRenraku = New TsutiCheckBox
        Me.chkSeiTokkatsu = New TsutiCheckBox
        Me.pnlSeiTokkatsu = New System.Windows.Forms.Panel
        Me.chkSeiTokkatsuKatsudo = New TsutiCheckBox
        Me.chkSeiTokkatsuKakari = New TsutiCheckBox
        Me.chkSeiSeikatsuHensyu = New TsutiCheckBox
        Me.pnlSeiHyoka = New System.Windows.Forms.Panel
        Me.rdbSeiSeikatsu = New TsutiRadioButtonInt
        Me.rdbSeiSeikatsuAll = New TsutiRadioButtonInt
        Me.chkSeiSeikatsuNenkan = New TsutiCheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.pnlSeiReport = New System.Windows.Forms.Panel
        Me.rdbSeiReportNenkan = New ComControl.ComRadioButton
        Me.rdbSeiReportGakki = New ComControl.ComRadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.pnlSyu = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.btnKomokuAdd4 = New ComControl.ComButtonStandard
        Me.Label30 = New System.Windows.Forms.Label
        Me.pnlSyuSyuryosyo = New System.Windows.Forms.Panel
        Me.btnSyuHensyu1 = New TsutiHensyuButton
        Me.chkSyuSyuryosyo = New TsutiCheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.pnlPatternSyuC = New System.Windows.Forms.Panel
        Me.btnSyuHensyu8 = New TsutiHensyuButton
        Me.chkSyuJidoInfo = New TsutiCheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.btnSyuHensyu7 = New TsutiHensyuButton
        Me.chkSyuMitomein = New TsutiCheckBox
        Me.pnlSyuMitomein = New System.Windows.Forms.Panel
        Me.chkSyuMitomeinHogosya = New TsutiCheckBox
        Me.chkSyuMitomeinTannin = New TsutiCheckBox
        Me.chkSyuMitomeinKocho = New TsutiCheckBox
        Me.btnSyuHensyu6 = New TsutiHensyuButton
        Me.chkSyuKateiRenraku = New TsutiCheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnSyuHensyu5 = New TsutiHensyuButton
        Me.chkSyuSyukketsu = New TsutiCheckBox
        Me.pnlSyuSyukketsu = New System.Windows.Forms.Panel
        Me.rdbSyuSyukketsuSyukeiGakki = New TsutiRadioButtonInt
        Me.rdbSyuSyukketsuSyukeiTsuki = New TsutiRadioButtonInt
        Me.btnSyuHensyu4 = New TsutiHensyuButton
        Me.chkSyuShintaiSokutei = New TsutiCheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.btnSyuHensyu3 = New TsutiHensyuButton
        Me.chkSyuHeikinTaii = New TsutiCheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.pnlPatternSyuB = New System.Windows.Forms.Panel
        Me.btnSyuHensyu2 = New TsutiHensyuButton
        Me.chkSyuMikata = New TsutiCheckBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.pnlSyuPattern = New System.Windows.Forms.Panel
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.rdbSyuPatternC = New ComControl.ComRadioButton
        Me.rdbSyuPatternB = New ComControl.ComRadioButton
        Me.rdbSyuPatternA = New ComControl.ComRadioButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.pnlSyuReport = New System.Windows.Forms.Panel
        Me.rdbSyuReportNenkan = New ComControl.ComRadioButton
        Me.rdbSyuReportGakki = New ComControl.ComRadioButton
        Me.Label28 = New System.Windows.Forms.Label
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.pnlBackGround = New System.Windows.Forms.Panel
        Me.pnlMargin = New System.Windows.Forms.Panel
        Me.pnlPreview1 = New TsutiPreviewPanel
        Me.pnlPreview5 = New System.Windows.Forms.Panel
        Me.pnlPreviewWait = New System.Windows.Forms.Panel
        Me.pnlEmpty = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.chkKakutei = New TsutiCheckBox
        Me.btnSyoshikiSave2 = New ComControl.ComButtonStandard
        Me.btnSyoshikiSave1 = New ComControl.ComButtonStandard
        Me.btnCancel = New ComControl.ComButtonStandard
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblSyoshiki = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.cmbFont = New TsutiFontCombo
        Me.btnSyoshikiCopy = New ComControl.ComButtonStandard
        Me.btnMasDisp = New ComControl.ComButtonStandard
        Me.btnZoom = New ComControl.ComButtonStandard
        Me.btnEnhanc = New ComControl.ComButtonStandard
        Me.btnUndo = New ComControl.ComButtonStandard
        Me.btnBack = New ComControl.ComButtonStandard
        Me.cmbTGaki = New ComControl.ComClassicComboBox
        Me.btnPrint = New ComControl.ComButtonStandard
        Me.btnSyoshikiHaifu = New ComControl.ComButtonStandard
        Me.sprKakutei = New FarPoint.Win.Spread.FpSpread
        Me.sprKakutei_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.cmsMenu2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmTsuikaPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmHensyu = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmHide = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmBringToFront = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSentToBack = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPointSet = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTsuikaCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.ComHimaPicture1 = New ComControl.ComHimaPicture
        Me.ComHimaPicture2 = New ComControl.ComHimaPicture
        Me.Label43 = New System.Windows.Forms.Label
        Me.lblDummy = New System.Windows.Forms.TextBox
        Me.btnApplyTsuika = New ComControl.ComButtonStandard
        Me.pnlFill.SuspendLayout()
        Me.pnlTop.SuspendLayout()
        Me.pnlRight.SuspendLayout()
        Me.tcrShoshiki.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlHyo.SuspendLayout()
        Me.pnlHyoSyukketsuMitomein.SuspendLayout()
        Me.pnlPatternHyoC.SuspendLayout()
        Me.pnlHyoMitomein.SuspendLayout()
        Me.pnlHyoSyukketsu.SuspendLayout()
        Me.pnlHyoHyoshi.SuspendLayout()
        CType(Me.txtHyoKocho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoGako, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoAyumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPatternHyoA.SuspendLayout()
        CType(Me.txtHyoYearTarget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoKyoikuTarget, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoPattern.SuspendLayout()
        Me.pnlHyoReport.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlGak.SuspendLayout()
        Me.pnlGakGakusyu.SuspendLayout()
        Me.pnlGakGakusyuSyoken.SuspendLayout()
        Me.pnlGakGakusyuHyoka.SuspendLayout()
        Me.pnlGakHyoka.SuspendLayout()
        Me.pnlGakReport.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pnlSei.SuspendLayout()
        Me.pnlSeiSeikatsu.SuspendLayout()
        Me.pnlSeiSyukketsu.SuspendLayout()
        Me.pnlSeiMitomein.SuspendLayout()
        Me.pnlSeiTokkatsu.SuspendLayout()
        Me.pnlSeiHyoka.SuspendLayout()
        Me.pnlSeiReport.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.pnlSyu.SuspendLayout()
        Me.pnlSyuSyuryosyo.SuspendLayout()
        Me.pnlPatternSyuC.SuspendLayout()
        Me.pnlSyuMitomein.SuspendLayout()
        Me.pnlSyuSyukketsu.SuspendLayout()
        Me.pnlPatternSyuB.SuspendLayout()
        Me.pnlSyuPattern.SuspendLayout()
        Me.pnlSyuReport.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.pnlMargin.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.sprKakutei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprKakutei_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsMenu2.SuspendLayout()
        Me.cmsMenu.SuspendLayout()
        CType(Me.ComHimaPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComHimaPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlFill
        '
        Me.pnlFill.Controls.Add(Me.cmbTGaki)
        Me.pnlFill.Controls.Add(Me.pnlMain)
        Me.pnlFill.Controls.Add(Me.tcrShoshiki)
        Me.pnlFill.Controls.Add(Me.Label43)
        Me.pnlFill.Controls.Add(Me.lblDummy)
        Me.pnlFill.Location = New System.Drawing.Point(0, 50)
        Me.pnlFill.Size = New System.Drawing.Size(942, 650)
        Me.pnlFill.TabIndex = 4
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.btnApplyTsuika)
        Me.pnlTop.Controls.Add(Me.cmbFont)
        Me.pnlTop.Controls.Add(Me.Label39)
        Me.pnlTop.Controls.Add(Me.lblSyoshiki)
        Me.pnlTop.Controls.Add(Me.Label38)
        Me.pnlTop.Size = New System.Drawing.Size(1042, 50)
        Me.pnlTop.TabIndex = 3
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.sprKakutei)
        Me.pnlRight.Controls.Add(Me.Panel6)
        Me.pnlRight.Controls.Add(Me.btnBack)
        Me.pnlRight.Controls.Add(Me.btnUndo)
        Me.pnlRight.Controls.Add(Me.btnSyoshikiHaifu)
        Me.pnlRight.Controls.Add(Me.btnPrint)
        Me.pnlRight.Controls.Add(Me.btnEnhanc)
        Me.pnlRight.Controls.Add(Me.btnZoom)
        Me.pnlRight.Controls.Add(Me.btnMasDisp)
        Me.pnlRight.Controls.Add(Me.btnSyoshikiCopy)
        Me.pnlRight.Controls.Add(Me.btnCancel)
        Me.pnlRight.Controls.Add(Me.btnSyoshikiSave1)
        Me.pnlRight.Controls.Add(Me.btnSyoshikiSave2)
        Me.pnlRight.Location = New System.Drawing.Point(942, 50)
        Me.pnlRight.Size = New System.Drawing.Size(100, 650)
        Me.pnlRight.TabIndex = 5
        '
        'cmbClass
        '
        Me.cmbClass.Location = New System.Drawing.Point(624, 12)
        '
        'cmbGaki
        '
        Me.cmbGaki.Location = New System.Drawing.Point(760, 12)
        '
        'tcrShoshiki
        '
        Me.tcrShoshiki.Controls.Add(Me.TabPage1)
        Me.tcrShoshiki.Controls.Add(Me.TabPage2)
        Me.tcrShoshiki.Controls.Add(Me.TabPage3)
        Me.tcrShoshiki.Controls.Add(Me.TabPage4)
        Me.tcrShoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tcrShoshiki.ItemSize = New System.Drawing.Size(48, 25)
        Me.tcrShoshiki.Location = New System.Drawing.Point(4, 6)
        Me.tcrShoshiki.Name = "tcrShoshiki"
        Me.tcrShoshiki.SelectedIndex = 0
        Me.tcrShoshiki.Size = New System.Drawing.Size(496, 641)
        Me.tcrShoshiki.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pnlHyo)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(488, 608)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "表紙"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'pnlHyo
        '
        Me.pnlHyo.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.pnlHyo.Controls.Add(Me.Label7)
        Me.pnlHyo.Controls.Add(Me.btnKomokuAdd1)
        Me.pnlHyo.Controls.Add(Me.Label6)
        Me.pnlHyo.Controls.Add(Me.btnHyoHensyu1)
        Me.pnlHyo.Controls.Add(Me.pnlHyoSyukketsuMitomein)
        Me.pnlHyo.Controls.Add(Me.pnlHyoHyoshi)
        Me.pnlHyo.Controls.Add(Me.pnlHyoPattern)
        Me.pnlHyo.Controls.Add(Me.Label2)
        Me.pnlHyo.Controls.Add(Me.pnlHyoReport)
        Me.pnlHyo.Controls.Add(Me.Label1)
        Me.pnlHyo.Location = New System.Drawing.Point(0, 0)
        Me.pnlHyo.Name = "pnlHyo"
        Me.pnlHyo.Size = New System.Drawing.Size(488, 605)
        Me.pnlHyo.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(8, 587)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(341, 12)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "(右クリックメニューで「削除」を選択すると削除されます。)"
        '
        'btnKomokuAdd1
        '
        Me.btnKomokuAdd1.BackColor = System.Drawing.SystemColors.Control
        Me.btnKomokuAdd1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnKomokuAdd1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnKomokuAdd1.Location = New System.Drawing.Point(384, 575)
        Me.btnKomokuAdd1.Name = "btnKomokuAdd1"
        Me.btnKomokuAdd1.Size = New System.Drawing.Size(96, 24)
        Me.btnKomokuAdd1.TabIndex = 5
        Me.btnKomokuAdd1.Text = "項目の追加"
        Me.btnKomokuAdd1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(8, 570)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(203, 14)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "画面にない項目を追加します。"
        '
        'btnHyoHensyu1
        '
        Me.btnHyoHensyu1.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnHyoHensyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnHyoHensyu1.ForeColor = System.Drawing.Color.White
        Me.btnHyoHensyu1.Location = New System.Drawing.Point(400, 104)
        Me.btnHyoHensyu1.Name = "btnHyoHensyu1"
        Me.btnHyoHensyu1.Size = New System.Drawing.Size(64, 24)
        Me.btnHyoHensyu1.TabIndex = 2
        Me.btnHyoHensyu1.Text = "編集"
        Me.btnHyoHensyu1.UseVisualStyleBackColor = False
        '
        'pnlHyoSyukketsuMitomein
        '
        Me.pnlHyoSyukketsuMitomein.BackColor = System.Drawing.Color.White
        Me.pnlHyoSyukketsuMitomein.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoSyukketsuMitomein.Controls.Add(Me.pnlPatternHyoC)
        Me.pnlHyoSyukketsuMitomein.Location = New System.Drawing.Point(8, 450)
        Me.pnlHyoSyukketsuMitomein.Name = "pnlHyoSyukketsuMitomein"
        Me.pnlHyoSyukketsuMitomein.Size = New System.Drawing.Size(472, 104)
        Me.pnlHyoSyukketsuMitomein.TabIndex = 4
        '
        'pnlPatternHyoC
        '
        Me.pnlPatternHyoC.Controls.Add(Me.btnHyoHensyu3)
        Me.pnlPatternHyoC.Controls.Add(Me.btnHyoHensyu2)
        Me.pnlPatternHyoC.Controls.Add(Me.chkHyoMitomein)
        Me.pnlPatternHyoC.Controls.Add(Me.chkHyoSyukketsu)
        Me.pnlPatternHyoC.Controls.Add(Me.pnlHyoMitomein)
        Me.pnlPatternHyoC.Controls.Add(Me.pnlHyoSyukketsu)
        Me.pnlPatternHyoC.Location = New System.Drawing.Point(0, 0)
        Me.pnlPatternHyoC.Name = "pnlPatternHyoC"
        Me.pnlPatternHyoC.Size = New System.Drawing.Size(472, 104)
        Me.pnlPatternHyoC.TabIndex = 0
        '
        'btnHyoHensyu3
        '
        Me.btnHyoHensyu3.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnHyoHensyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnHyoHensyu3.ForeColor = System.Drawing.Color.White
        Me.btnHyoHensyu3.Location = New System.Drawing.Point(392, 48)
        Me.btnHyoHensyu3.Name = "btnHyoHensyu3"
        Me.btnHyoHensyu3.Size = New System.Drawing.Size(64, 24)
        Me.btnHyoHensyu3.TabIndex = 4
        Me.btnHyoHensyu3.Text = "編集"
        Me.btnHyoHensyu3.UseVisualStyleBackColor = False
        '
        'btnHyoHensyu2
        '
        Me.btnHyoHensyu2.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnHyoHensyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnHyoHensyu2.ForeColor = System.Drawing.Color.White
        Me.btnHyoHensyu2.Location = New System.Drawing.Point(392, 0)
        Me.btnHyoHensyu2.Name = "btnHyoHensyu2"
        Me.btnHyoHensyu2.Size = New System.Drawing.Size(64, 24)
        Me.btnHyoHensyu2.TabIndex = 1
        Me.btnHyoHensyu2.Text = "編集"
        Me.btnHyoHensyu2.UseVisualStyleBackColor = False
        '
        'chkHyoMitomein
        '
        Me.chkHyoMitomein.AutoSize = True
        Me.chkHyoMitomein.Checked = True
        Me.chkHyoMitomein.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoMitomein.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoMitomein.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoMitomein.Location = New System.Drawing.Point(8, 48)
        Me.chkHyoMitomein.MoveType = CType(1, ComControl.ComCheckBox.遷移タイプ)
        Me.chkHyoMitomein.Name = "chkHyoMitomein"
        Me.chkHyoMitomein.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoMitomein.TabIndex = 3
        Me.chkHyoMitomein.Text = "認印"
        Me.chkHyoMitomein.UseVisualStyleBackColor = True
        Me.chkHyoMitomein.図形プロパティ = "MitomeinUmu"
        Me.chkHyoMitomein.図形名 = "表紙_認印"
        Me.chkHyoMitomein.関連コントロール1 = Me.pnlHyoMitomein
        Me.chkHyoMitomein.関連コントロール2 = Me.btnHyoHensyu3
        '
        'pnlHyoMitomein
        '
        Me.pnlHyoMitomein.BackColor = System.Drawing.Color.White
        Me.pnlHyoMitomein.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoMitomein.Controls.Add(Me.chkHyoMitomeinHogosya)
        Me.pnlHyoMitomein.Controls.Add(Me.chkHyoMitomeinTannin)
        Me.pnlHyoMitomein.Controls.Add(Me.chkHyoMitomeinKocho)
        Me.pnlHyoMitomein.Location = New System.Drawing.Point(8, 56)
        Me.pnlHyoMitomein.Name = "pnlHyoMitomein"
        Me.pnlHyoMitomein.Size = New System.Drawing.Size(456, 40)
        Me.pnlHyoMitomein.TabIndex = 5
        '
        'chkHyoMitomeinHogosya
        '
        Me.chkHyoMitomeinHogosya.AutoSize = True
        Me.chkHyoMitomeinHogosya.Checked = True
        Me.chkHyoMitomeinHogosya.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoMitomeinHogosya.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoMitomeinHogosya.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoMitomeinHogosya.Location = New System.Drawing.Point(264, 8)
        Me.chkHyoMitomeinHogosya.Name = "chkHyoMitomeinHogosya"
        Me.chkHyoMitomeinHogosya.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoMitomeinHogosya.TabIndex = 2
        Me.chkHyoMitomeinHogosya.Text = "保護者"
        Me.chkHyoMitomeinHogosya.UseVisualStyleBackColor = True
        Me.chkHyoMitomeinHogosya.全ページ更新対象 = True
        Me.chkHyoMitomeinHogosya.図形プロパティ = "MitomeinUmuHogosya"
        Me.chkHyoMitomeinHogosya.図形名 = "{P}_認印"
        '
        'chkHyoMitomeinTannin
        '
        Me.chkHyoMitomeinTannin.AutoSize = True
        Me.chkHyoMitomeinTannin.Checked = True
        Me.chkHyoMitomeinTannin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoMitomeinTannin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoMitomeinTannin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoMitomeinTannin.Location = New System.Drawing.Point(168, 8)
        Me.chkHyoMitomeinTannin.Name = "chkHyoMitomeinTannin"
        Me.chkHyoMitomeinTannin.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoMitomeinTannin.TabIndex = 1
        Me.chkHyoMitomeinTannin.Text = "担任"
        Me.chkHyoMitomeinTannin.UseVisualStyleBackColor = True
        Me.chkHyoMitomeinTannin.全ページ更新対象 = True
        Me.chkHyoMitomeinTannin.図形プロパティ = "MitomeinUmuTannin"
        Me.chkHyoMitomeinTannin.図形名 = "{P}_認印"
        '
        'chkHyoMitomeinKocho
        '
        Me.chkHyoMitomeinKocho.AutoSize = True
        Me.chkHyoMitomeinKocho.Checked = True
        Me.chkHyoMitomeinKocho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoMitomeinKocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoMitomeinKocho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoMitomeinKocho.Location = New System.Drawing.Point(72, 8)
        Me.chkHyoMitomeinKocho.Name = "chkHyoMitomeinKocho"
        Me.chkHyoMitomeinKocho.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoMitomeinKocho.TabIndex = 0
        Me.chkHyoMitomeinKocho.Text = "校長"
        Me.chkHyoMitomeinKocho.UseVisualStyleBackColor = True
        Me.chkHyoMitomeinKocho.全ページ更新対象 = True
        Me.chkHyoMitomeinKocho.図形プロパティ = "MitomeinUmuKocho"
        Me.chkHyoMitomeinKocho.図形名 = "{P}_認印"
        '
        'chkHyoSyukketsu
        '
        Me.chkHyoSyukketsu.AutoSize = True
        Me.chkHyoSyukketsu.Checked = True
        Me.chkHyoSyukketsu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoSyukketsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoSyukketsu.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoSyukketsu.Location = New System.Drawing.Point(8, 0)
        Me.chkHyoSyukketsu.MoveType = CType(1, ComControl.ComCheckBox.遷移タイプ)
        Me.chkHyoSyukketsu.Name = "chkHyoSyukketsu"
        Me.chkHyoSyukketsu.Size = New System.Drawing.Size(96, 18)
        Me.chkHyoSyukketsu.TabIndex = 0
        Me.chkHyoSyukketsu.Text = "出欠の記録"
        Me.chkHyoSyukketsu.UseVisualStyleBackColor = True
        Me.chkHyoSyukketsu.図形プロパティ = "SyukketsuUmu"
        Me.chkHyoSyukketsu.図形名 = "表紙_出欠の記録,表紙_出欠備考"
        Me.chkHyoSyukketsu.関連コントロール1 = Me.pnlHyoSyukketsu
        Me.chkHyoSyukketsu.関連コントロール2 = Me.btnHyoHensyu2
        '
        'pnlHyoSyukketsu
        '
        Me.pnlHyoSyukketsu.BackColor = System.Drawing.Color.White
        Me.pnlHyoSyukketsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoSyukketsu.Controls.Add(Me.rdbHyoSyukketsuSyukeiGakki)
        Me.pnlHyoSyukketsu.Controls.Add(Me.rdbHyoSyukketsuSyukeiTsuki)
        Me.pnlHyoSyukketsu.Location = New System.Drawing.Point(8, 8)
        Me.pnlHyoSyukketsu.Name = "pnlHyoSyukketsu"
        Me.pnlHyoSyukketsu.Size = New System.Drawing.Size(456, 40)
        Me.pnlHyoSyukketsu.TabIndex = 2
        '
        'rdbHyoSyukketsuSyukeiGakki
        '
        Me.rdbHyoSyukketsuSyukeiGakki.AutoSize = True
        Me.rdbHyoSyukketsuSyukeiGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbHyoSyukketsuSyukeiGakki.Location = New System.Drawing.Point(248, 8)
        Me.rdbHyoSyukketsuSyukeiGakki.MoveType = CType(1, ComControl.ComRadioButton.遷移タイプ)
        Me.rdbHyoSyukketsuSyukeiGakki.Name = "rdbHyoSyukketsuSyukeiGakki"
        Me.rdbHyoSyukketsuSyukeiGakki.Size = New System.Drawing.Size(67, 18)
        Me.rdbHyoSyukketsuSyukeiGakki.TabIndex = 1
        Me.rdbHyoSyukketsuSyukeiGakki.Text = "学期別"
        Me.rdbHyoSyukketsuSyukeiGakki.TRUE値 = 1
        Me.rdbHyoSyukketsuSyukeiGakki.UseVisualStyleBackColor = True
        Me.rdbHyoSyukketsuSyukeiGakki.全ページ更新対象 = True
        Me.rdbHyoSyukketsuSyukeiGakki.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbHyoSyukketsuSyukeiGakki.図形名 = "{P}_出欠の記録"
        '
        'rdbHyoSyukketsuSyukeiTsuki
        '
        Me.rdbHyoSyukketsuSyukeiTsuki.AutoSize = True
        Me.rdbHyoSyukketsuSyukeiTsuki.Checked = True
        Me.rdbHyoSyukketsuSyukeiTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbHyoSyukketsuSyukeiTsuki.Location = New System.Drawing.Point(112, 8)
        Me.rdbHyoSyukketsuSyukeiTsuki.MoveType = CType(1, ComControl.ComRadioButton.遷移タイプ)
        Me.rdbHyoSyukketsuSyukeiTsuki.Name = "rdbHyoSyukketsuSyukeiTsuki"
        Me.rdbHyoSyukketsuSyukeiTsuki.Size = New System.Drawing.Size(53, 18)
        Me.rdbHyoSyukketsuSyukeiTsuki.TabIndex = 0
        Me.rdbHyoSyukketsuSyukeiTsuki.TabStop = True
        Me.rdbHyoSyukketsuSyukeiTsuki.Text = "月別"
        Me.rdbHyoSyukketsuSyukeiTsuki.UseVisualStyleBackColor = True
        Me.rdbHyoSyukketsuSyukeiTsuki.全ページ更新対象 = True
        Me.rdbHyoSyukketsuSyukeiTsuki.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbHyoSyukketsuSyukeiTsuki.図形名 = "{P}_出欠の記録"
        '
        'pnlHyoHyoshi
        '
        Me.pnlHyoHyoshi.BackColor = System.Drawing.Color.White
        Me.pnlHyoHyoshi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoHyoshi.Controls.Add(Me.lblHyoImageKakunin2)
        Me.pnlHyoHyoshi.Controls.Add(Me.lblHyoImageKakunin1)
        Me.pnlHyoHyoshi.Controls.Add(Me.btnHyoImageClear2)
        Me.pnlHyoHyoshi.Controls.Add(Me.btnHyoImageClear1)
        Me.pnlHyoHyoshi.Controls.Add(Me.btnHyoImageRead2)
        Me.pnlHyoHyoshi.Controls.Add(Me.btnHyoImageRead1)
        Me.pnlHyoHyoshi.Controls.Add(Me.txtHyoKocho)
        Me.pnlHyoHyoshi.Controls.Add(Me.txtHyoGako)
        Me.pnlHyoHyoshi.Controls.Add(Me.txtHyoAyumi)
        Me.pnlHyoHyoshi.Controls.Add(Me.txtHyoNendo)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoImage2)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoImage1)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoKocho)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoTannin)
        Me.pnlHyoHyoshi.Controls.Add(Me.TsutiCheckBox2)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoJido)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoSyussekiNo)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoKumi)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoGakunen)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoGakunenKumi)
        Me.pnlHyoHyoshi.Controls.Add(Me.pnlPatternHyoA)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoGako)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoAyumi)
        Me.pnlHyoHyoshi.Controls.Add(Me.chkHyoNendo)
        Me.pnlHyoHyoshi.Location = New System.Drawing.Point(8, 112)
        Me.pnlHyoHyoshi.Name = "pnlHyoHyoshi"
        Me.pnlHyoHyoshi.Size = New System.Drawing.Size(472, 332)
        Me.pnlHyoHyoshi.TabIndex = 3
        '
        'lblHyoImageKakunin2
        '
        Me.lblHyoImageKakunin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHyoImageKakunin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblHyoImageKakunin2.Location = New System.Drawing.Point(136, 300)
        Me.lblHyoImageKakunin2.Name = "lblHyoImageKakunin2"
        Me.lblHyoImageKakunin2.Size = New System.Drawing.Size(96, 22)
        Me.lblHyoImageKakunin2.TabIndex = 22
        Me.lblHyoImageKakunin2.図形プロパティ = "Image.Image2"
        '
        'lblHyoImageKakunin1
        '
        Me.lblHyoImageKakunin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHyoImageKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblHyoImageKakunin1.Location = New System.Drawing.Point(136, 276)
        Me.lblHyoImageKakunin1.Name = "lblHyoImageKakunin1"
        Me.lblHyoImageKakunin1.Size = New System.Drawing.Size(96, 22)
        Me.lblHyoImageKakunin1.TabIndex = 21
        Me.lblHyoImageKakunin1.図形プロパティ = "Image.Image1"
        '
        'btnHyoImageClear2
        '
        Me.btnHyoImageClear2.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageClear2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnHyoImageClear2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHyoImageClear2.Location = New System.Drawing.Point(328, 299)
        Me.btnHyoImageClear2.Name = "btnHyoImageClear2"
        Me.btnHyoImageClear2.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageClear2.TabIndex = 21
        Me.btnHyoImageClear2.Text = "クリア"
        Me.btnHyoImageClear2.UseVisualStyleBackColor = False
        Me.btnHyoImageClear2.イメージ文言プロパティ = "Image.Image2"
        Me.btnHyoImageClear2.イメージ設定プロパティ = "Image.Setting2"
        Me.btnHyoImageClear2.図形名 = "表紙_画像2"
        Me.btnHyoImageClear2.文言ラベル = Me.lblHyoImageKakunin2
        '
        'btnHyoImageClear1
        '
        Me.btnHyoImageClear1.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageClear1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnHyoImageClear1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHyoImageClear1.Location = New System.Drawing.Point(328, 275)
        Me.btnHyoImageClear1.Name = "btnHyoImageClear1"
        Me.btnHyoImageClear1.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageClear1.TabIndex = 18
        Me.btnHyoImageClear1.Text = "クリア"
        Me.btnHyoImageClear1.UseVisualStyleBackColor = False
        Me.btnHyoImageClear1.イメージ文言プロパティ = "Image.Image1"
        Me.btnHyoImageClear1.イメージ設定プロパティ = "Image.Setting1"
        Me.btnHyoImageClear1.図形名 = "表紙_画像1"
        Me.btnHyoImageClear1.文言ラベル = Me.lblHyoImageKakunin1
        '
        'btnHyoImageRead2
        '
        Me.btnHyoImageRead2.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageRead2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnHyoImageRead2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHyoImageRead2.Location = New System.Drawing.Point(240, 299)
        Me.btnHyoImageRead2.Name = "btnHyoImageRead2"
        Me.btnHyoImageRead2.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageRead2.TabIndex = 20
        Me.btnHyoImageRead2.Text = "読み込み"
        Me.btnHyoImageRead2.UseVisualStyleBackColor = False
        Me.btnHyoImageRead2.イメージファイル名プロパティ = "Image.AddImage2File"
        Me.btnHyoImageRead2.イメージ文言プロパティ = "Image.Image2"
        Me.btnHyoImageRead2.イメージ設定プロパティ = "Image.Setting2"
        Me.btnHyoImageRead2.図形名 = "表紙_画像2"
        Me.btnHyoImageRead2.文言ラベル = Me.lblHyoImageKakunin2
        '
        'btnHyoImageRead1
        '
        Me.btnHyoImageRead1.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageRead1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.btnHyoImageRead1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHyoImageRead1.Location = New System.Drawing.Point(240, 275)
        Me.btnHyoImageRead1.Name = "btnHyoImageRead1"
        Me.btnHyoImageRead1.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageRead1.TabIndex = 17
        Me.btnHyoImageRead1.Text = "読み込み"
        Me.btnHyoImageRead1.UseVisualStyleBackColor = False
        Me.btnHyoImageRead1.イメージファイル名プロパティ = "Image.AddImage1File"
        Me.btnHyoImageRead1.イメージ文言プロパティ = "Image.Image1"
        Me.btnHyoImageRead1.イメージ設定プロパティ = "Image.Setting1"
        Me.btnHyoImageRead1.図形名 = "表紙_画像1"
        Me.btnHyoImageRead1.文言ラベル = Me.lblHyoImageKakunin1
        '
        'txtHyoKocho
        '
        Me.txtHyoKocho.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKocho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoKocho.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoKocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtHyoKocho.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoKocho.HighlightText = True
        Me.txtHyoKocho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoKocho.Location = New System.Drawing.Point(136, 250)
        Me.txtHyoKocho.MaxLength = 100
        Me.txtHyoKocho.MoveType = CType(1, ComControl.ComEdit.遷移タイプ)
        Me.txtHyoKocho.Name = "txtHyoKocho"
        Me.txtHyoKocho.NoChangeBackColor = False
        Me.txtHyoKocho.ScrollBarControl = True
        Me.txtHyoKocho.ShowContextMenu = False
        Me.txtHyoKocho.Size = New System.Drawing.Size(328, 24)
        Me.txtHyoKocho.TabIndex = 15
        Me.txtHyoKocho.TagSave = True
        Me.txtHyoKocho.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoKocho.WordWrap = False
        Me.txtHyoKocho.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoKocho.全ページ更新対象 = True
        Me.txtHyoKocho.図形プロパティ = "Kocho.Text"
        Me.txtHyoKocho.図形名 = "表紙_児童情報_校長名,修了証_校長名"
        '
        'txtHyoGako
        '
        Me.txtHyoGako.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoGako.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoGako.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoGako.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtHyoGako.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoGako.HighlightText = True
        Me.txtHyoGako.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoGako.Location = New System.Drawing.Point(136, 58)
        Me.txtHyoGako.MaxLength = 100
        Me.txtHyoGako.MoveType = CType(1, ComControl.ComEdit.遷移タイプ)
        Me.txtHyoGako.Name = "txtHyoGako"
        Me.txtHyoGako.NoChangeBackColor = False
        Me.txtHyoGako.ScrollBarControl = True
        Me.txtHyoGako.ShowContextMenu = False
        Me.txtHyoGako.Size = New System.Drawing.Size(328, 24)
        Me.txtHyoGako.TabIndex = 5
        Me.txtHyoGako.TagSave = True
        Me.txtHyoGako.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoGako.WordWrap = False
        Me.txtHyoGako.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoGako.全ページ更新対象 = True
        Me.txtHyoGako.図形プロパティ = "Gako.Text"
        Me.txtHyoGako.図形名 = "表紙_学校名,修了証_学校名"
        '
        'txtHyoAyumi
        '
        Me.txtHyoAyumi.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoAyumi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoAyumi.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoAyumi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtHyoAyumi.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoAyumi.HighlightText = True
        Me.txtHyoAyumi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoAyumi.Location = New System.Drawing.Point(136, 33)
        Me.txtHyoAyumi.MaxLength = 100
        Me.txtHyoAyumi.MoveType = CType(1, ComControl.ComEdit.遷移タイプ)
        Me.txtHyoAyumi.Name = "txtHyoAyumi"
        Me.txtHyoAyumi.NoChangeBackColor = False
        Me.txtHyoAyumi.ScrollBarControl = True
        Me.txtHyoAyumi.ShowContextMenu = False
        Me.txtHyoAyumi.Size = New System.Drawing.Size(328, 24)
        Me.txtHyoAyumi.TabIndex = 3
        Me.txtHyoAyumi.TagSave = True
        Me.txtHyoAyumi.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoAyumi.WordWrap = False
        Me.txtHyoAyumi.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoAyumi.図形プロパティ = "Ayumi.Text"
        Me.txtHyoAyumi.図形名 = "表紙_通知表名_内容"
        '
        'txtHyoNendo
        '
        Me.txtHyoNendo.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoNendo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoNendo.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        InitializeCoverItems()
        InitializeLearningTab()
        InitializeLifeTab()
        InitializeCertificateTab()
        InitializeMenuAndGradeList()
    End Sub
End Class
