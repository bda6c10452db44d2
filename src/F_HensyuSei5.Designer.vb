<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSei5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSei5))
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Me.gpbHensyuSei5 = New System.Windows.Forms.GroupBox()
        Me.chkSeiKomokuUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbSeiKomoku = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdbSeiTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbSeiTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSeiMidashi = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSeiMidashiFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.lblGakFontSize1 = New System.Windows.Forms.Label()
        Me.gpbSeiSampleHensyu = New System.Windows.Forms.GroupBox()
        Me.txtSeiFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiMojiSu = New PRJ_TsutiSakusei.TsutiMojiSu()
        Me.lblSeiFontSize1 = New System.Windows.Forms.Label()
        Me.lblSeiMojiSu1 = New System.Windows.Forms.Label()
        Me.lblSeiMojiSu = New System.Windows.Forms.Label()
        Me.lblSeiFontSize = New System.Windows.Forms.Label()
        Me.chkSeiGakkiUmu = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbSeiGakkiTenkaiHoko = New System.Windows.Forms.GroupBox()
        Me.rdbSeiGakkiTenkaiHoko2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbSeiGakkiTenkaiHoko1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.lblComTenkaiHoko = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TsutiFontSize1 = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSeiTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.gpbHensyuSei5.SuspendLayout()
        Me.gpbSeiKomoku.SuspendLayout()
        CType(Me.txtSeiMidashi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMidashiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiSampleHensyu.SuspendLayout()
        CType(Me.txtSeiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiMojiSu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSeiGakkiTenkaiHoko.SuspendLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuSei5
        '
        Me.gpbHensyuSei5.Controls.Add(Me.chkSeiKomokuUmu)
        Me.gpbHensyuSei5.Controls.Add(Me.gpbSeiSampleHensyu)
        Me.gpbHensyuSei5.Controls.Add(Me.chkSeiGakkiUmu)
        Me.gpbHensyuSei5.Controls.Add(Me.txtSeiTitleFontSize)
        Me.gpbHensyuSei5.Controls.Add(Me.txtSeiTitle)
        Me.gpbHensyuSei5.Controls.Add(Me.Label10)
        Me.gpbHensyuSei5.Controls.Add(Me.Label14)
        Me.gpbHensyuSei5.Controls.Add(Me.Label12)
        Me.gpbHensyuSei5.Controls.Add(Me.gpbSeiGakkiTenkaiHoko)
        Me.gpbHensyuSei5.Controls.Add(Me.btnClose)
        Me.gpbHensyuSei5.Controls.Add(Me.gpbSeiKomoku)
        Me.gpbHensyuSei5.Controls.Add(Me.gpbSample)
        Me.gpbHensyuSei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSei5.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSei5.Name = "gpbHensyuSei5"
        Me.gpbHensyuSei5.Size = New System.Drawing.Size(504, 516)
        Me.gpbHensyuSei5.TabIndex = 0
        Me.gpbHensyuSei5.TabStop = False
        Me.gpbHensyuSei5.Text = "項目別設定"
        '
        'chkSeiKomokuUmu
        '
        Me.chkSeiKomokuUmu.Checked = True
        Me.chkSeiKomokuUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiKomokuUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiKomokuUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiKomokuUmu.Location = New System.Drawing.Point(16, 56)
        Me.chkSeiKomokuUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.Ethc_Next
        Me.chkSeiKomokuUmu.Name = "chkSeiKomokuUmu"
        Me.chkSeiKomokuUmu.Size = New System.Drawing.Size(96, 20)
        Me.chkSeiKomokuUmu.TabIndex = 2
        Me.chkSeiKomokuUmu.Text = "項目の表示"
        Me.chkSeiKomokuUmu.UseVisualStyleBackColor = True
        Me.chkSeiKomokuUmu.ページ番号 = CType(3, Short)
        Me.chkSeiKomokuUmu.リアルタイム再描画 = False
        Me.chkSeiKomokuUmu.図形プロパティ = "SogoSyoken.MidashiHyoji"
        Me.chkSeiKomokuUmu.図形名 = "生活_総合所見"
        Me.chkSeiKomokuUmu.関連コントロール1 = Me.gpbSeiKomoku
        '
        'gpbSeiKomoku
        '
        Me.gpbSeiKomoku.Controls.Add(Me.Label2)
        Me.gpbSeiKomoku.Controls.Add(Me.rdbSeiTenkaiHoko2)
        Me.gpbSeiKomoku.Controls.Add(Me.rdbSeiTenkaiHoko1)
        Me.gpbSeiKomoku.Controls.Add(Me.Label1)
        Me.gpbSeiKomoku.Controls.Add(Me.txtSeiMidashi)
        Me.gpbSeiKomoku.Controls.Add(Me.Label3)
        Me.gpbSeiKomoku.Controls.Add(Me.txtSeiMidashiFontSize)
        Me.gpbSeiKomoku.Controls.Add(Me.lblGakFontSize1)
        Me.gpbSeiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiKomoku.Location = New System.Drawing.Point(8, 56)
        Me.gpbSeiKomoku.Name = "gpbSeiKomoku"
        Me.gpbSeiKomoku.Size = New System.Drawing.Size(488, 84)
        Me.gpbSeiKomoku.TabIndex = 3
        Me.gpbSeiKomoku.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(9, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "並び方"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbSeiTenkaiHoko2
        '
        Me.rdbSeiTenkaiHoko2.AutoSize = True
        Me.rdbSeiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko2.Location = New System.Drawing.Point(140, 52)
        Me.rdbSeiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.Ethc_Next
        Me.rdbSeiTenkaiHoko2.Name = "rdbSeiTenkaiHoko2"
        Me.rdbSeiTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko2.TabIndex = 3
        Me.rdbSeiTenkaiHoko2.Text = "↓"
        Me.rdbSeiTenkaiHoko2.TRUE値 = 1
        Me.rdbSeiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko2.ページ番号 = CType(3, Short)
        Me.rdbSeiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko2.図形プロパティ = "SogoSyoken.TenkaiHoko"
        Me.rdbSeiTenkaiHoko2.図形名 = "生活_総合所見"
        '
        'rdbSeiTenkaiHoko1
        '
        Me.rdbSeiTenkaiHoko1.AutoSize = True
        Me.rdbSeiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiTenkaiHoko1.Location = New System.Drawing.Point(75, 52)
        Me.rdbSeiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.Ethc_Next
        Me.rdbSeiTenkaiHoko1.Name = "rdbSeiTenkaiHoko1"
        Me.rdbSeiTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
        Me.rdbSeiTenkaiHoko1.TabIndex = 2
        Me.rdbSeiTenkaiHoko1.Text = "→"
        Me.rdbSeiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiTenkaiHoko1.ページ番号 = CType(3, Short)
        Me.rdbSeiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiTenkaiHoko1.図形プロパティ = "SogoSyoken.TenkaiHoko"
        Me.rdbSeiTenkaiHoko1.図形名 = "生活_総合所見"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(321, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiMidashi
        '
        Me.txtSeiMidashi.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMidashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiMidashi.HighlightText = True
        Me.txtSeiMidashi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiMidashi.Location = New System.Drawing.Point(72, 22)
        Me.txtSeiMidashi.MaxLength = 100
        Me.txtSeiMidashi.MoveType = ComControl.ComEdit.遷移タイプ.Ethc_Next
        Me.txtSeiMidashi.Name = "txtSeiMidashi"
        Me.txtSeiMidashi.NoChangeBackColor = False
        Me.txtSeiMidashi.ScrollBarControl = True
        Me.txtSeiMidashi.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiMidashi.TabIndex = 0
        Me.txtSeiMidashi.TagSave = True
        Me.txtSeiMidashi.ページ番号 = CType(3, Short)
        Me.txtSeiMidashi.リアルタイム再描画 = False
        Me.txtSeiMidashi.図形プロパティ = "SogoSyoken.Midashi"
        Me.txtSeiMidashi.図形名 = "生活_総合所見"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "総合所見"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiMidashiFontSize
        '
        Me.txtSeiMidashiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMidashiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMidashiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Inherit)
        Me.txtSeiMidashiFontSize.HighlightText = True
        Me.txtSeiMidashiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMidashiFontSize.Location = New System.Drawing.Point(385, 22)
        Me.txtSeiMidashiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiMidashiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMidashiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Ethc_Next
        Me.txtSeiMidashiFontSize.Name = "txtSeiMidashiFontSize"
        Me.txtSeiMidashiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMidashiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtSeiMidashiFontSize.Spin = Spin1
        Me.txtSeiMidashiFontSize.TabIndex = 1
        Me.txtSeiMidashiFontSize.TagSave = True
        Me.txtSeiMidashiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMidashiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSeiMidashiFontSize.ページ番号 = CType(3, Short)
        Me.txtSeiMidashiFontSize.リアルタイム再描画 = False
        Me.txtSeiMidashiFontSize.図形プロパティ = "SogoSyoken.DtlMidashiFontSize"
        Me.txtSeiMidashiFontSize.図形名 = "生活_総合所見"
        '
        'lblGakFontSize1
        '
        Me.lblGakFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize1.Location = New System.Drawing.Point(417, 22)
        Me.lblGakFontSize1.Name = "lblGakFontSize1"
        Me.lblGakFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblGakFontSize1.TabIndex = 5
        Me.lblGakFontSize1.Text = "pt"
        Me.lblGakFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbSeiSampleHensyu
        '
        Me.gpbSeiSampleHensyu.Controls.Add(Me.txtSeiFontSize)
        Me.gpbSeiSampleHensyu.Controls.Add(Me.txtSeiMojiSu)
        Me.gpbSeiSampleHensyu.Controls.Add(Me.lblSeiFontSize1)
        Me.gpbSeiSampleHensyu.Controls.Add(Me.lblSeiMojiSu1)
        Me.gpbSeiSampleHensyu.Controls.Add(Me.lblSeiMojiSu)
        Me.gpbSeiSampleHensyu.Controls.Add(Me.lblSeiFontSize)
        Me.gpbSeiSampleHensyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiSampleHensyu.Location = New System.Drawing.Point(8, 203)
        Me.gpbSeiSampleHensyu.Name = "gpbSeiSampleHensyu"
        Me.gpbSeiSampleHensyu.Size = New System.Drawing.Size(488, 56)
        Me.gpbSeiSampleHensyu.TabIndex = 6
        Me.gpbSeiSampleHensyu.TabStop = False
        Me.gpbSeiSampleHensyu.Text = "サンプル内容編集"
        '
        'txtSeiFontSize
        '
        Me.txtSeiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Inherit)
        Me.txtSeiFontSize.HighlightText = True
        Me.txtSeiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize.Location = New System.Drawing.Point(264, 24)
        Me.txtSeiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Ethc_Next
        Me.txtSeiFontSize.Name = "txtSeiFontSize"
        Me.txtSeiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtSeiFontSize.Spin = Spin2
        Me.txtSeiFontSize.TabIndex = 1
        Me.txtSeiFontSize.TagSave = True
        Me.txtSeiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSeiFontSize.ページ番号 = CType(3, Short)
        Me.txtSeiFontSize.リアルタイム再描画 = False
        Me.txtSeiFontSize.図形プロパティ = "SogoSyoken.DtlTextFontSize"
        Me.txtSeiFontSize.図形名 = "生活_総合所見"
        '
        'txtSeiMojiSu
        '
        Me.txtSeiMojiSu.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiMojiSu.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiMojiSu.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Inherit)
        Me.txtSeiMojiSu.HighlightText = True
        Me.txtSeiMojiSu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiMojiSu.Location = New System.Drawing.Point(104, 24)
        Me.txtSeiMojiSu.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.txtSeiMojiSu.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu.MoveType = ComControl.ComNumber.遷移タイプ.Ethc_Next
        Me.txtSeiMojiSu.Name = "txtSeiMojiSu"
        Me.txtSeiMojiSu.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiMojiSu.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtSeiMojiSu.Spin = Spin3
        Me.txtSeiMojiSu.TabIndex = 0
        Me.txtSeiMojiSu.TagSave = True
        Me.txtSeiMojiSu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiMojiSu.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSeiMojiSu.ページ番号 = CType(3, Short)
        Me.txtSeiMojiSu.リアルタイム再描画 = False
        Me.txtSeiMojiSu.図形プロパティ = "SogoSyoken.MojiSu"
        Me.txtSeiMojiSu.図形名 = "生活_総合所見"
        '
        'lblSeiFontSize1
        '
        Me.lblSeiFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize1.Location = New System.Drawing.Point(296, 24)
        Me.lblSeiFontSize1.Name = "lblSeiFontSize1"
        Me.lblSeiFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiFontSize1.TabIndex = 5
        Me.lblSeiFontSize1.Text = "pt"
        Me.lblSeiFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiMojiSu1
        '
        Me.lblSeiMojiSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu1.Location = New System.Drawing.Point(144, 24)
        Me.lblSeiMojiSu1.Name = "lblSeiMojiSu1"
        Me.lblSeiMojiSu1.Size = New System.Drawing.Size(40, 20)
        Me.lblSeiMojiSu1.TabIndex = 2
        Me.lblSeiMojiSu1.Text = "文字"
        Me.lblSeiMojiSu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiMojiSu
        '
        Me.lblSeiMojiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiMojiSu.Location = New System.Drawing.Point(8, 24)
        Me.lblSeiMojiSu.Name = "lblSeiMojiSu"
        Me.lblSeiMojiSu.Size = New System.Drawing.Size(96, 20)
        Me.lblSeiMojiSu.TabIndex = 0
        Me.lblSeiMojiSu.Text = "目安の文字数"
        Me.lblSeiMojiSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSeiFontSize
        '
        Me.lblSeiFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize.Location = New System.Drawing.Point(200, 24)
        Me.lblSeiFontSize.Name = "lblSeiFontSize"
        Me.lblSeiFontSize.Size = New System.Drawing.Size(64, 22)
        Me.lblSeiFontSize.TabIndex = 3
        Me.lblSeiFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblSeiFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSeiGakkiUmu
        '
        Me.chkSeiGakkiUmu.Checked = True
        Me.chkSeiGakkiUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSeiGakkiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiGakkiUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiGakkiUmu.Location = New System.Drawing.Point(16, 144)
        Me.chkSeiGakkiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.Ethc_Next
        Me.chkSeiGakkiUmu.Name = "chkSeiGakkiUmu"
        Me.chkSeiGakkiUmu.Size = New System.Drawing.Size(112, 20)
        Me.chkSeiGakkiUmu.TabIndex = 4
        Me.chkSeiGakkiUmu.Text = "学期名称表示"
        Me.chkSeiGakkiUmu.UseVisualStyleBackColor = True
        Me.chkSeiGakkiUmu.ページ番号 = CType(3, Short)
        Me.chkSeiGakkiUmu.リアルタイム再描画 = False
        Me.chkSeiGakkiUmu.図形プロパティ = "SogoSyoken.GakkiHyoji"
        Me.chkSeiGakkiUmu.図形名 = "生活_総合所見"
        Me.chkSeiGakkiUmu.関連コントロール1 = Me.gpbSeiGakkiTenkaiHoko
        '
        'gpbSeiGakkiTenkaiHoko
        '
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.rdbSeiGakkiTenkaiHoko2)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.rdbSeiGakkiTenkaiHoko1)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.lblComTenkaiHoko)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.Label5)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.TsutiFontSize1)
        Me.gpbSeiGakkiTenkaiHoko.Controls.Add(Me.Label4)
        Me.gpbSeiGakkiTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSeiGakkiTenkaiHoko.Location = New System.Drawing.Point(8, 146)
        Me.gpbSeiGakkiTenkaiHoko.Name = "gpbSeiGakkiTenkaiHoko"
        Me.gpbSeiGakkiTenkaiHoko.Size = New System.Drawing.Size(488, 48)
        Me.gpbSeiGakkiTenkaiHoko.TabIndex = 5
        Me.gpbSeiGakkiTenkaiHoko.TabStop = False
        '
        'rdbSeiGakkiTenkaiHoko2
        '
        Me.rdbSeiGakkiTenkaiHoko2.AutoSize = True
        Me.rdbSeiGakkiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiGakkiTenkaiHoko2.Location = New System.Drawing.Point(160, 24)
        Me.rdbSeiGakkiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.Ethc_Next
        Me.rdbSeiGakkiTenkaiHoko2.Name = "rdbSeiGakkiTenkaiHoko2"
        Me.rdbSeiGakkiTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
        Me.rdbSeiGakkiTenkaiHoko2.TabIndex = 1
        Me.rdbSeiGakkiTenkaiHoko2.Text = "縦書き"
        Me.rdbSeiGakkiTenkaiHoko2.TRUE値 = 1
        Me.rdbSeiGakkiTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbSeiGakkiTenkaiHoko2.ページ番号 = CType(3, Short)
        Me.rdbSeiGakkiTenkaiHoko2.リアルタイム再描画 = False
        Me.rdbSeiGakkiTenkaiHoko2.図形プロパティ = "SogoSyoken.GakkiLabel"
        Me.rdbSeiGakkiTenkaiHoko2.図形名 = "生活_総合所見"
        '
        'rdbSeiGakkiTenkaiHoko1
        '
        Me.rdbSeiGakkiTenkaiHoko1.AutoSize = True
        Me.rdbSeiGakkiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbSeiGakkiTenkaiHoko1.Location = New System.Drawing.Point(64, 24)
        Me.rdbSeiGakkiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.Ethc_Next
        Me.rdbSeiGakkiTenkaiHoko1.Name = "rdbSeiGakkiTenkaiHoko1"
        Me.rdbSeiGakkiTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
        Me.rdbSeiGakkiTenkaiHoko1.TabIndex = 0
        Me.rdbSeiGakkiTenkaiHoko1.Text = "横書き"
        Me.rdbSeiGakkiTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbSeiGakkiTenkaiHoko1.ページ番号 = CType(3, Short)
        Me.rdbSeiGakkiTenkaiHoko1.リアルタイム再描画 = False
        Me.rdbSeiGakkiTenkaiHoko1.図形プロパティ = "SogoSyoken.GakkiLabel"
        Me.rdbSeiGakkiTenkaiHoko1.図形名 = "生活_総合所見"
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
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(288, 23)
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
        Me.TsutiFontSize1.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Inherit)
        Me.TsutiFontSize1.HighlightText = True
        Me.TsutiFontSize1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TsutiFontSize1.Location = New System.Drawing.Point(352, 23)
        Me.TsutiFontSize1.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.TsutiFontSize1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.MoveType = ComControl.ComNumber.遷移タイプ.Ethc_Next
        Me.TsutiFontSize1.Name = "TsutiFontSize1"
        Me.TsutiFontSize1.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TsutiFontSize1.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.TsutiFontSize1.Spin = Spin4
        Me.TsutiFontSize1.TabIndex = 1
        Me.TsutiFontSize1.TagSave = True
        Me.TsutiFontSize1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TsutiFontSize1.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.TsutiFontSize1.ページ番号 = CType(3, Short)
        Me.TsutiFontSize1.リアルタイム再描画 = False
        Me.TsutiFontSize1.図形プロパティ = "SogoSyoken.DtlGakkiFontSize"
        Me.TsutiFontSize1.図形名 = "生活_総合所見"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(384, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "pt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiTitleFontSize
        '
        Me.txtSeiTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Inherit)
        Me.txtSeiTitleFontSize.HighlightText = True
        Me.txtSeiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize.Location = New System.Drawing.Point(360, 24)
        Me.txtSeiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Ethc_Next
        Me.txtSeiTitleFontSize.Name = "txtSeiTitleFontSize"
        Me.txtSeiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtSeiTitleFontSize.Spin = Spin5
        Me.txtSeiTitleFontSize.TabIndex = 1
        Me.txtSeiTitleFontSize.TagSave = True
        Me.txtSeiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSeiTitleFontSize.ページ番号 = CType(3, Short)
        Me.txtSeiTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize.図形プロパティ = "SogoSyoken.TitleFontSize"
        Me.txtSeiTitleFontSize.図形名 = "生活_総合所見"
        '
        'txtSeiTitle
        '
        Me.txtSeiTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle.HighlightText = True
        Me.txtSeiTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle.Location = New System.Drawing.Point(64, 24)
        Me.txtSeiTitle.MaxLength = 100
        Me.txtSeiTitle.MoveType = ComControl.ComEdit.遷移タイプ.Ethc_Next
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.NoChangeBackColor = False
        Me.txtSeiTitle.ScrollBarControl = True
        Me.txtSeiTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiTitle.TabIndex = 0
        Me.txtSeiTitle.TagSave = True
        Me.txtSeiTitle.ページ番号 = CType(3, Short)
        Me.txtSeiTitle.リアルタイム再描画 = False
        Me.txtSeiTitle.図形プロパティ = "SogoSyoken.Title"
        Me.txtSeiTitle.図形名 = "生活_総合所見"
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
        Me.btnClose.Location = New System.Drawing.Point(400, 482)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 271)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 184)
        Me.gpbSample.TabIndex = 7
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
        'F_HensyuSei5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 534)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSei5)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSei5"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "総合所見の編集"
        Me.gpbHensyuSei5.ResumeLayout(False)
        Me.gpbSeiKomoku.ResumeLayout(False)
        Me.gpbSeiKomoku.PerformLayout()
        CType(Me.txtSeiMidashi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMidashiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiSampleHensyu.ResumeLayout(False)
        CType(Me.txtSeiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiMojiSu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSeiGakkiTenkaiHoko.ResumeLayout(False)
        Me.gpbSeiGakkiTenkaiHoko.PerformLayout()
        CType(Me.TsutiFontSize1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSei5 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents gpbSeiKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSeiGakkiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakFontSize1 As System.Windows.Forms.Label
    Friend WithEvents txtSeiMidashiFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkSeiGakkiUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents lblComTenkaiHoko As System.Windows.Forms.Label
    Friend WithEvents txtSeiMidashi As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rdbSeiGakkiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSeiGakkiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents gpbSeiSampleHensyu As System.Windows.Forms.GroupBox
    Friend WithEvents txtSeiFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiMojiSu As PRJ_TsutiSakusei.TsutiMojiSu
    Friend WithEvents lblSeiFontSize1 As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu1 As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu As System.Windows.Forms.Label
    Friend WithEvents lblSeiFontSize As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkSeiKomokuUmu As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents rdbSeiTenkaiHoko2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbSeiTenkaiHoko1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TsutiFontSize1 As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
