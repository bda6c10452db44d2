<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSei3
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
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin9 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin11 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin10 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin12 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin15 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin16 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin13 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSei3))
        Me.gpbHensyuSei3 = New System.Windows.Forms.GroupBox()
        Me.chkSeiGakkiUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbSeiGakkiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TsutiFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rdbSeiGakkiTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbSeiGakkiTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.pnlSeiKantenType = New System.Windows.Forms.Panel()
        Me.rdbSeiKantenType2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbSeiKantenType1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.chkSeiHyojiUmu1 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.txtSeiTitle1 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSeiMojiSu1 = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.txtSeiTitleFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.chkSeiHyojiUmu2 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.txtSeiTitle2 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSeiTitleFontSize2 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiMojiSu2 = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.txtSeiFontSize2 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.chkSeiHyojiUmu3 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.txtSeiTitle3 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSeiMojiSu3 = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.txtSeiTitleFontSize3 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiFontSize3 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.lblSeiTitle3 = New System.Windows.Forms.Label()
        Me.lblSeiFontSize3 = New System.Windows.Forms.Label()
        Me.lblSeiTitleFontSize3 = New System.Windows.Forms.Label()
        Me.lblSeiMojiSu3 = New System.Windows.Forms.Label()
        Me.lblSeiTitle2 = New System.Windows.Forms.Label()
        Me.lblSeiFontSize2 = New System.Windows.Forms.Label()
        Me.lblSeiTitleFontSize2 = New System.Windows.Forms.Label()
        Me.lblSeiMojiSu2 = New System.Windows.Forms.Label()
        Me.lblSeiTitle1 = New System.Windows.Forms.Label()
        Me.lblSeiFontSize1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSeiTitleFontSize1 = New System.Windows.Forms.Label()
        Me.lblGakFontSize = New System.Windows.Forms.Label()
        Me.lblSeiMojiSu1 = New System.Windows.Forms.Label()
        Me.lblGakMojiSu = New System.Windows.Forms.Label()
        Me.lblSeiTitle4 = New System.Windows.Forms.Label()
        Me.lblSeiFontSize4 = New System.Windows.Forms.Label()
        Me.lblSeiTitleFontSize4 = New System.Windows.Forms.Label()
        Me.lblSeiMojiSu4 = New System.Windows.Forms.Label()
        Me.txtSeiTitle4 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSeiFontSize4 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiTitleFontSize4 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiMojiSu4 = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.gpbHensyuSei3.SuspendLayout()
        Me.gpbSeiGakkiTenkaiHoko.SuspendLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiTenkaiHoko.SuspendLayout()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiHyojiKomoku.SuspendLayout()
        Me.pnlSeiKantenType.SuspendLayout()
        CType(Me.txtSeiTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiFontSize2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiFontSize3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiFontSize4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuSei3
        '
        Me.gpbHensyuSei3.Controls.Add(Me.chkSeiGakkiUmu)
        Me.gpbHensyuSei3.Controls.Add(Me.gpbSeiGakkiTenkaiHoko)
        Me.gpbHensyuSei3.Controls.Add(Me.chkSeiTenkaiHoko)
        Me.gpbHensyuSei3.Controls.Add(Me.txtSeiTitleFontSize)
        Me.gpbHensyuSei3.Controls.Add(Me.txtSeiTitle)
        Me.gpbHensyuSei3.Controls.Add(Me.Label10)
        Me.gpbHensyuSei3.Controls.Add(Me.Label14)
        Me.gpbHensyuSei3.Controls.Add(Me.Label12)
        Me.gpbHensyuSei3.Controls.Add(Me.gpbSeiTenkaiHoko)
        Me.gpbHensyuSei3.Controls.Add(Me.btnClose)
        Me.gpbHensyuSei3.Controls.Add(Me.gpbSeiHyojiKomoku)
        Me.gpbHensyuSei3.Controls.Add(Me.gpbSample)
        Me.gpbHensyuSei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSei3.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSei3.Name = "gpbHensyuSei3"
        Me.gpbHensyuSei3.Size = New System.Drawing.Size(598, 592)
        Me.gpbHensyuSei3.TabIndex = 0
        Me.gpbHensyuSei3.TabStop = False
        Me.gpbHensyuSei3.Text = "項目別設定"
        '
        'chkSeiGakkiUmu
        '
        Me.chkSeiGakkiUmu.Checked = True
        Me.chkSeiGakkiUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiGakkiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiGakkiUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiGakkiUmu.Location = New System.Drawing.Point(218, 240)
        Me.chkSeiGakkiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSeiGakkiUmu.Name = "chkSeiGakkiUmu"
        Me.chkSeiGakkiUmu.Size = New System.Drawing.Size(112, 20)
        Me.chkSeiGakkiUmu.TabIndex = 10
        Me.chkSeiGakkiUmu.Text = "学期名称表示"
        Me.chkSeiGakkiUmu.UseVisualStyleBackColor = True
        Me.chkSeiGakkiUmu.リアルタイム再描画 = False
        Me.chkSeiGakkiUmu.全ページ更新対象 = True
        Me.chkSeiGakkiUmu.図形プロパティ = "Gaikokugo.GakkiHyoji"
        Me.chkSeiGakkiUmu.図形名 = "学習_学習所見,生活_外国語活動の記録"
        Me.chkSeiGakkiUmu.関連コントロール1 = Me.gpbSeiGakkiTenkaiHoko
        '
        'gpbSeiGakkiTenkaiHoko
        '
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.Label5)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.TsutiFontSize1)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.Label3)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.rdbSeiGakkiTenkaiHoko2)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.rdbSeiGakkiTenkaiHoko1)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.Label2)
        Me.gpbSeiGakkiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiGakkiTenkaiHoko.Location = New System.Drawing.Point(206, 241)
        Me.gpbSeiGakkiTenkaiHoko.Name = "gpbSeiGakkiTenkaiHoko"
        Me.gpbSeiGakkiTenkaiHoko.Size = New System.Drawing.Size(384, 48)
        Me.gpbSeiGakkiTenkaiHoko.TabIndex = 11
        Me.gpbSeiGakkiTenkaiHoko.TabStop = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(211, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TsutiFontSize1
        '
        Me.TsutiFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TsutiFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.TsutiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.TsutiFontSize1.HighlightText = True
        Me.TsutiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TsutiFontSize1.Location = New System.Drawing.Point(275, 22)
        Me.TsutiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TsutiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.TsutiFontSize1.Name = "TsutiFontSize1"
        Me.TsutiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TsutiFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.TsutiFontSize1.Spin = Spin2
        Me.TsutiFontSize1.TabIndex = 40
        Me.TsutiFontSize1.TagSave = True
        Me.TsutiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.TsutiFontSize1.ページ番号 = 3
        Me.TsutiFontSize1.リアルタイム再描画 = False
        Me.TsutiFontSize1.全ページ更新対象 = True
        Me.TsutiFontSize1.図形プロパティ = "Gaikokugo.DtlGakkiFontSize"
        Me.TsutiFontSize1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(307, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 20)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "pt"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbSeiGakkiTenkaiHoko2
        '
        Me.rdbSeiGakkiTenkaiHoko2.AutoSize = True
        Me.rdbSeiGakkiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiGakkiTenkaiHoko2.Location = New System.Drawing.Point(138, 24)
        Me.rdbSeiGakkiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbSeiGakkiTenkaiHoko2.Name = "rdbSeiGakkiTenkaiHoko2"
        Me.rdbSeiGakkiTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
        Me.rdbSeiGakkiTenkaiHoko2.TabIndex = 1
        Me.rdbSeiGakkiTenkaiHoko2.Text = "縦書き"
        Me.rdbSeiGakkiTenkaiHoko2.TRUE値 = 1
        Me.rdbSeiGakkiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiGakkiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiGakkiTenkaiHoko2.全ページ更新対象 = True
        Me.rdbSeiGakkiTenkaiHoko2.図形プロパティ = "Gaikokugo.GakkiLabel"
        Me.rdbSeiGakkiTenkaiHoko2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'rdbSeiGakkiTenkaiHoko1
        '
        Me.rdbSeiGakkiTenkaiHoko1.AutoSize = True
        Me.rdbSeiGakkiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiGakkiTenkaiHoko1.Location = New System.Drawing.Point(64, 24)
        Me.rdbSeiGakkiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbSeiGakkiTenkaiHoko1.Name = "rdbSeiGakkiTenkaiHoko1"
        Me.rdbSeiGakkiTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
        Me.rdbSeiGakkiTenkaiHoko1.TabIndex = 0
        Me.rdbSeiGakkiTenkaiHoko1.Text = "横書き"
        Me.rdbSeiGakkiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiGakkiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiGakkiTenkaiHoko1.全ページ更新対象 = True
        Me.rdbSeiGakkiTenkaiHoko1.図形プロパティ = "Gaikokugo.GakkiLabel"
        Me.rdbSeiGakkiTenkaiHoko1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(8, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "学期"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSeiTenkaiHoko
        '
        Me.chkSeiTenkaiHoko.AutoSize = True
        Me.chkSeiTenkaiHoko.Checked = True
        Me.chkSeiTenkaiHoko.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiTenkaiHoko.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiTenkaiHoko.Location = New System.Drawing.Point(16, 240)
        Me.chkSeiTenkaiHoko.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSeiTenkaiHoko.Name = "chkSeiTenkaiHoko"
        Me.chkSeiTenkaiHoko.Size = New System.Drawing.Size(96, 18)
        Me.chkSeiTenkaiHoko.TabIndex = 3
        Me.chkSeiTenkaiHoko.Text = "項目の表示"
        Me.chkSeiTenkaiHoko.UseVisualStyleBackColor = True
        Me.chkSeiTenkaiHoko.リアルタイム再描画 = False
        Me.chkSeiTenkaiHoko.全ページ更新対象 = True
        Me.chkSeiTenkaiHoko.図形プロパティ = "Gaikokugo.MidashiHyoji"
        Me.chkSeiTenkaiHoko.図形名 = "学習_学習所見,生活_外国語活動の記録"
        Me.chkSeiTenkaiHoko.関連コントロール1 = Me.gpbSeiTenkaiHoko
        '
        'gpbSeiTenkaiHoko
        '
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.rdbSeiTenkaiHoko2)
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.rdbSeiTenkaiHoko1)
        Me.gpbSeiTenkaiHoko.Controls.Add(Me.lblComTenkaiHoko)
        Me.gpbSeiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiTenkaiHoko.Location = New System.Drawing.Point(8, 240)
        Me.gpbSeiTenkaiHoko.Name = "gpbSeiTenkaiHoko"
        Me.gpbSeiTenkaiHoko.Size = New System.Drawing.Size(192, 48)
        Me.gpbSeiTenkaiHoko.TabIndex = 4
        Me.gpbSeiTenkaiHoko.TabStop = False
        '
        'rdbSeiTenkaiHoko2
        '
        Me.rdbSeiTenkaiHoko2.AutoSize = True
        Me.rdbSeiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko2.Location = New System.Drawing.Point(136, 24)
        Me.rdbSeiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbSeiTenkaiHoko2.Name = "rdbSeiTenkaiHoko2"
        Me.rdbSeiTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko2.TabIndex = 1
        Me.rdbSeiTenkaiHoko2.Text = "↓"
        Me.rdbSeiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko2.全ページ更新対象 = True
        Me.rdbSeiTenkaiHoko2.図形プロパティ = "Gaikokugo.TenkaiHoko"
        Me.rdbSeiTenkaiHoko2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'rdbSeiTenkaiHoko1
        '
        Me.rdbSeiTenkaiHoko1.AutoSize = True
        Me.rdbSeiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko1.Location = New System.Drawing.Point(80, 24)
        Me.rdbSeiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbSeiTenkaiHoko1.Name = "rdbSeiTenkaiHoko1"
        Me.rdbSeiTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko1.TabIndex = 0
        Me.rdbSeiTenkaiHoko1.Text = "→"
        Me.rdbSeiTenkaiHoko1.TRUE値 = 1
        Me.rdbSeiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko1.全ページ更新対象 = True
        Me.rdbSeiTenkaiHoko1.図形プロパティ = "Gaikokugo.TenkaiHoko"
        Me.rdbSeiTenkaiHoko1.図形名 = "学習_学習所見,生活_外国語活動の記録"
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
        Me.txtSeiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiTitleFontSize.HighlightText = True
        Me.txtSeiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize.Location = New System.Drawing.Point(360, 24)
        Me.txtSeiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiTitleFontSize.Name = "txtSeiTitleFontSize"
        Me.txtSeiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtSeiTitleFontSize.Spin = Spin3
        Me.txtSeiTitleFontSize.TabIndex = 1
        Me.txtSeiTitleFontSize.TagSave = True
        Me.txtSeiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize.全ページ更新対象 = True
        Me.txtSeiTitleFontSize.図形プロパティ = "Gaikokugo.TitleFontSIze"
        Me.txtSeiTitleFontSize.図形名 = "学習_学習所見,生活_外国語活動の記録"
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
        Me.txtSeiTitle.Location = New System.Drawing.Point(64, 24)
        Me.txtSeiTitle.MaxLength = 100
        Me.txtSeiTitle.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.NoChangeBackColor = False
        Me.txtSeiTitle.ScrollBarControl = True
        Me.txtSeiTitle.ShowContextMenu = False
        Me.txtSeiTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiTitle.TabIndex = 0
        Me.txtSeiTitle.TagSave = True
        Me.txtSeiTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiTitle.WordWrap = False
        Me.txtSeiTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSeiTitle.リアルタイム再描画 = False
        Me.txtSeiTitle.全ページ更新対象 = True
        Me.txtSeiTitle.図形プロパティ = "Gaikokugo.Title"
        Me.txtSeiTitle.図形名 = "学習_学習所見,生活_外国語活動の記録"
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
        Me.btnClose.Location = New System.Drawing.Point(468, 546)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSeiHyojiKomoku
        '
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.pnlSeiKantenType)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitle3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitle3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiFontSize3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiFontSize3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitleFontSize3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiMojiSu3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitleFontSize3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiMojiSu3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitle2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitle2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiFontSize2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiFontSize2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitleFontSize2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiMojiSu2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitleFontSize2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiMojiSu2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitle1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiFontSize1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.chkSeiHyojiUmu3)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.chkSeiHyojiUmu2)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.chkSeiHyojiUmu1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.Label1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitleFontSize1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblGakFontSize)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiMojiSu1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblGakMojiSu)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitle4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiFontSize4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiTitleFontSize4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.lblSeiMojiSu4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitle1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiFontSize1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitleFontSize1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiMojiSu1)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitle4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiFontSize4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiTitleFontSize4)
        Me.gpbSeiHyojiKomoku.Controls.Add(Me.txtSeiMojiSu4)
        Me.gpbSeiHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiHyojiKomoku.Location = New System.Drawing.Point(8, 56)
        Me.gpbSeiHyojiKomoku.Name = "gpbSeiHyojiKomoku"
        Me.gpbSeiHyojiKomoku.Size = New System.Drawing.Size(582, 176)
        Me.gpbSeiHyojiKomoku.TabIndex = 2
        Me.gpbSeiHyojiKomoku.TabStop = False
        Me.gpbSeiHyojiKomoku.Text = "表示項目選択"
        '
        'pnlSeiKantenType
        '
        Me.pnlSeiKantenType.Controls.Add(Me.rdbSeiKantenType2)
        Me.pnlSeiKantenType.Controls.Add(Me.rdbSeiKantenType1)
        Me.pnlSeiKantenType.Location = New System.Drawing.Point(8, 24)
        Me.pnlSeiKantenType.Name = "pnlSeiKantenType"
        Me.pnlSeiKantenType.Size = New System.Drawing.Size(216, 24)
        Me.pnlSeiKantenType.TabIndex = 0
        '
        'rdbSeiKantenType2
        '
        Me.rdbSeiKantenType2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiKantenType2.Location = New System.Drawing.Point(112, 0)
        Me.rdbSeiKantenType2.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbSeiKantenType2.Name = "rdbSeiKantenType2"
        Me.rdbSeiKantenType2.Size = New System.Drawing.Size(96, 20)
        Me.rdbSeiKantenType2.TabIndex = 1
        Me.rdbSeiKantenType2.Text = "所見形式"
        Me.rdbSeiKantenType2.TRUE値 = 2
        Me.rdbSeiKantenType2.UseVisualStyleBackColor = True
        Me.rdbSeiKantenType2.リアルタイム再描画 = False
        Me.rdbSeiKantenType2.全ページ更新対象 = True
        Me.rdbSeiKantenType2.図形プロパティ = "Gaikokugo.KantenType"
        Me.rdbSeiKantenType2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'rdbSeiKantenType1
        '
        Me.rdbSeiKantenType1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiKantenType1.Location = New System.Drawing.Point(8, 0)
        Me.rdbSeiKantenType1.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbSeiKantenType1.Name = "rdbSeiKantenType1"
        Me.rdbSeiKantenType1.Size = New System.Drawing.Size(96, 20)
        Me.rdbSeiKantenType1.TabIndex = 0
        Me.rdbSeiKantenType1.Text = "３観点形式"
        Me.rdbSeiKantenType1.TRUE値 = 1
        Me.rdbSeiKantenType1.UseVisualStyleBackColor = True
        Me.rdbSeiKantenType1.リアルタイム再描画 = False
        Me.rdbSeiKantenType1.全ページ更新対象 = True
        Me.rdbSeiKantenType1.図形プロパティ = "Gaikokugo.KantenType"
        Me.rdbSeiKantenType1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        Me.rdbSeiKantenType1.関連コントロール1 = Me.chkSeiHyojiUmu1
        Me.rdbSeiKantenType1.関連コントロール2 = Me.chkSeiHyojiUmu2
        Me.rdbSeiKantenType1.関連コントロール3 = Me.chkSeiHyojiUmu3
        '
        'chkSeiHyojiUmu1
        '
        Me.chkSeiHyojiUmu1.AutoSize = True
        Me.chkSeiHyojiUmu1.Checked = True
        Me.chkSeiHyojiUmu1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyojiUmu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyojiUmu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyojiUmu1.Location = New System.Drawing.Point(16, 56)
        Me.chkSeiHyojiUmu1.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSeiHyojiUmu1.Name = "chkSeiHyojiUmu1"
        Me.chkSeiHyojiUmu1.Size = New System.Drawing.Size(96, 18)
        Me.chkSeiHyojiUmu1.TabIndex = 1
        Me.chkSeiHyojiUmu1.Text = "知識・技能"
        Me.chkSeiHyojiUmu1.UseVisualStyleBackColor = True
        Me.chkSeiHyojiUmu1.全ページ更新対象 = True
        Me.chkSeiHyojiUmu1.図形プロパティ = "Gaikokugo.Detail1.Hyoji"
        Me.chkSeiHyojiUmu1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        Me.chkSeiHyojiUmu1.関連コントロール1 = Me.txtSeiTitle1
        Me.chkSeiHyojiUmu1.関連コントロール2 = Me.txtSeiMojiSu1
        Me.chkSeiHyojiUmu1.関連コントロール3 = Me.txtSeiTitleFontSize1
        Me.chkSeiHyojiUmu1.関連コントロール4 = Me.txtSeiFontSize1
        '
        'txtSeiTitle1
        '
        Me.txtSeiTitle1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiTitle1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiTitle1.HighlightText = True
        Me.txtSeiTitle1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle1.Location = New System.Drawing.Point(208, 104)
        Me.txtSeiTitle1.MaxLength = 100
        Me.txtSeiTitle1.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSeiTitle1.Name = "txtSeiTitle1"
        Me.txtSeiTitle1.NoChangeBackColor = False
        Me.txtSeiTitle1.ScrollBarControl = True
        Me.txtSeiTitle1.ShowContextMenu = False
        Me.txtSeiTitle1.Size = New System.Drawing.Size(152, 20)
        Me.txtSeiTitle1.TabIndex = 4
        Me.txtSeiTitle1.TagSave = True
        Me.txtSeiTitle1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiTitle1.WordWrap = False
        Me.txtSeiTitle1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSeiTitle1.リアルタイム再描画 = False
        Me.txtSeiTitle1.全ページ更新対象 = True
        Me.txtSeiTitle1.図形プロパティ = "Gaikokugo.Detail1.Title"
        Me.txtSeiTitle1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiMojiSu1
        '
        Me.txtSeiMojiSu1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiMojiSu1.HighlightText = True
        Me.txtSeiMojiSu1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu1.Location = New System.Drawing.Point(368, 104)
        Me.txtSeiMojiSu1.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu1.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiMojiSu1.Name = "txtSeiMojiSu1"
        Me.txtSeiMojiSu1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu1.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtSeiMojiSu1.Spin = Spin4
        Me.txtSeiMojiSu1.TabIndex = 5
        Me.txtSeiMojiSu1.TagSave = True
        Me.txtSeiMojiSu1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiMojiSu1.リアルタイム再描画 = False
        Me.txtSeiMojiSu1.全ページ更新対象 = True
        Me.txtSeiMojiSu1.図形プロパティ = "Gaikokugo.Detail1.MojiSu"
        Me.txtSeiMojiSu1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiTitleFontSize1
        '
        Me.txtSeiTitleFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiTitleFontSize1.HighlightText = True
        Me.txtSeiTitleFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize1.Location = New System.Drawing.Point(448, 104)
        Me.txtSeiTitleFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiTitleFontSize1.Name = "txtSeiTitleFontSize1"
        Me.txtSeiTitleFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtSeiTitleFontSize1.Spin = Spin5
        Me.txtSeiTitleFontSize1.TabIndex = 6
        Me.txtSeiTitleFontSize1.TagSave = True
        Me.txtSeiTitleFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiTitleFontSize1.Visible = False
        Me.txtSeiTitleFontSize1.全ページ更新対象 = True
        Me.txtSeiTitleFontSize1.図形プロパティ = "Gaikokugo.Detail1.DtlMidashiFontSize"
        Me.txtSeiTitleFontSize1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiFontSize1
        '
        Me.txtSeiFontSize1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize1.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiFontSize1.HighlightText = True
        Me.txtSeiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize1.Location = New System.Drawing.Point(512, 104)
        Me.txtSeiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiFontSize1.Name = "txtSeiFontSize1"
        Me.txtSeiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtSeiFontSize1.Spin = Spin6
        Me.txtSeiFontSize1.TabIndex = 7
        Me.txtSeiFontSize1.TagSave = True
        Me.txtSeiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiFontSize1.リアルタイム再描画 = False
        Me.txtSeiFontSize1.全ページ更新対象 = True
        Me.txtSeiFontSize1.図形プロパティ = "Gaikokugo.Detail1.DtlTextFontSize"
        Me.txtSeiFontSize1.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'chkSeiHyojiUmu2
        '
        Me.chkSeiHyojiUmu2.AutoSize = True
        Me.chkSeiHyojiUmu2.Checked = True
        Me.chkSeiHyojiUmu2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyojiUmu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyojiUmu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyojiUmu2.Location = New System.Drawing.Point(137, 56)
        Me.chkSeiHyojiUmu2.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSeiHyojiUmu2.Name = "chkSeiHyojiUmu2"
        Me.chkSeiHyojiUmu2.Size = New System.Drawing.Size(138, 18)
        Me.chkSeiHyojiUmu2.TabIndex = 2
        Me.chkSeiHyojiUmu2.Text = "思考・判断・表現"
        Me.chkSeiHyojiUmu2.UseVisualStyleBackColor = True
        Me.chkSeiHyojiUmu2.リアルタイム再描画 = False
        Me.chkSeiHyojiUmu2.全ページ更新対象 = True
        Me.chkSeiHyojiUmu2.図形プロパティ = "Gaikokugo.Detail2.Hyoji"
        Me.chkSeiHyojiUmu2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        Me.chkSeiHyojiUmu2.関連コントロール1 = Me.txtSeiTitle2
        Me.chkSeiHyojiUmu2.関連コントロール2 = Me.txtSeiTitleFontSize2
        Me.chkSeiHyojiUmu2.関連コントロール3 = Me.txtSeiMojiSu2
        Me.chkSeiHyojiUmu2.関連コントロール4 = Me.txtSeiFontSize2
        '
        'txtSeiTitle2
        '
        Me.txtSeiTitle2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiTitle2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiTitle2.HighlightText = True
        Me.txtSeiTitle2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle2.Location = New System.Drawing.Point(208, 128)
        Me.txtSeiTitle2.MaxLength = 100
        Me.txtSeiTitle2.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSeiTitle2.Name = "txtSeiTitle2"
        Me.txtSeiTitle2.NoChangeBackColor = False
        Me.txtSeiTitle2.ScrollBarControl = True
        Me.txtSeiTitle2.ShowContextMenu = False
        Me.txtSeiTitle2.Size = New System.Drawing.Size(152, 20)
        Me.txtSeiTitle2.TabIndex = 8
        Me.txtSeiTitle2.TagSave = True
        Me.txtSeiTitle2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiTitle2.WordWrap = False
        Me.txtSeiTitle2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSeiTitle2.リアルタイム再描画 = False
        Me.txtSeiTitle2.全ページ更新対象 = True
        Me.txtSeiTitle2.図形プロパティ = "Gaikokugo.Detail2.Title"
        Me.txtSeiTitle2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiTitleFontSize2
        '
        Me.txtSeiTitleFontSize2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiTitleFontSize2.HighlightText = True
        Me.txtSeiTitleFontSize2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize2.Location = New System.Drawing.Point(448, 128)
        Me.txtSeiTitleFontSize2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize2.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiTitleFontSize2.Name = "txtSeiTitleFontSize2"
        Me.txtSeiTitleFontSize2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize2.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtSeiTitleFontSize2.Spin = Spin7
        Me.txtSeiTitleFontSize2.TabIndex = 10
        Me.txtSeiTitleFontSize2.TagSave = True
        Me.txtSeiTitleFontSize2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiTitleFontSize2.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize2.全ページ更新対象 = True
        Me.txtSeiTitleFontSize2.図形プロパティ = "Gaikokugo.Detail2.DtlMidashiFontSize"
        Me.txtSeiTitleFontSize2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiMojiSu2
        '
        Me.txtSeiMojiSu2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiMojiSu2.HighlightText = True
        Me.txtSeiMojiSu2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu2.Location = New System.Drawing.Point(368, 128)
        Me.txtSeiMojiSu2.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu2.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiMojiSu2.Name = "txtSeiMojiSu2"
        Me.txtSeiMojiSu2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu2.Size = New System.Drawing.Size(32, 20)
        Spin8.Enabled = False
        Me.txtSeiMojiSu2.Spin = Spin8
        Me.txtSeiMojiSu2.TabIndex = 9
        Me.txtSeiMojiSu2.TagSave = True
        Me.txtSeiMojiSu2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiMojiSu2.リアルタイム再描画 = False
        Me.txtSeiMojiSu2.全ページ更新対象 = True
        Me.txtSeiMojiSu2.図形プロパティ = "Gaikokugo.Detail2.MojiSu"
        Me.txtSeiMojiSu2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiFontSize2
        '
        Me.txtSeiFontSize2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize2.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize2.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiFontSize2.HighlightText = True
        Me.txtSeiFontSize2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize2.Location = New System.Drawing.Point(512, 128)
        Me.txtSeiFontSize2.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize2.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize2.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiFontSize2.Name = "txtSeiFontSize2"
        Me.txtSeiFontSize2.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize2.Size = New System.Drawing.Size(32, 20)
        Spin9.Enabled = False
        Me.txtSeiFontSize2.Spin = Spin9
        Me.txtSeiFontSize2.TabIndex = 11
        Me.txtSeiFontSize2.TagSave = True
        Me.txtSeiFontSize2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize2.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiFontSize2.リアルタイム再描画 = False
        Me.txtSeiFontSize2.全ページ更新対象 = True
        Me.txtSeiFontSize2.図形プロパティ = "Gaikokugo.Detail2.DtlTextFontSize"
        Me.txtSeiFontSize2.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'chkSeiHyojiUmu3
        '
        Me.chkSeiHyojiUmu3.AutoSize = True
        Me.chkSeiHyojiUmu3.Checked = True
        Me.chkSeiHyojiUmu3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiHyojiUmu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiHyojiUmu3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiHyojiUmu3.Location = New System.Drawing.Point(299, 56)
        Me.chkSeiHyojiUmu3.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSeiHyojiUmu3.Name = "chkSeiHyojiUmu3"
        Me.chkSeiHyojiUmu3.Size = New System.Drawing.Size(208, 18)
        Me.chkSeiHyojiUmu3.TabIndex = 3
        Me.chkSeiHyojiUmu3.Text = "主体的に学習に取り組む態度"
        Me.chkSeiHyojiUmu3.UseVisualStyleBackColor = True
        Me.chkSeiHyojiUmu3.リアルタイム再描画 = False
        Me.chkSeiHyojiUmu3.全ページ更新対象 = True
        Me.chkSeiHyojiUmu3.図形プロパティ = "Gaikokugo.Detail3.Hyoji"
        Me.chkSeiHyojiUmu3.図形名 = "学習_学習所見,生活_外国語活動の記録"
        Me.chkSeiHyojiUmu3.関連コントロール1 = Me.txtSeiTitle3
        Me.chkSeiHyojiUmu3.関連コントロール2 = Me.txtSeiMojiSu3
        Me.chkSeiHyojiUmu3.関連コントロール3 = Me.txtSeiTitleFontSize3
        Me.chkSeiHyojiUmu3.関連コントロール4 = Me.txtSeiFontSize3
        '
        'txtSeiTitle3
        '
        Me.txtSeiTitle3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiTitle3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiTitle3.HighlightText = True
        Me.txtSeiTitle3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle3.Location = New System.Drawing.Point(208, 152)
        Me.txtSeiTitle3.MaxLength = 100
        Me.txtSeiTitle3.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSeiTitle3.Name = "txtSeiTitle3"
        Me.txtSeiTitle3.NoChangeBackColor = False
        Me.txtSeiTitle3.ScrollBarControl = True
        Me.txtSeiTitle3.ShowContextMenu = False
        Me.txtSeiTitle3.Size = New System.Drawing.Size(152, 20)
        Me.txtSeiTitle3.TabIndex = 12
        Me.txtSeiTitle3.TagSave = True
        Me.txtSeiTitle3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiTitle3.WordWrap = False
        Me.txtSeiTitle3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSeiTitle3.リアルタイム再描画 = False
        Me.txtSeiTitle3.全ページ更新対象 = True
        Me.txtSeiTitle3.図形プロパティ = "Gaikokugo.Detail3.Title"
        Me.txtSeiTitle3.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiMojiSu3
        '
        Me.txtSeiMojiSu3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiMojiSu3.HighlightText = True
        Me.txtSeiMojiSu3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu3.Location = New System.Drawing.Point(368, 152)
        Me.txtSeiMojiSu3.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu3.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiMojiSu3.Name = "txtSeiMojiSu3"
        Me.txtSeiMojiSu3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu3.Size = New System.Drawing.Size(32, 20)
        Spin11.Enabled = False
        Me.txtSeiMojiSu3.Spin = Spin11
        Me.txtSeiMojiSu3.TabIndex = 13
        Me.txtSeiMojiSu3.TagSave = True
        Me.txtSeiMojiSu3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiMojiSu3.リアルタイム再描画 = False
        Me.txtSeiMojiSu3.全ページ更新対象 = True
        Me.txtSeiMojiSu3.図形プロパティ = "Gaikokugo.Detail3.MojiSu"
        Me.txtSeiMojiSu3.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiTitleFontSize3
        '
        Me.txtSeiTitleFontSize3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiTitleFontSize3.HighlightText = True
        Me.txtSeiTitleFontSize3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize3.Location = New System.Drawing.Point(448, 152)
        Me.txtSeiTitleFontSize3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize3.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiTitleFontSize3.Name = "txtSeiTitleFontSize3"
        Me.txtSeiTitleFontSize3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize3.Size = New System.Drawing.Size(32, 20)
        Spin10.Enabled = False
        Me.txtSeiTitleFontSize3.Spin = Spin10
        Me.txtSeiTitleFontSize3.TabIndex = 14
        Me.txtSeiTitleFontSize3.TagSave = True
        Me.txtSeiTitleFontSize3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiTitleFontSize3.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize3.全ページ更新対象 = True
        Me.txtSeiTitleFontSize3.図形プロパティ = "Gaikokugo.Detail3.DtlMidashiFontSize"
        Me.txtSeiTitleFontSize3.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiFontSize3
        '
        Me.txtSeiFontSize3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize3.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize3.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiFontSize3.HighlightText = True
        Me.txtSeiFontSize3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize3.Location = New System.Drawing.Point(512, 152)
        Me.txtSeiFontSize3.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize3.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize3.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiFontSize3.Name = "txtSeiFontSize3"
        Me.txtSeiFontSize3.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize3.Size = New System.Drawing.Size(32, 20)
        Spin12.Enabled = False
        Me.txtSeiFontSize3.Spin = Spin12
        Me.txtSeiFontSize3.TabIndex = 15
        Me.txtSeiFontSize3.TagSave = True
        Me.txtSeiFontSize3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize3.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiFontSize3.リアルタイム再描画 = False
        Me.txtSeiFontSize3.全ページ更新対象 = True
        Me.txtSeiFontSize3.図形プロパティ = "Gaikokugo.Detail3.DtlTextFontSize"
        Me.txtSeiFontSize3.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'lblSeiTitle3
        '
        Me.lblSeiTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitle3.Location = New System.Drawing.Point(3, 152)
        Me.lblSeiTitle3.Name = "lblSeiTitle3"
        Me.lblSeiTitle3.Size = New System.Drawing.Size(199, 20)
        Me.lblSeiTitle3.TabIndex = 38
        Me.lblSeiTitle3.Text = "主体的に学習に取り組む態度"
        Me.lblSeiTitle3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSeiFontSize3
        '
        Me.lblSeiFontSize3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize3.Location = New System.Drawing.Point(544, 152)
        Me.lblSeiFontSize3.Name = "lblSeiFontSize3"
        Me.lblSeiFontSize3.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiFontSize3.TabIndex = 37
        Me.lblSeiFontSize3.Text = "pt"
        Me.lblSeiFontSize3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiTitleFontSize3
        '
        Me.lblSeiTitleFontSize3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitleFontSize3.Location = New System.Drawing.Point(480, 152)
        Me.lblSeiTitleFontSize3.Name = "lblSeiTitleFontSize3"
        Me.lblSeiTitleFontSize3.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiTitleFontSize3.TabIndex = 35
        Me.lblSeiTitleFontSize3.Text = "pt"
        Me.lblSeiTitleFontSize3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiMojiSu3
        '
        Me.lblSeiMojiSu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu3.Location = New System.Drawing.Point(400, 152)
        Me.lblSeiMojiSu3.Name = "lblSeiMojiSu3"
        Me.lblSeiMojiSu3.Size = New System.Drawing.Size(40, 20)
        Me.lblSeiMojiSu3.TabIndex = 34
        Me.lblSeiMojiSu3.Text = "文字"
        Me.lblSeiMojiSu3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiTitle2
        '
        Me.lblSeiTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitle2.Location = New System.Drawing.Point(8, 128)
        Me.lblSeiTitle2.Name = "lblSeiTitle2"
        Me.lblSeiTitle2.Size = New System.Drawing.Size(194, 20)
        Me.lblSeiTitle2.TabIndex = 30
        Me.lblSeiTitle2.Text = "思考・判断・表現"
        Me.lblSeiTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSeiFontSize2
        '
        Me.lblSeiFontSize2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize2.Location = New System.Drawing.Point(544, 128)
        Me.lblSeiFontSize2.Name = "lblSeiFontSize2"
        Me.lblSeiFontSize2.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiFontSize2.TabIndex = 29
        Me.lblSeiFontSize2.Text = "pt"
        Me.lblSeiFontSize2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiTitleFontSize2
        '
        Me.lblSeiTitleFontSize2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitleFontSize2.Location = New System.Drawing.Point(480, 128)
        Me.lblSeiTitleFontSize2.Name = "lblSeiTitleFontSize2"
        Me.lblSeiTitleFontSize2.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiTitleFontSize2.TabIndex = 27
        Me.lblSeiTitleFontSize2.Text = "pt"
        Me.lblSeiTitleFontSize2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiMojiSu2
        '
        Me.lblSeiMojiSu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu2.Location = New System.Drawing.Point(400, 128)
        Me.lblSeiMojiSu2.Name = "lblSeiMojiSu2"
        Me.lblSeiMojiSu2.Size = New System.Drawing.Size(40, 20)
        Me.lblSeiMojiSu2.TabIndex = 26
        Me.lblSeiMojiSu2.Text = "文字"
        Me.lblSeiMojiSu2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiTitle1
        '
        Me.lblSeiTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitle1.Location = New System.Drawing.Point(8, 104)
        Me.lblSeiTitle1.Name = "lblSeiTitle1"
        Me.lblSeiTitle1.Size = New System.Drawing.Size(194, 20)
        Me.lblSeiTitle1.TabIndex = 22
        Me.lblSeiTitle1.Text = "知識・技能"
        Me.lblSeiTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSeiFontSize1
        '
        Me.lblSeiFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize1.Location = New System.Drawing.Point(544, 104)
        Me.lblSeiFontSize1.Name = "lblSeiFontSize1"
        Me.lblSeiFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiFontSize1.TabIndex = 21
        Me.lblSeiFontSize1.Text = "pt"
        Me.lblSeiFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(504, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 22)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "内容ﾌｫﾝﾄ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiTitleFontSize1
        '
        Me.lblSeiTitleFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitleFontSize1.Location = New System.Drawing.Point(480, 104)
        Me.lblSeiTitleFontSize1.Name = "lblSeiTitleFontSize1"
        Me.lblSeiTitleFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiTitleFontSize1.TabIndex = 5
        Me.lblSeiTitleFontSize1.Text = "pt"
        Me.lblSeiTitleFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakFontSize
        '
        Me.lblGakFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize.Location = New System.Drawing.Point(440, 80)
        Me.lblGakFontSize.Name = "lblGakFontSize"
        Me.lblGakFontSize.Size = New System.Drawing.Size(64, 22)
        Me.lblGakFontSize.TabIndex = 4
        Me.lblGakFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblGakFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiMojiSu1
        '
        Me.lblSeiMojiSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu1.Location = New System.Drawing.Point(400, 104)
        Me.lblSeiMojiSu1.Name = "lblSeiMojiSu1"
        Me.lblSeiMojiSu1.Size = New System.Drawing.Size(40, 20)
        Me.lblSeiMojiSu1.TabIndex = 2
        Me.lblSeiMojiSu1.Text = "文字"
        Me.lblSeiMojiSu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakMojiSu
        '
        Me.lblGakMojiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakMojiSu.Location = New System.Drawing.Point(344, 80)
        Me.lblGakMojiSu.Name = "lblGakMojiSu"
        Me.lblGakMojiSu.Size = New System.Drawing.Size(96, 20)
        Me.lblGakMojiSu.TabIndex = 1
        Me.lblGakMojiSu.Text = "目安の文字数"
        Me.lblGakMojiSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiTitle4
        '
        Me.lblSeiTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitle4.Location = New System.Drawing.Point(8, 104)
        Me.lblSeiTitle4.Name = "lblSeiTitle4"
        Me.lblSeiTitle4.Size = New System.Drawing.Size(152, 20)
        Me.lblSeiTitle4.TabIndex = 47
        Me.lblSeiTitle4.Text = "評価"
        Me.lblSeiTitle4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSeiFontSize4
        '
        Me.lblSeiFontSize4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize4.Location = New System.Drawing.Point(544, 104)
        Me.lblSeiFontSize4.Name = "lblSeiFontSize4"
        Me.lblSeiFontSize4.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiFontSize4.TabIndex = 46
        Me.lblSeiFontSize4.Text = "pt"
        Me.lblSeiFontSize4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiTitleFontSize4
        '
        Me.lblSeiTitleFontSize4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiTitleFontSize4.Location = New System.Drawing.Point(480, 104)
        Me.lblSeiTitleFontSize4.Name = "lblSeiTitleFontSize4"
        Me.lblSeiTitleFontSize4.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiTitleFontSize4.TabIndex = 44
        Me.lblSeiTitleFontSize4.Text = "pt"
        Me.lblSeiTitleFontSize4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiMojiSu4
        '
        Me.lblSeiMojiSu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu4.Location = New System.Drawing.Point(400, 104)
        Me.lblSeiMojiSu4.Name = "lblSeiMojiSu4"
        Me.lblSeiMojiSu4.Size = New System.Drawing.Size(40, 20)
        Me.lblSeiMojiSu4.TabIndex = 40
        Me.lblSeiMojiSu4.Text = "文字"
        Me.lblSeiMojiSu4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitle4
        '
        Me.txtSeiTitle4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiTitle4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSeiTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSeiTitle4.HighlightText = True
        Me.txtSeiTitle4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle4.Location = New System.Drawing.Point(208, 104)
        Me.txtSeiTitle4.MaxLength = 100
        Me.txtSeiTitle4.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSeiTitle4.Name = "txtSeiTitle4"
        Me.txtSeiTitle4.NoChangeBackColor = False
        Me.txtSeiTitle4.ScrollBarControl = True
        Me.txtSeiTitle4.ShowContextMenu = False
        Me.txtSeiTitle4.Size = New System.Drawing.Size(152, 20)
        Me.txtSeiTitle4.TabIndex = 41
        Me.txtSeiTitle4.TagSave = True
        Me.txtSeiTitle4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSeiTitle4.WordWrap = False
        Me.txtSeiTitle4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSeiTitle4.リアルタイム再描画 = False
        Me.txtSeiTitle4.全ページ更新対象 = True
        Me.txtSeiTitle4.図形プロパティ = "Gaikokugo.Detail4.Title"
        Me.txtSeiTitle4.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiFontSize4
        '
        Me.txtSeiFontSize4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiFontSize4.HighlightText = True
        Me.txtSeiFontSize4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize4.Location = New System.Drawing.Point(512, 104)
        Me.txtSeiFontSize4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize4.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize4.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiFontSize4.Name = "txtSeiFontSize4"
        Me.txtSeiFontSize4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize4.Size = New System.Drawing.Size(32, 20)
        Spin15.Enabled = False
        Me.txtSeiFontSize4.Spin = Spin15
        Me.txtSeiFontSize4.TabIndex = 45
        Me.txtSeiFontSize4.TagSave = True
        Me.txtSeiFontSize4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize4.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiFontSize4.リアルタイム再描画 = False
        Me.txtSeiFontSize4.全ページ更新対象 = True
        Me.txtSeiFontSize4.図形プロパティ = "Gaikokugo.Detail4.DtlTextFontSize"
        Me.txtSeiFontSize4.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiTitleFontSize4
        '
        Me.txtSeiTitleFontSize4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiTitleFontSize4.HighlightText = True
        Me.txtSeiTitleFontSize4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize4.Location = New System.Drawing.Point(448, 104)
        Me.txtSeiTitleFontSize4.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize4.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize4.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiTitleFontSize4.Name = "txtSeiTitleFontSize4"
        Me.txtSeiTitleFontSize4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize4.Size = New System.Drawing.Size(32, 20)
        Spin13.Enabled = False
        Me.txtSeiTitleFontSize4.Spin = Spin13
        Me.txtSeiTitleFontSize4.TabIndex = 43
        Me.txtSeiTitleFontSize4.TagSave = True
        Me.txtSeiTitleFontSize4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize4.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiTitleFontSize4.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize4.全ページ更新対象 = True
        Me.txtSeiTitleFontSize4.図形プロパティ = "Gaikokugo.Detail4.DtlMidashiFontSize"
        Me.txtSeiTitleFontSize4.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'txtSeiMojiSu4
        '
        Me.txtSeiMojiSu4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu4.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu4.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.RightInside, True, GrapeCity.Win.Input.Interop.Visibility.Popup)
        Me.txtSeiMojiSu4.HighlightText = True
        Me.txtSeiMojiSu4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu4.Location = New System.Drawing.Point(368, 104)
        Me.txtSeiMojiSu4.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu4.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu4.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSeiMojiSu4.Name = "txtSeiMojiSu4"
        Me.txtSeiMojiSu4.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu4.Size = New System.Drawing.Size(32, 20)
        Spin16.Enabled = False
        Me.txtSeiMojiSu4.Spin = Spin16
        Me.txtSeiMojiSu4.TabIndex = 42
        Me.txtSeiMojiSu4.TagSave = True
        Me.txtSeiMojiSu4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu4.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiMojiSu4.リアルタイム再描画 = False
        Me.txtSeiMojiSu4.全ページ更新対象 = True
        Me.txtSeiMojiSu4.図形プロパティ = "Gaikokugo.Detail4.MojiSu"
        Me.txtSeiMojiSu4.図形名 = "学習_学習所見,生活_外国語活動の記録"
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 304)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(582, 236)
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
        Me.pnlSample.Location = New System.Drawing.Point(53, 24)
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
        'F_HensyuSei3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(610, 614)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSei3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSei3"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "外国語活動の記録の編集"
        Me.gpbHensyuSei3.ResumeLayout(False)
        Me.gpbHensyuSei3.PerformLayout()
        Me.gpbSeiGakkiTenkaiHoko.ResumeLayout(False)
        Me.gpbSeiGakkiTenkaiHoko.PerformLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiTenkaiHoko.ResumeLayout(False)
        Me.gpbSeiTenkaiHoko.PerformLayout()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiHyojiKomoku.ResumeLayout(False)
        Me.gpbSeiHyojiKomoku.PerformLayout()
        Me.pnlSeiKantenType.ResumeLayout(False)
        CType(Me.txtSeiTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiFontSize2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiFontSize3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiFontSize4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbHensyuSei3 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents gpbSeiHyojiKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSeiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents lblSeiTitleFontSize1 As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu1 As System.Windows.Forms.Label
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
    Friend WithEvents lblSeiTitle3 As System.Windows.Forms.Label
    Friend WithEvents txtSeiFontSize3 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents lblSeiFontSize3 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitleFontSize3 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiMojiSu3 As PRJ_TsutiSakusei.TsutiMojiSu
    Friend WithEvents lblSeiTitleFontSize3 As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu3 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitle2 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblSeiTitle2 As System.Windows.Forms.Label
    Friend WithEvents txtSeiFontSize2 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents lblSeiFontSize2 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitleFontSize2 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiMojiSu2 As PRJ_TsutiSakusei.TsutiMojiSu
    Friend WithEvents lblSeiTitleFontSize2 As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu2 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitle1 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblSeiTitle1 As System.Windows.Forms.Label
    Friend WithEvents txtSeiFontSize1 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents lblSeiFontSize1 As System.Windows.Forms.Label
    Friend WithEvents chkSeiHyojiUmu3 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSeiHyojiUmu2 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSeiHyojiUmu1 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents rdbSeiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSeiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents pnlSeiKantenType As System.Windows.Forms.Panel
    Friend WithEvents rdbSeiKantenType2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSeiKantenType1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents txtSeiTitle4 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblSeiTitle4 As System.Windows.Forms.Label
    Friend WithEvents txtSeiFontSize4 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents lblSeiFontSize4 As System.Windows.Forms.Label
    Friend WithEvents txtSeiTitleFontSize4 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiMojiSu4 As PRJ_TsutiSakusei.TsutiMojiSu
    Friend WithEvents lblSeiTitleFontSize4 As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu4 As System.Windows.Forms.Label
    Friend WithEvents chkSeiGakkiUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents gpbSeiGakkiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents rdbSeiGakkiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSeiGakkiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TsutiFontSize1 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
