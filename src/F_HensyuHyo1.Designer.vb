Partial Class F_HensyuHyo1
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Spin76 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin75 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin79 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Me.gpbHensyuHyo1 = New System.Windows.Forms.GroupBox()
        Me.chkHyoSyussekiNo = New TsutiCheckBox()
        Me.txtHyoSyussekiNoTitle = New TsutiTextString()
        Me.txtHyoSyussekiNoTitleFontSize = New TsutiFontSize()
        Me.txtHyoSyussekiNoFontSize = New TsutiFontSize()
        Me.chkHyoSyussekiNoKeisen = New TsutiCheckBox()
        Me.btnHyoSyussekiNoStyle = New TsutiStyleButton()
        Me.pnlHyoSyussekiNo = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.pnlHyoImage2 = New System.Windows.Forms.Panel()
        Me.btnHyoImageClear2 = New TsutiImageClearButton()
        Me.lblHyoImageKakunin2 = New TsutiLabel()
        Me.btnHyoImageRead2 = New TsutiImageOpenButton()
        Me.chkHyoImage2 = New TsutiCheckBox()
        Me.pnlHyoImage1 = New System.Windows.Forms.Panel()
        Me.btnHyoImageClear1 = New TsutiImageClearButton()
        Me.lblHyoImageKakunin1 = New TsutiLabel()
        Me.btnHyoImageRead1 = New TsutiImageOpenButton()
        Me.chkHyoImage1 = New TsutiCheckBox()
        Me.pnlHyoKocho = New System.Windows.Forms.Panel()
        Me.txtHyoKocho = New TsutiTextString()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtHyoKochoFontSize = New TsutiFontSize()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.btnHyoKochoStyle = New TsutiStyleButton()
        Me.chkHyoKochoKeisen = New TsutiCheckBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtHyoKochoTitleFontSize = New TsutiFontSize()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtHyoKochoTitle = New TsutiTextString()
        Me.cmbKochoKintoWari = New System.Windows.Forms.ComboBox()
        Me.chkKumiUmu = New TsutiCheckBox()
        Me.chkHyoGakunenKumi = New TsutiCheckBox()
        Me.chkGakunenUmu = New TsutiCheckBox()
        Me.chkHyoKocho = New TsutiCheckBox()
        Me.pnlHyoTannin = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtHyoTanninFontSize = New TsutiFontSize()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.btnHyoTanninStyle = New TsutiStyleButton()
        Me.chkHyoTanninKeisen = New TsutiCheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtHyoTanninTitleFontSize = New TsutiFontSize()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtHyoTanninTitle = New TsutiTextString()
        Me.cmbTanninKintoWari = New System.Windows.Forms.ComboBox()
        Me.chkHyoTannin = New TsutiCheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtHyoJidoFuriganaFontSize = New TsutiFontSize()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.btnHyoJidoFuriganaStyle = New TsutiStyleButton()
        Me.chkHyoJidoFuriganaKeisen = New TsutiCheckBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtHyoJidoFuriganaTitleFontSize = New TsutiFontSize()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtHyoJidoFuriganaTitle = New TsutiTextString()
        Me.cmbJidoFuriganaKintoWari = New System.Windows.Forms.ComboBox()
        Me.pnlHyoJido = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtHyoJidoFontSize = New TsutiFontSize()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.btnHyoJidoStyle = New TsutiStyleButton()
        Me.chkHyoJidoKeisen = New TsutiCheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtHyoJidoTitleFontSize = New TsutiFontSize()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtHyoJidoTitle = New TsutiTextString()
        Me.cmbJidoKintoWari = New System.Windows.Forms.ComboBox()
        Me.TsutiCheckBox2 = New TsutiCheckBox()
        Me.chkHyoJido = New TsutiCheckBox()
        Me.pnlHyoGakunenKumi = New System.Windows.Forms.Panel()
        Me.lblHyoGakunenKumiTitle = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtHyoGakunenKumiFontSize = New TsutiFontSize()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.btnHyoGakunenKumiStyle = New TsutiStyleButton()
        Me.chkHyoGakunenKumiKeisen = New TsutiCheckBox()
        Me.lblHyoGakunenKumiTitleFontSizeUnit = New System.Windows.Forms.Label()
        Me.txtHyoGakunenKumiTitleFontSize = New TsutiFontSize()
        Me.lblHyoGakunenKumiTitleFontSize = New System.Windows.Forms.Label()
        Me.txtHyoGakunenKumiTitle = New TsutiTextString()
        Me.tcrYearTarget = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.pnlHyoYearTarget = New System.Windows.Forms.Panel()
        Me.txtHyoYearTargetTitleFontSize1 = New TsutiFontSize()
        Me.txtHyoYearTargetTitle1 = New TsutiTextString()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.btnHyoYearTargetStyle1 = New TsutiStyleButton()
        Me.chkHyoYearTargetKeisen1 = New TsutiCheckBox()
        Me.chkHyoYearTarget1 = New TsutiCheckBox()
        Me.txtHyoYearTarget1 = New TsutiTextString()
        Me.txtHyoYearTargetFontSize1 = New TsutiFontSize()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtHyoYearTargetTitleFontSize2 = New TsutiFontSize()
        Me.txtHyoYearTargetTitle2 = New TsutiTextString()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnHyoYearTargetStyle2 = New TsutiStyleButton()
        Me.txtHyoYearTargetFontSize2 = New TsutiFontSize()
        Me.txtHyoYearTarget2 = New TsutiTextString()
        Me.chkHyoYearTargetKeisen2 = New TsutiCheckBox()
        Me.chkHyoYearTarget2 = New TsutiCheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtHyoYearTargetTitleFontSize3 = New TsutiFontSize()
        Me.txtHyoYearTargetTitle3 = New TsutiTextString()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnHyoYearTargetStyle3 = New TsutiStyleButton()
        Me.txtHyoYearTargetFontSize3 = New TsutiFontSize()
        Me.txtHyoYearTarget3 = New TsutiTextString()
        Me.chkHyoYearTargetKeisen3 = New TsutiCheckBox()
        Me.chkHyoYearTarget3 = New TsutiCheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtHyoYearTargetTitleFontSize4 = New TsutiFontSize()
        Me.txtHyoYearTargetTitle4 = New TsutiTextString()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnHyoYearTargetStyle4 = New TsutiStyleButton()
        Me.txtHyoYearTargetFontSize4 = New TsutiFontSize()
        Me.txtHyoYearTarget4 = New TsutiTextString()
        Me.chkHyoYearTargetKeisen4 = New TsutiCheckBox()
        Me.chkHyoYearTarget4 = New TsutiCheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtHyoYearTargetTitleFontSize5 = New TsutiFontSize()
        Me.txtHyoYearTargetTitle5 = New TsutiTextString()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnHyoYearTargetStyle5 = New TsutiStyleButton()
        Me.txtHyoYearTargetFontSize5 = New TsutiFontSize()
        Me.txtHyoYearTarget5 = New TsutiTextString()
        Me.chkHyoYearTargetKeisen5 = New TsutiCheckBox()
        Me.chkHyoYearTarget5 = New TsutiCheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtHyoYearTargetTitleFontSize6 = New TsutiFontSize()
        Me.txtHyoYearTargetTitle6 = New TsutiTextString()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.btnHyoYearTargetStyle6 = New TsutiStyleButton()
        Me.txtHyoYearTargetFontSize6 = New TsutiFontSize()
        Me.txtHyoYearTarget6 = New TsutiTextString()
        Me.chkHyoYearTargetKeisen6 = New TsutiCheckBox()
        Me.chkHyoYearTarget6 = New TsutiCheckBox()
        Me.pnlHyoKyoikuTarget = New System.Windows.Forms.Panel()
        Me.txtHyoKyoikuTarget = New TsutiTextString()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtHyoKyoikuTargetFontSize = New TsutiFontSize()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnHyoKyoikuTargetStyle = New TsutiStyleButton()
        Me.chkHyoKyoikuTargetKeisen = New TsutiCheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtHyoKyoikuTargetTitleFontSize = New TsutiFontSize()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtHyoKyoikuTargetTitle = New TsutiTextString()
        Me.chkHyoKyoikuTarget = New TsutiCheckBox()
        Me.pnlHyoGako = New System.Windows.Forms.Panel()
        Me.btnHyoGakoStyle = New TsutiStyleButton()
        Me.chkHyoGakoKeisen = New TsutiCheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtHyoGakoFontSize = New TsutiFontSize()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtHyoGako = New TsutiTextString()
        Me.chkHyoGako = New TsutiCheckBox()
        Me.chkHyoAyumi = New TsutiCheckBox()
        Me.gpbHyoAyumi = New System.Windows.Forms.GroupBox()
        Me.btnHyoImageClear0 = New TsutiImageClearButton()
        Me.lblHyoImageKakunin0 = New TsutiLabel()
        Me.btnHyoImageRead0 = New TsutiImageOpenButton()
        Me.btnHyoAyumiStyle = New TsutiStyleButton()
        Me.chkHyoAyumiKeisen = New TsutiCheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtHyoAyumiFontSize = New TsutiFontSize()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbAyumiFont = New TsutiFontCombo()
        Me.txtHyoAyumi = New TsutiTextString()
        Me.rdbHyoAyumi2 = New TsutiRadioButtonInt()
        Me.rdbHyoAyumi1 = New TsutiRadioButtonInt()
        Me.ComButton3 = New ComControl.ComButtonStandard()
        Me.ComButton4 = New ComControl.ComButtonStandard()
        Me.pnlHyoNendo = New System.Windows.Forms.Panel()
        Me.btnHyoNendoStyle = New TsutiStyleButton()
        Me.chkHyoNendoKeisen = New TsutiCheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtHyoNendoFontSize = New TsutiFontSize()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtHyoNendo = New TsutiTextString()
        Me.chkHyoNendo = New TsutiCheckBox()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbHensyuHyo1.SuspendLayout()
        CType(Me.txtHyoSyussekiNoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoSyussekiNoTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoSyussekiNoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoSyussekiNo.SuspendLayout()
        Me.pnlHyoImage2.SuspendLayout()
        Me.pnlHyoImage1.SuspendLayout()
        Me.pnlHyoKocho.SuspendLayout()
        CType(Me.txtHyoKocho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoKochoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoKochoTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoKochoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoTannin.SuspendLayout()
        CType(Me.txtHyoTanninFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoTanninTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoTanninTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtHyoJidoFuriganaFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoJidoFuriganaTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoJidoFuriganaTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoJido.SuspendLayout()
        CType(Me.txtHyoJidoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoJidoTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoJidoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoGakunenKumi.SuspendLayout()
        CType(Me.txtHyoGakunenKumiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoGakunenKumiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoGakunenKumiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcrYearTarget.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlHyoYearTarget.SuspendLayout()
        CType(Me.txtHyoYearTargetTitleFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTarget1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.txtHyoYearTargetTitleFontSize2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetFontSize2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTarget2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.txtHyoYearTargetTitleFontSize3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetTitle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetFontSize3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTarget3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.txtHyoYearTargetTitleFontSize4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetTitle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetFontSize4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTarget4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.txtHyoYearTargetTitleFontSize5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetTitle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetFontSize5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTarget5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.txtHyoYearTargetTitleFontSize6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetTitle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTargetFontSize6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoYearTarget6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoKyoikuTarget.SuspendLayout()
        CType(Me.txtHyoKyoikuTarget, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoKyoikuTargetFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoKyoikuTargetTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoKyoikuTargetTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoGako.SuspendLayout()
        CType(Me.txtHyoGakoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoGako, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHyoAyumi.SuspendLayout()
        CType(Me.txtHyoAyumiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoAyumi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHyoNendo.SuspendLayout()
        CType(Me.txtHyoNendoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbHensyuHyo1
        '
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoSyussekiNo)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoSyussekiNo)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoImage2)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoImage2)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoImage1)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoImage1)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoKocho)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkKumiUmu)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoKocho)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkGakunenUmu)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoTannin)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoTannin)
        Me.gpbHensyuHyo1.Controls.Add(Me.Panel1)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoJido)
        Me.gpbHensyuHyo1.Controls.Add(Me.TsutiCheckBox2)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoJido)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoGakunenKumi)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoGakunenKumi)
        Me.gpbHensyuHyo1.Controls.Add(Me.tcrYearTarget)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoKyoikuTarget)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoKyoikuTarget)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoGako)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoGako)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoAyumi)
        Me.gpbHensyuHyo1.Controls.Add(Me.gpbHyoAyumi)
        Me.gpbHensyuHyo1.Controls.Add(Me.pnlHyoNendo)
        Me.gpbHensyuHyo1.Controls.Add(Me.chkHyoNendo)
        Me.gpbHensyuHyo1.Controls.Add(Me.btnClose)
        Me.gpbHensyuHyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuHyo1.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuHyo1.Name = "gpbHensyuHyo1"
        Me.gpbHensyuHyo1.Size = New System.Drawing.Size(685, 711)
        Me.gpbHensyuHyo1.TabIndex = 0
        Me.gpbHensyuHyo1.TabStop = False
        Me.gpbHensyuHyo1.Text = "項目別設定"
        '
        'chkHyoSyussekiNo
        '
        Me.chkHyoSyussekiNo.AutoSize = True
        Me.chkHyoSyussekiNo.Checked = True
        Me.chkHyoSyussekiNo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoSyussekiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoSyussekiNo.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoSyussekiNo.Location = New System.Drawing.Point(17, 484)
        Me.chkHyoSyussekiNo.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabで遷移
        Me.chkHyoSyussekiNo.Name = "chkHyoSyussekiNo"
        Me.chkHyoSyussekiNo.Size = New System.Drawing.Size(82, 18)
        Me.chkHyoSyussekiNo.TabIndex = 15
        Me.chkHyoSyussekiNo.Text = "出席番号"
        Me.chkHyoSyussekiNo.UseVisualStyleBackColor = True
        Me.chkHyoSyussekiNo.図形プロパティ = "SyussekiNoUmu"
        Me.chkHyoSyussekiNo.図形名 = "表紙_児童情報_年組,表紙_出席番号,表紙_出席番号タイトル"
        Me.chkHyoSyussekiNo.関連コントロール1 = Me.txtHyoSyussekiNoTitle
        Me.chkHyoSyussekiNo.関連コントロール2 = Me.txtHyoSyussekiNoTitleFontSize
        Me.chkHyoSyussekiNo.関連コントロール3 = Me.txtHyoSyussekiNoFontSize
        Me.chkHyoSyussekiNo.関連コントロール4 = Me.chkHyoSyussekiNoKeisen
        '
        'txtHyoSyussekiNoTitle
        '
        Me.txtHyoSyussekiNoTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoSyussekiNoTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoSyussekiNoTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoSyussekiNoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoSyussekiNoTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoSyussekiNoTitle.HighlightText = True
        Me.txtHyoSyussekiNoTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoSyussekiNoTitle.Location = New System.Drawing.Point(48, 0)
        Me.txtHyoSyussekiNoTitle.MaxLength = 100
        Me.txtHyoSyussekiNoTitle.MoveType = ComControl.ComEdit.遷移タイプ.Tabで遷移
        Me.txtHyoSyussekiNoTitle.Name = "txtHyoSyussekiNoTitle"
        Me.txtHyoSyussekiNoTitle.NoChangeBackColor = False
        Me.txtHyoSyussekiNoTitle.ScrollBarControl = True
        Me.txtHyoSyussekiNoTitle.ShowContextMenu = False
        Me.txtHyoSyussekiNoTitle.Size = New System.Drawing.Size(104, 20)
        Me.txtHyoSyussekiNoTitle.TabIndex = 0
        Me.txtHyoSyussekiNoTitle.TagSave = True
        Me.txtHyoSyussekiNoTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoSyussekiNoTitle.WordWrap = False
        Me.txtHyoSyussekiNoTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoSyussekiNoTitle.図形プロパティ = "SyussekiNo.Title"
        Me.txtHyoSyussekiNoTitle.図形名 = "表紙_出席番号タイトル"
        '
        'txtHyoSyussekiNoTitleFontSize
        '
        Me.txtHyoSyussekiNoTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoSyussekiNoTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoSyussekiNoTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Focusable)
        Me.txtHyoSyussekiNoTitleFontSize.HighlightText = True
        Me.txtHyoSyussekiNoTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoSyussekiNoTitleFontSize.Location = New System.Drawing.Point(216, 0)
        Me.txtHyoSyussekiNoTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoSyussekiNoTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoSyussekiNoTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Tabで遷移
        Me.txtHyoSyussekiNoTitleFontSize.Name = "txtHyoSyussekiNoTitleFontSize"
        Me.txtHyoSyussekiNoTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoSyussekiNoTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin76.Enabled = False
        Me.txtHyoSyussekiNoTitleFontSize.Spin = Spin76
        Me.txtHyoSyussekiNoTitleFontSize.TabIndex = 1
        Me.txtHyoSyussekiNoTitleFontSize.TagSave = True
        Me.txtHyoSyussekiNoTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoSyussekiNoTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoSyussekiNoTitleFontSize.図形プロパティ = "SyussekiNo.TitleFontSize"
        Me.txtHyoSyussekiNoTitleFontSize.図形名 = "表紙_出席番号タイトル"
        '
        'txtHyoSyussekiNoFontSize
        '
        Me.txtHyoSyussekiNoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoSyussekiNoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoSyussekiNoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Focusable)
        Me.txtHyoSyussekiNoFontSize.HighlightText = True
        Me.txtHyoSyussekiNoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoSyussekiNoFontSize.Location = New System.Drawing.Point(336, 0)
        Me.txtHyoSyussekiNoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoSyussekiNoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoSyussekiNoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Tabで遷移
        Me.txtHyoSyussekiNoFontSize.Name = "txtHyoSyussekiNoFontSize"
        Me.txtHyoSyussekiNoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoSyussekiNoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin75.Enabled = False
        Me.txtHyoSyussekiNoFontSize.Spin = Spin75
        Me.txtHyoSyussekiNoFontSize.TabIndex = 2
        Me.txtHyoSyussekiNoFontSize.TagSave = True
        Me.txtHyoSyussekiNoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoSyussekiNoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtHyoSyussekiNoFontSize.図形プロパティ = "SyussekiNo.FontSize"
        Me.txtHyoSyussekiNoFontSize.図形名 = "表紙_出席番号"
        '
        'chkHyoSyussekiNoKeisen
        '
        Me.chkHyoSyussekiNoKeisen.AutoSize = True
        Me.chkHyoSyussekiNoKeisen.Checked = True
        Me.chkHyoSyussekiNoKeisen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoSyussekiNoKeisen.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoSyussekiNoKeisen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoSyussekiNoKeisen.Location = New System.Drawing.Point(395, 2)
        Me.chkHyoSyussekiNoKeisen.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabで遷移
        Me.chkHyoSyussekiNoKeisen.Name = "chkHyoSyussekiNoKeisen"
        Me.chkHyoSyussekiNoKeisen.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoSyussekiNoKeisen.TabIndex = 3
        Me.chkHyoSyussekiNoKeisen.Text = "罫線"
        Me.chkHyoSyussekiNoKeisen.UseVisualStyleBackColor = True
        Me.chkHyoSyussekiNoKeisen.図形プロパティ = "SyussekiNo.Keisen"
        Me.chkHyoSyussekiNoKeisen.図形名 = "表紙_出席番号タイトル,表紙_出席番号"
        Me.chkHyoSyussekiNoKeisen.関連コントロール1 = Me.btnHyoSyussekiNoStyle
        '
        'btnHyoSyussekiNoStyle
        '
        Me.btnHyoSyussekiNoStyle.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoSyussekiNoStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoSyussekiNoStyle.KeisenType = Nothing
        Me.btnHyoSyussekiNoStyle.Location = New System.Drawing.Point(447, 0)
        Me.btnHyoSyussekiNoStyle.Name = "btnHyoSyussekiNoStyle"
        Me.btnHyoSyussekiNoStyle.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoSyussekiNoStyle.TabIndex = 4
        Me.btnHyoSyussekiNoStyle.Text = "スタイル"
        Me.btnHyoSyussekiNoStyle.UseVisualStyleBackColor = False
        Me.btnHyoSyussekiNoStyle.名称 = "番号"
        Me.btnHyoSyussekiNoStyle.図形プロパティ = "SyussekiNo.KeisenType"
        Me.btnHyoSyussekiNoStyle.図形名 = "表紙_出席番号タイトル,表紙_出席番号"
        '
        'pnlHyoSyussekiNo
        '
        Me.pnlHyoSyussekiNo.Controls.Add(Me.Label50)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.Label51)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.txtHyoSyussekiNoFontSize)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.Label52)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.btnHyoSyussekiNoStyle)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.chkHyoSyussekiNoKeisen)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.Label53)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.txtHyoSyussekiNoTitleFontSize)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.Label54)
        Me.pnlHyoSyussekiNo.Controls.Add(Me.txtHyoSyussekiNoTitle)
        Me.pnlHyoSyussekiNo.Location = New System.Drawing.Point(124, 484)
        Me.pnlHyoSyussekiNo.Name = "pnlHyoSyussekiNo"
        Me.pnlHyoSyussekiNo.Size = New System.Drawing.Size(546, 24)
        Me.pnlHyoSyussekiNo.TabIndex = 16
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 20)
        Me.Label50.TabIndex = 15
        Me.Label50.Text = "ﾀｲﾄﾙ名"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label51.Location = New System.Drawing.Point(368, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 20)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "pt"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label52.Location = New System.Drawing.Point(280, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 20)
        Me.Label52.TabIndex = 11
        Me.Label52.Text = "内容ﾌｫﾝﾄ"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label53.Location = New System.Drawing.Point(248, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 20)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "pt"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(160, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(56, 20)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHyoImage2
        '
        Me.pnlHyoImage2.Controls.Add(Me.btnHyoImageClear2)
        Me.pnlHyoImage2.Controls.Add(Me.btnHyoImageRead2)
        Me.pnlHyoImage2.Controls.Add(Me.lblHyoImageKakunin2)
        Me.pnlHyoImage2.Location = New System.Drawing.Point(112, 682)
        Me.pnlHyoImage2.Name = "pnlHyoImage2"
        Me.pnlHyoImage2.Size = New System.Drawing.Size(312, 24)
        Me.pnlHyoImage2.TabIndex = 30
        '
        'btnHyoImageClear2
        '
        Me.btnHyoImageClear2.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageClear2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoImageClear2.Location = New System.Drawing.Point(192, 0)
        Me.btnHyoImageClear2.Name = "btnHyoImageClear2"
        Me.btnHyoImageClear2.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageClear2.TabIndex = 1
        Me.btnHyoImageClear2.Text = "クリア"
        Me.btnHyoImageClear2.UseVisualStyleBackColor = False
        Me.btnHyoImageClear2.イメージ文言プロパティ = "Image.Image2"
        Me.btnHyoImageClear2.イメージ設定プロパティ = "Image.Setting2"
        Me.btnHyoImageClear2.図形名 = "表紙_画像2"
        Me.btnHyoImageClear2.文言ラベル = Me.lblHyoImageKakunin2
        '
        'lblHyoImageKakunin2
        '
        Me.lblHyoImageKakunin2.BackColor = System.Drawing.Color.White
        Me.lblHyoImageKakunin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHyoImageKakunin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyoImageKakunin2.Location = New System.Drawing.Point(0, 0)
        Me.lblHyoImageKakunin2.Name = "lblHyoImageKakunin2"
        Me.lblHyoImageKakunin2.Size = New System.Drawing.Size(96, 24)
        Me.lblHyoImageKakunin2.TabIndex = 0
        Me.lblHyoImageKakunin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHyoImageKakunin2.図形プロパティ = "Image.Image2"
        '
        'btnHyoImageRead2
        '
        Me.btnHyoImageRead2.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageRead2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoImageRead2.Location = New System.Drawing.Point(104, 0)
        Me.btnHyoImageRead2.Name = "btnHyoImageRead2"
        Me.btnHyoImageRead2.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageRead2.TabIndex = 0
        Me.btnHyoImageRead2.Text = "読み込み"
        Me.btnHyoImageRead2.UseVisualStyleBackColor = False
        Me.btnHyoImageRead2.イメージファイル名プロパティ = "Image.AddImage2File"
        Me.btnHyoImageRead2.イメージ文言プロパティ = "Image.Image2"
        Me.btnHyoImageRead2.イメージ設定プロパティ = "Image.Setting2"
        Me.btnHyoImageRead2.図形名 = "表紙_画像2"
        Me.btnHyoImageRead2.文言ラベル = Me.lblHyoImageKakunin2
        '
        'chkHyoImage2
        '
        Me.chkHyoImage2.AutoSize = True
        Me.chkHyoImage2.Checked = True
        Me.chkHyoImage2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoImage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoImage2.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoImage2.Location = New System.Drawing.Point(16, 682)
        Me.chkHyoImage2.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabで遷移
        Me.chkHyoImage2.Name = "chkHyoImage2"
        Me.chkHyoImage2.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoImage2.TabIndex = 29
        Me.chkHyoImage2.Text = "画像２"
        Me.chkHyoImage2.UseVisualStyleBackColor = True
        Me.chkHyoImage2.図形プロパティ = "Image2Umu"
        Me.chkHyoImage2.図形名 = "表紙_画像2"
        Me.chkHyoImage2.関連コントロール1 = Me.btnHyoImageRead2
        Me.chkHyoImage2.関連コントロール2 = Me.btnHyoImageClear2
        '
        'pnlHyoImage1
        '
        Me.pnlHyoImage1.Controls.Add(Me.btnHyoImageClear1)
        Me.pnlHyoImage1.Controls.Add(Me.btnHyoImageRead1)
        Me.pnlHyoImage1.Controls.Add(Me.lblHyoImageKakunin1)
        Me.pnlHyoImage1.Location = New System.Drawing.Point(112, 650)
        Me.pnlHyoImage1.Name = "pnlHyoImage1"
        Me.pnlHyoImage1.Size = New System.Drawing.Size(312, 24)
        Me.pnlHyoImage1.TabIndex = 28
        '
        'btnHyoImageClear1
        '
        Me.btnHyoImageClear1.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageClear1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoImageClear1.Location = New System.Drawing.Point(192, 0)
        Me.btnHyoImageClear1.Name = "btnHyoImageClear1"
        Me.btnHyoImageClear1.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageClear1.TabIndex = 1
        Me.btnHyoImageClear1.Text = "クリア"
        Me.btnHyoImageClear1.UseVisualStyleBackColor = False
        Me.btnHyoImageClear1.イメージ文言プロパティ = "Image.Image1"
        Me.btnHyoImageClear1.イメージ設定プロパティ = "Image.Setting1"
        Me.btnHyoImageClear1.図形名 = "表紙_画像1"
        Me.btnHyoImageClear1.文言ラベル = Me.lblHyoImageKakunin1
        '
        'lblHyoImageKakunin1
        '
        Me.lblHyoImageKakunin1.BackColor = System.Drawing.Color.White
        Me.lblHyoImageKakunin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHyoImageKakunin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyoImageKakunin1.Location = New System.Drawing.Point(0, 0)
        Me.lblHyoImageKakunin1.Name = "lblHyoImageKakunin1"
        Me.lblHyoImageKakunin1.Size = New System.Drawing.Size(96, 24)
        Me.lblHyoImageKakunin1.TabIndex = 0
        Me.lblHyoImageKakunin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHyoImageKakunin1.図形プロパティ = "Image.Image1"
        '
        'btnHyoImageRead1
        '
        Me.btnHyoImageRead1.BackColor = System.Drawing.SystemColors.Control
        Me.btnHyoImageRead1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHyoImageRead1.Location = New System.Drawing.Point(104, 0)
        Me.btnHyoImageRead1.Name = "btnHyoImageRead1"
        Me.btnHyoImageRead1.Size = New System.Drawing.Size(80, 24)
        Me.btnHyoImageRead1.TabIndex = 0
        Me.btnHyoImageRead1.Text = "読み込み"
        Me.btnHyoImageRead1.UseVisualStyleBackColor = False
        Me.btnHyoImageRead1.イメージファイル名プロパティ = "Image.AddImage1File"
        Me.btnHyoImageRead1.イメージ文言プロパティ = "Image.Image1"
        Me.btnHyoImageRead1.イメージ設定プロパティ = "Image.Setting1"
        Me.btnHyoImageRead1.図形名 = "表紙_画像1"
        Me.btnHyoImageRead1.文言ラベル = Me.lblHyoImageKakunin1
        '
        'chkHyoImage1
        '
        Me.chkHyoImage1.AutoSize = True
        Me.chkHyoImage1.Checked = True
        Me.chkHyoImage1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHyoImage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoImage1.ForeColor = System.Drawing.Color.Maroon
        Me.chkHyoImage1.Location = New System.Drawing.Point(16, 650)
        Me.chkHyoImage1.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabで遷移
        Me.chkHyoImage1.Name = "chkHyoImage1"
        Me.chkHyoImage1.Size = New System.Drawing.Size(68, 18)
        Me.chkHyoImage1.TabIndex = 27
        Me.chkHyoImage1.Text = "画像１"
        Me.chkHyoImage1.UseVisualStyleBackColor = True
        Me.chkHyoImage1.図形プロパティ = "Image1Umu"
        Me.chkHyoImage1.図形名 = "表紙_画像1"
        Me.chkHyoImage1.関連コントロール1 = Me.btnHyoImageRead1
        Me.chkHyoImage1.関連コントロール2 = Me.btnHyoImageClear1
        '
        'pnlHyoKocho
        '
        Me.pnlHyoKocho.Controls.Add(Me.txtHyoKocho)
        Me.pnlHyoKocho.Controls.Add(Me.Label78)
        Me.pnlHyoKocho.Controls.Add(Me.Label67)
        Me.pnlHyoKocho.Controls.Add(Me.Label68)
        Me.pnlHyoKocho.Controls.Add(Me.txtHyoKochoFontSize)
        Me.pnlHyoKocho.Controls.Add(Me.Label69)
        Me.pnlHyoKocho.Controls.Add(Me.btnHyoKochoStyle)
        Me.pnlHyoKocho.Controls.Add(Me.chkHyoKochoKeisen)
        Me.pnlHyoKocho.Controls.Add(Me.Label76)
        Me.pnlHyoKocho.Controls.Add(Me.txtHyoKochoTitleFontSize)
        Me.pnlHyoKocho.Controls.Add(Me.Label77)
        Me.pnlHyoKocho.Controls.Add(Me.txtHyoKochoTitle)
        Me.pnlHyoKocho.Controls.Add(Me.cmbKochoKintoWari)
        Me.pnlHyoKocho.Location = New System.Drawing.Point(124, 594)
        Me.pnlHyoKocho.Name = "pnlHyoKocho"
        Me.pnlHyoKocho.Size = New System.Drawing.Size(546, 48)
        Me.pnlHyoKocho.TabIndex = 26
        '
        'txtHyoKocho
        '
        Me.txtHyoKocho.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKocho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHyoKocho.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtHyoKocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtHyoKocho.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtHyoKocho.HighlightText = True
        Me.txtHyoKocho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHyoKocho.Location = New System.Drawing.Point(80, 24)
        Me.txtHyoKocho.MaxLength = 100
        Me.txtHyoKocho.MoveType = ComControl.ComEdit.遷移タイプ.Tabで遷移
        Me.txtHyoKocho.Name = "txtHyoKocho"
        Me.txtHyoKocho.NoChangeBackColor = False
        Me.txtHyoKocho.ScrollBarControl = True
        Me.txtHyoKocho.ShowContextMenu = False
        Me.txtHyoKocho.Size = New System.Drawing.Size(288, 20)
        Me.txtHyoKocho.TabIndex = 6
        Me.txtHyoKocho.TagSave = True
        Me.txtHyoKocho.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtHyoKocho.WordWrap = False
        Me.txtHyoKocho.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.None
        Me.txtHyoKocho.図形プロパティ = "Kocho.Text"
        Me.txtHyoKocho.図形名 = "表紙_児童情報_校長名,表紙_校長名"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label78.Location = New System.Drawing.Point(0, 24)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(80, 20)
        Me.Label78.TabIndex = 16
        Me.Label78.Text = "校長の名前"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label67.Location = New System.Drawing.Point(0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(48, 20)
        Me.Label67.TabIndex = 15
        Me.Label67.Text = "ﾀｲﾄﾙ名"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label68.Location = New System.Drawing.Point(368, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(24, 20)
        Me.Label68.TabIndex = 13
        Me.Label68.Text = "pt"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHyoKochoFontSize
        '
        Me.txtHyoKochoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHyoKochoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtHyoKochoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Focusable)
        Me.txtHyoKochoFontSize.HighlightText = True
        Me.txtHyoKochoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHyoKochoFontSize.Location = New System.Drawing.Point(336, 0)
        Me.txtHyoKochoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtHyoKochoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHyoKochoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Tabで遷移
        Me.txtHyoKochoFontSize.Name = "txtHyoKochoFontSize"
        Me.txtHyoKochoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHyoKochoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin79.Enabled = False
        Me.txtHyoKochoFontSize.Spin = Spin79
        Me.txtHyoKochoFontSize.TabIndex = 2
        Me.txtHyoKochoFontSize.TagSave = True
        InitializeNamesAndPupil()
        InitializeGradeClassAndTarget()
        InitializeYearTargets()
        InitializeSchoolTarget()
        InitializeSchoolNameAndTitle()
    End Sub

End Class
