<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSyu2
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gpbHensyuSyu2 = New System.Windows.Forms.GroupBox()
        Me.gpbSyuKomoku = New System.Windows.Forms.GroupBox()
        Me.gpbSyuHonko = New System.Windows.Forms.GroupBox()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.lblSyuTitle = New System.Windows.Forms.Label()
        Me.txtSyuTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.lblSyuTitleFontSize = New System.Windows.Forms.Label()
        Me.txtSyuTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.chkSyuTitleHyoji = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSyuMidashiHyoji = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.lblSyuFontSize = New System.Windows.Forms.Label()
        Me.txtSyuFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.rdbSyuTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbSyuTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.chkSyuSin = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSyuTai = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSyuZak = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSyuHon = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSyuOki = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSyuZen = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.lblSyuHonSinBoy = New System.Windows.Forms.Label()
        Me.txtSyuHonSinBoy = New PRJ_TsutiSakusei.TsutiNumber()
        Me.lblSyuHonSinGir = New System.Windows.Forms.Label()
        Me.txtSyuHonSinGir = New PRJ_TsutiSakusei.TsutiNumber()
        Me.lblSyuHonTaiBoy = New System.Windows.Forms.Label()
        Me.txtSyuHonTaiBoy = New PRJ_TsutiSakusei.TsutiNumber()
        Me.lblSyuHonTaiGir = New System.Windows.Forms.Label()
        Me.txtSyuHonTaiGir = New PRJ_TsutiSakusei.TsutiNumber()
        Me.lblSyuHonZakBoy = New System.Windows.Forms.Label()
        Me.txtSyuHonZakBoy = New PRJ_TsutiSakusei.TsutiNumber()
        Me.lblSyuHonZakGir = New System.Windows.Forms.Label()
        Me.txtSyuHonZakGir = New PRJ_TsutiSakusei.TsutiNumber()
        Me.lblSyuTDFK = New System.Windows.Forms.Label()
        Me.txtSyuTDFK = New PRJ_TsutiSakusei.TsutiTextString()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbHensyuSyu2.SuspendLayout()
        Me.gpbSyuKomoku.SuspendLayout()
        Me.gpbSyuHonko.SuspendLayout()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuSyu2
        '
        Me.gpbHensyuSyu2.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSyuTitle, Me.txtSyuTitle, Me.lblSyuTitleFontSize, Me.txtSyuTitleFontSize, Me.chkSyuTitleHyoji, Me.chkSyuMidashiHyoji, _
            Me.lblSyuFontSize, Me.txtSyuFontSize, Me.rdbSyuTenkaiHoko1, Me.rdbSyuTenkaiHoko2, Me.gpbSyuKomoku, Me.gpbSyuHonko, _
            Me.gpbSample, Me.btnClose})
        Me.gpbHensyuSyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSyu2.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSyu2.Name = "gpbHensyuSyu2"
        Me.gpbHensyuSyu2.Size = New System.Drawing.Size(504, 476)
        Me.gpbHensyuSyu2.TabStop = False
        Me.gpbHensyuSyu2.Text = "項目別設定"
        '
        'lblSyuTitle
        '
        Me.lblSyuTitle.Location = New System.Drawing.Point(8, 24)
        Me.lblSyuTitle.Name = "lblSyuTitle"
        Me.lblSyuTitle.Size = New System.Drawing.Size(64, 20)
        Me.lblSyuTitle.Text = "ﾀｲﾄﾙ名"
        Me.lblSyuTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitle
        '
        Me.txtSyuTitle.Location = New System.Drawing.Point(72, 24)
        Me.txtSyuTitle.Name = "txtSyuTitle"
        Me.txtSyuTitle.Size = New System.Drawing.Size(208, 20)
        Me.txtSyuTitle.TabIndex = 0
        Me.txtSyuTitle.MaxLength = 50
        Me.txtSyuTitle.ページ番号 = 4
        Me.txtSyuTitle.リアルタイム再描画 = False
        Me.txtSyuTitle.図形プロパティ = "HeikinTaii.Title"
        Me.txtSyuTitle.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuTitleFontSize
        '
        Me.lblSyuTitleFontSize.Location = New System.Drawing.Point(296, 24)
        Me.lblSyuTitleFontSize.Name = "lblSyuTitleFontSize"
        Me.lblSyuTitleFontSize.Size = New System.Drawing.Size(96, 20)
        Me.lblSyuTitleFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ(pt)"
        Me.lblSyuTitleFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitleFontSize
        '
        Me.txtSyuTitleFontSize.Location = New System.Drawing.Point(400, 24)
        Me.txtSyuTitleFontSize.Name = "txtSyuTitleFontSize"
        Me.txtSyuTitleFontSize.Size = New System.Drawing.Size(40, 20)
        Me.txtSyuTitleFontSize.TabIndex = 1
        Me.txtSyuTitleFontSize.ページ番号 = 4
        Me.txtSyuTitleFontSize.リアルタイム再描画 = False
        Me.txtSyuTitleFontSize.図形プロパティ = "HeikinTaii.TitleFontSize"
        Me.txtSyuTitleFontSize.図形名 = "修了証_小学校児童の平均体位"
        '
        'chkSyuTitleHyoji
        '
        Me.chkSyuTitleHyoji.AutoSize = True
        Me.chkSyuTitleHyoji.Location = New System.Drawing.Point(8, 52)
        Me.chkSyuTitleHyoji.Name = "chkSyuTitleHyoji"
        Me.chkSyuTitleHyoji.TabIndex = 2
        Me.chkSyuTitleHyoji.Text = "タイトルを表示する"
        Me.chkSyuTitleHyoji.ページ番号 = 4
        Me.chkSyuTitleHyoji.リアルタイム再描画 = False
        Me.chkSyuTitleHyoji.図形プロパティ = "HeikinTaii.TitleHyoji"
        Me.chkSyuTitleHyoji.図形名 = "修了証_小学校児童の平均体位"
        '
        'chkSyuMidashiHyoji
        '
        Me.chkSyuMidashiHyoji.AutoSize = True
        Me.chkSyuMidashiHyoji.Location = New System.Drawing.Point(200, 52)
        Me.chkSyuMidashiHyoji.Name = "chkSyuMidashiHyoji"
        Me.chkSyuMidashiHyoji.TabIndex = 3
        Me.chkSyuMidashiHyoji.Text = "見出しを表示する"
        Me.chkSyuMidashiHyoji.ページ番号 = 4
        Me.chkSyuMidashiHyoji.リアルタイム再描画 = False
        Me.chkSyuMidashiHyoji.図形プロパティ = "HeikinTaii.MidashiHyoji"
        Me.chkSyuMidashiHyoji.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuFontSize
        '
        Me.lblSyuFontSize.Location = New System.Drawing.Point(8, 80)
        Me.lblSyuFontSize.Name = "lblSyuFontSize"
        Me.lblSyuFontSize.Size = New System.Drawing.Size(96, 20)
        Me.lblSyuFontSize.Text = "内容ﾌｫﾝﾄ(pt)"
        Me.lblSyuFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuFontSize
        '
        Me.txtSyuFontSize.Location = New System.Drawing.Point(112, 80)
        Me.txtSyuFontSize.Name = "txtSyuFontSize"
        Me.txtSyuFontSize.Size = New System.Drawing.Size(40, 20)
        Me.txtSyuFontSize.TabIndex = 4
        Me.txtSyuFontSize.ページ番号 = 4
        Me.txtSyuFontSize.リアルタイム再描画 = False
        Me.txtSyuFontSize.図形プロパティ = "HeikinTaii.FontSize"
        Me.txtSyuFontSize.図形名 = "修了証_小学校児童の平均体位"
        '
        'rdbSyuTenkaiHoko1
        '
        Me.rdbSyuTenkaiHoko1.AutoSize = True
        Me.rdbSyuTenkaiHoko1.Location = New System.Drawing.Point(200, 80)
        Me.rdbSyuTenkaiHoko1.Name = "rdbSyuTenkaiHoko1"
        Me.rdbSyuTenkaiHoko1.TabIndex = 5
        Me.rdbSyuTenkaiHoko1.Text = "横に並べる"
        Me.rdbSyuTenkaiHoko1.TRUE値 = 0
        Me.rdbSyuTenkaiHoko1.ページ番号 = 4
        Me.rdbSyuTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSyuTenkaiHoko1.図形プロパティ = "HeikinTaii.TenkaiHoko"
        Me.rdbSyuTenkaiHoko1.図形名 = "修了証_小学校児童の平均体位"
        '
        'rdbSyuTenkaiHoko2
        '
        Me.rdbSyuTenkaiHoko2.AutoSize = True
        Me.rdbSyuTenkaiHoko2.Location = New System.Drawing.Point(320, 80)
        Me.rdbSyuTenkaiHoko2.Name = "rdbSyuTenkaiHoko2"
        Me.rdbSyuTenkaiHoko2.TabIndex = 6
        Me.rdbSyuTenkaiHoko2.Text = "縦に並べる"
        Me.rdbSyuTenkaiHoko2.TRUE値 = 1
        Me.rdbSyuTenkaiHoko2.ページ番号 = 4
        Me.rdbSyuTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSyuTenkaiHoko2.図形プロパティ = "HeikinTaii.TenkaiHoko"
        Me.rdbSyuTenkaiHoko2.図形名 = "修了証_小学校児童の平均体位"
        '
        'gpbSyuKomoku
        '
        Me.gpbSyuKomoku.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkSyuSin, Me.chkSyuTai, Me.chkSyuZak, Me.chkSyuHon, Me.chkSyuOki, Me.chkSyuZen})
        Me.gpbSyuKomoku.Location = New System.Drawing.Point(8, 108)
        Me.gpbSyuKomoku.Name = "gpbSyuKomoku"
        Me.gpbSyuKomoku.Size = New System.Drawing.Size(488, 48)
        Me.gpbSyuKomoku.TabStop = False
        Me.gpbSyuKomoku.Text = "表示する項目"
        '
        'chkSyuSin
        '
        Me.chkSyuSin.AutoSize = True
        Me.chkSyuSin.Location = New System.Drawing.Point(8, 20)
        Me.chkSyuSin.Name = "chkSyuSin"
        Me.chkSyuSin.TabIndex = 7
        Me.chkSyuSin.Text = "身長"
        Me.chkSyuSin.ページ番号 = 4
        Me.chkSyuSin.リアルタイム再描画 = False
        Me.chkSyuSin.図形プロパティ = "HeikinTaiiValue.KomokuSinUmu"
        Me.chkSyuSin.図形名 = "修了証_小学校児童の平均体位"
        '
        'chkSyuTai
        '
        Me.chkSyuTai.AutoSize = True
        Me.chkSyuTai.Location = New System.Drawing.Point(80, 20)
        Me.chkSyuTai.Name = "chkSyuTai"
        Me.chkSyuTai.TabIndex = 8
        Me.chkSyuTai.Text = "体重"
        Me.chkSyuTai.ページ番号 = 4
        Me.chkSyuTai.リアルタイム再描画 = False
        Me.chkSyuTai.図形プロパティ = "HeikinTaiiValue.KomokuTaiUmu"
        Me.chkSyuTai.図形名 = "修了証_小学校児童の平均体位"
        '
        'chkSyuZak
        '
        Me.chkSyuZak.AutoSize = True
        Me.chkSyuZak.Location = New System.Drawing.Point(152, 20)
        Me.chkSyuZak.Name = "chkSyuZak"
        Me.chkSyuZak.TabIndex = 9
        Me.chkSyuZak.Text = "座高"
        Me.chkSyuZak.ページ番号 = 4
        Me.chkSyuZak.リアルタイム再描画 = False
        Me.chkSyuZak.図形プロパティ = "HeikinTaiiValue.KomokuZakUmu"
        Me.chkSyuZak.図形名 = "修了証_小学校児童の平均体位"
        '
        'chkSyuHon
        '
        Me.chkSyuHon.AutoSize = True
        Me.chkSyuHon.Location = New System.Drawing.Point(248, 20)
        Me.chkSyuHon.Name = "chkSyuHon"
        Me.chkSyuHon.TabIndex = 10
        Me.chkSyuHon.Text = "本校"
        Me.chkSyuHon.ページ番号 = 4
        Me.chkSyuHon.リアルタイム再描画 = False
        Me.chkSyuHon.図形プロパティ = "HeikinTaiiValue.KomokuHonUmu"
        Me.chkSyuHon.図形名 = "修了証_小学校児童の平均体位"
        '
        'chkSyuOki
        '
        Me.chkSyuOki.AutoSize = True
        Me.chkSyuOki.Location = New System.Drawing.Point(320, 20)
        Me.chkSyuOki.Name = "chkSyuOki"
        Me.chkSyuOki.TabIndex = 11
        Me.chkSyuOki.Text = "都道府県"
        Me.chkSyuOki.ページ番号 = 4
        Me.chkSyuOki.リアルタイム再描画 = False
        Me.chkSyuOki.図形プロパティ = "HeikinTaiiValue.KomokuOkiUmu"
        Me.chkSyuOki.図形名 = "修了証_小学校児童の平均体位"
        '
        'chkSyuZen
        '
        Me.chkSyuZen.AutoSize = True
        Me.chkSyuZen.Location = New System.Drawing.Point(416, 20)
        Me.chkSyuZen.Name = "chkSyuZen"
        Me.chkSyuZen.TabIndex = 12
        Me.chkSyuZen.Text = "全国"
        Me.chkSyuZen.ページ番号 = 4
        Me.chkSyuZen.リアルタイム再描画 = False
        Me.chkSyuZen.図形プロパティ = "HeikinTaiiValue.KomokuZenUmu"
        Me.chkSyuZen.図形名 = "修了証_小学校児童の平均体位"
        '
        'gpbSyuHonko
        '
        Me.gpbSyuHonko.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblSyuHonSinBoy, Me.txtSyuHonSinBoy, Me.lblSyuHonSinGir, Me.txtSyuHonSinGir, Me.lblSyuHonTaiBoy, Me.txtSyuHonTaiBoy, _
            Me.lblSyuHonTaiGir, Me.txtSyuHonTaiGir, Me.lblSyuHonZakBoy, Me.txtSyuHonZakBoy, Me.lblSyuHonZakGir, Me.txtSyuHonZakGir, _
            Me.lblSyuTDFK, Me.txtSyuTDFK})
        Me.gpbSyuHonko.Location = New System.Drawing.Point(8, 164)
        Me.gpbSyuHonko.Name = "gpbSyuHonko"
        Me.gpbSyuHonko.Size = New System.Drawing.Size(488, 96)
        Me.gpbSyuHonko.TabStop = False
        Me.gpbSyuHonko.Text = "本校の平均・都道府県"
        '
        'lblSyuHonSinBoy
        '
        Me.lblSyuHonSinBoy.Location = New System.Drawing.Point(8, 20)
        Me.lblSyuHonSinBoy.Name = "lblSyuHonSinBoy"
        Me.lblSyuHonSinBoy.Size = New System.Drawing.Size(72, 20)
        Me.lblSyuHonSinBoy.Text = "身長 男"
        Me.lblSyuHonSinBoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSyuHonSinBoy
        '
        Me.txtSyuHonSinBoy.Location = New System.Drawing.Point(16, 40)
        Me.txtSyuHonSinBoy.Name = "txtSyuHonSinBoy"
        Me.txtSyuHonSinBoy.Size = New System.Drawing.Size(56, 20)
        Me.txtSyuHonSinBoy.TabIndex = 13
        Me.txtSyuHonSinBoy.ページ番号 = 4
        Me.txtSyuHonSinBoy.リアルタイム再描画 = False
        Me.txtSyuHonSinBoy.図形プロパティ = "HeikinTaiiValue.HonSinBoy"
        Me.txtSyuHonSinBoy.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuHonSinGir
        '
        Me.lblSyuHonSinGir.Location = New System.Drawing.Point(88, 20)
        Me.lblSyuHonSinGir.Name = "lblSyuHonSinGir"
        Me.lblSyuHonSinGir.Size = New System.Drawing.Size(72, 20)
        Me.lblSyuHonSinGir.Text = "身長 女"
        Me.lblSyuHonSinGir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSyuHonSinGir
        '
        Me.txtSyuHonSinGir.Location = New System.Drawing.Point(96, 40)
        Me.txtSyuHonSinGir.Name = "txtSyuHonSinGir"
        Me.txtSyuHonSinGir.Size = New System.Drawing.Size(56, 20)
        Me.txtSyuHonSinGir.TabIndex = 14
        Me.txtSyuHonSinGir.ページ番号 = 4
        Me.txtSyuHonSinGir.リアルタイム再描画 = False
        Me.txtSyuHonSinGir.図形プロパティ = "HeikinTaiiValue.HonSinGir"
        Me.txtSyuHonSinGir.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuHonTaiBoy
        '
        Me.lblSyuHonTaiBoy.Location = New System.Drawing.Point(168, 20)
        Me.lblSyuHonTaiBoy.Name = "lblSyuHonTaiBoy"
        Me.lblSyuHonTaiBoy.Size = New System.Drawing.Size(72, 20)
        Me.lblSyuHonTaiBoy.Text = "体重 男"
        Me.lblSyuHonTaiBoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSyuHonTaiBoy
        '
        Me.txtSyuHonTaiBoy.Location = New System.Drawing.Point(176, 40)
        Me.txtSyuHonTaiBoy.Name = "txtSyuHonTaiBoy"
        Me.txtSyuHonTaiBoy.Size = New System.Drawing.Size(56, 20)
        Me.txtSyuHonTaiBoy.TabIndex = 15
        Me.txtSyuHonTaiBoy.ページ番号 = 4
        Me.txtSyuHonTaiBoy.リアルタイム再描画 = False
        Me.txtSyuHonTaiBoy.図形プロパティ = "HeikinTaiiValue.HonTaiBoy"
        Me.txtSyuHonTaiBoy.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuHonTaiGir
        '
        Me.lblSyuHonTaiGir.Location = New System.Drawing.Point(248, 20)
        Me.lblSyuHonTaiGir.Name = "lblSyuHonTaiGir"
        Me.lblSyuHonTaiGir.Size = New System.Drawing.Size(72, 20)
        Me.lblSyuHonTaiGir.Text = "体重 女"
        Me.lblSyuHonTaiGir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSyuHonTaiGir
        '
        Me.txtSyuHonTaiGir.Location = New System.Drawing.Point(256, 40)
        Me.txtSyuHonTaiGir.Name = "txtSyuHonTaiGir"
        Me.txtSyuHonTaiGir.Size = New System.Drawing.Size(56, 20)
        Me.txtSyuHonTaiGir.TabIndex = 16
        Me.txtSyuHonTaiGir.ページ番号 = 4
        Me.txtSyuHonTaiGir.リアルタイム再描画 = False
        Me.txtSyuHonTaiGir.図形プロパティ = "HeikinTaiiValue.HonTaiGir"
        Me.txtSyuHonTaiGir.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuHonZakBoy
        '
        Me.lblSyuHonZakBoy.Location = New System.Drawing.Point(328, 20)
        Me.lblSyuHonZakBoy.Name = "lblSyuHonZakBoy"
        Me.lblSyuHonZakBoy.Size = New System.Drawing.Size(72, 20)
        Me.lblSyuHonZakBoy.Text = "座高 男"
        Me.lblSyuHonZakBoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSyuHonZakBoy
        '
        Me.txtSyuHonZakBoy.Location = New System.Drawing.Point(336, 40)
        Me.txtSyuHonZakBoy.Name = "txtSyuHonZakBoy"
        Me.txtSyuHonZakBoy.Size = New System.Drawing.Size(56, 20)
        Me.txtSyuHonZakBoy.TabIndex = 17
        Me.txtSyuHonZakBoy.ページ番号 = 4
        Me.txtSyuHonZakBoy.リアルタイム再描画 = False
        Me.txtSyuHonZakBoy.図形プロパティ = "HeikinTaiiValue.HonZakBoy"
        Me.txtSyuHonZakBoy.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuHonZakGir
        '
        Me.lblSyuHonZakGir.Location = New System.Drawing.Point(408, 20)
        Me.lblSyuHonZakGir.Name = "lblSyuHonZakGir"
        Me.lblSyuHonZakGir.Size = New System.Drawing.Size(72, 20)
        Me.lblSyuHonZakGir.Text = "座高 女"
        Me.lblSyuHonZakGir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSyuHonZakGir
        '
        Me.txtSyuHonZakGir.Location = New System.Drawing.Point(416, 40)
        Me.txtSyuHonZakGir.Name = "txtSyuHonZakGir"
        Me.txtSyuHonZakGir.Size = New System.Drawing.Size(56, 20)
        Me.txtSyuHonZakGir.TabIndex = 18
        Me.txtSyuHonZakGir.ページ番号 = 4
        Me.txtSyuHonZakGir.リアルタイム再描画 = False
        Me.txtSyuHonZakGir.図形プロパティ = "HeikinTaiiValue.HonZakGir"
        Me.txtSyuHonZakGir.図形名 = "修了証_小学校児童の平均体位"
        '
        'lblSyuTDFK
        '
        Me.lblSyuTDFK.Location = New System.Drawing.Point(8, 68)
        Me.lblSyuTDFK.Name = "lblSyuTDFK"
        Me.lblSyuTDFK.Size = New System.Drawing.Size(96, 20)
        Me.lblSyuTDFK.Text = "都道府県名"
        Me.lblSyuTDFK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTDFK
        '
        Me.txtSyuTDFK.Location = New System.Drawing.Point(104, 68)
        Me.txtSyuTDFK.Name = "txtSyuTDFK"
        Me.txtSyuTDFK.Size = New System.Drawing.Size(120, 20)
        Me.txtSyuTDFK.TabIndex = 19
        Me.txtSyuTDFK.MaxLength = 10
        Me.txtSyuTDFK.ページ番号 = 4
        Me.txtSyuTDFK.リアルタイム再描画 = False
        Me.txtSyuTDFK.図形プロパティ = "HeikinTaii.TDFK"
        Me.txtSyuTDFK.図形名 = "修了証_小学校児童の平均体位"
        '
        'gpbSample
        '
        Me.gpbSample.Controls.AddRange(New System.Windows.Forms.Control() {Me.pnlSample})
        Me.gpbSample.Location = New System.Drawing.Point(8, 268)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 168)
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
        Me.pnlSample.Size = New System.Drawing.Size(472, 144)
        '
        'pnlBackGround
        '
        Me.pnlBackGround.Controls.Add(Me.pnlPreview)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(468, 140)
        '
        'pnlPreview
        '
        Me.pnlPreview.BackColor = System.Drawing.Color.White
        Me.pnlPreview.BackgroundPanel = Me.pnlBackGround
        Me.pnlPreview.Location = New System.Drawing.Point(10, 10)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(448, 120)
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Location = New System.Drawing.Point(400, 444)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 20
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'F_HensyuSyu2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 492)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSyu2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "F_HensyuSyu2"
        Me.ShowInTaskbar = False
        Me.Text = "小学校児童の平均体位の編集"
        Me.gpbHensyuSyu2.ResumeLayout(False)
        Me.gpbHensyuSyu2.PerformLayout()
        Me.gpbSyuKomoku.ResumeLayout(False)
        Me.gpbSyuKomoku.PerformLayout()
        Me.gpbSyuHonko.ResumeLayout(False)
        Me.gpbSyuHonko.PerformLayout()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSyu2 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSyuKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSyuHonko As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents lblSyuTitle As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblSyuTitleFontSize As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents chkSyuTitleHyoji As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSyuMidashiHyoji As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents lblSyuFontSize As System.Windows.Forms.Label
    Friend WithEvents txtSyuFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents rdbSyuTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSyuTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents chkSyuSin As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSyuTai As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSyuZak As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSyuHon As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSyuOki As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSyuZen As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents lblSyuHonSinBoy As System.Windows.Forms.Label
    Friend WithEvents txtSyuHonSinBoy As PRJ_TsutiSakusei.TsutiNumber
    Friend WithEvents lblSyuHonSinGir As System.Windows.Forms.Label
    Friend WithEvents txtSyuHonSinGir As PRJ_TsutiSakusei.TsutiNumber
    Friend WithEvents lblSyuHonTaiBoy As System.Windows.Forms.Label
    Friend WithEvents txtSyuHonTaiBoy As PRJ_TsutiSakusei.TsutiNumber
    Friend WithEvents lblSyuHonTaiGir As System.Windows.Forms.Label
    Friend WithEvents txtSyuHonTaiGir As PRJ_TsutiSakusei.TsutiNumber
    Friend WithEvents lblSyuHonZakBoy As System.Windows.Forms.Label
    Friend WithEvents txtSyuHonZakBoy As PRJ_TsutiSakusei.TsutiNumber
    Friend WithEvents lblSyuHonZakGir As System.Windows.Forms.Label
    Friend WithEvents txtSyuHonZakGir As PRJ_TsutiSakusei.TsutiNumber
    Friend WithEvents lblSyuTDFK As System.Windows.Forms.Label
    Friend WithEvents txtSyuTDFK As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
End Class
