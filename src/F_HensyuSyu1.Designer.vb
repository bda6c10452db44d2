<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSyu1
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
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin6 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin8 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin9 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSyu1))
        Me.gpbHensyuSyu1 = New System.Windows.Forms.GroupBox()
        Me.chkSyuFinPrint = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.pnlSyuWaku = New System.Windows.Forms.Panel()
        Me.btnSyuTemplate = New ComControl.ComButtonStandard()
        Me.chkSyuWaku = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlSyuKocho = New System.Windows.Forms.Panel()
        Me.txtSyuKochoFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSyuKochoTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSyuKochoTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.chkSyuKocho = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlSyuSeiYMD = New System.Windows.Forms.Panel()
        Me.txtSyuSeiYMDFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.chkSyuSeiYMD = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlSyuGako = New System.Windows.Forms.Panel()
        Me.txtSyuGakoFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.chkSyuGako = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlSyuJido = New System.Windows.Forms.Panel()
        Me.txtSyuJidoFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSyuJidoTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSyuJidoTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.chkSyuJido = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlSyuBunsyo = New System.Windows.Forms.Panel()
        Me.txtSyuBunsyo4 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSyuBunsyo3 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSyuBunsyoFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSyuBunsyo2 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSyuBunsyo1 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.chkSyuBunsyo = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlSyuSyuryoYMD = New System.Windows.Forms.Panel()
        Me.txtSyuSyuryoYMDFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSyuSyuryoYMD = New PRJ_TsutiSakusei.TsutiTextString()
        Me.lblGakFontSize1 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.chkSyuSyuryoYMD = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.pnlSyuTitle = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cmbSyuTitleFont = New PRJ_TsutiSakusei.TsutiFontCombo()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtSyuTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSyuTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.chkSyuTitle = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.gpbHensyuSyu1.SuspendLayout()
        Me.pnlSyuWaku.SuspendLayout()
        Me.pnlSyuKocho.SuspendLayout()
        CType(Me.txtSyuKochoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuKochoTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuKochoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSyuSeiYMD.SuspendLayout()
        CType(Me.txtSyuSeiYMDFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSyuGako.SuspendLayout()
        CType(Me.txtSyuGakoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSyuJido.SuspendLayout()
        CType(Me.txtSyuJidoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuJidoTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuJidoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSyuBunsyo.SuspendLayout()
        CType(Me.txtSyuBunsyo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuBunsyo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuBunsyoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuBunsyo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuBunsyo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSyuSyuryoYMD.SuspendLayout()
        CType(Me.txtSyuSyuryoYMDFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuSyuryoYMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSyuTitle.SuspendLayout()
        CType(Me.txtSyuTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbHensyuSyu1
        '
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuFinPrint)
        Me.gpbHensyuSyu1.Controls.Add(Me.btnClose)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuWaku)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuWaku)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuKocho)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuKocho)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuSeiYMD)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuSeiYMD)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuGako)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuGako)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuJido)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuJido)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuBunsyo)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuBunsyo)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuSyuryoYMD)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuSyuryoYMD)
        Me.gpbHensyuSyu1.Controls.Add(Me.pnlSyuTitle)
        Me.gpbHensyuSyu1.Controls.Add(Me.chkSyuTitle)
        Me.gpbHensyuSyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSyu1.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSyu1.Name = "gpbHensyuSyu1"
        Me.gpbHensyuSyu1.Size = New System.Drawing.Size(544, 352)
        Me.gpbHensyuSyu1.TabIndex = 0
        Me.gpbHensyuSyu1.TabStop = False
        Me.gpbHensyuSyu1.Text = "項目別設定"
        '
        'chkSyuFinPrint
        '
        Me.chkSyuFinPrint.AutoSize = True
        Me.chkSyuFinPrint.Checked = True
        Me.chkSyuFinPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuFinPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuFinPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuFinPrint.Location = New System.Drawing.Point(16, 312)
        Me.chkSyuFinPrint.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuFinPrint.Name = "chkSyuFinPrint"
        Me.chkSyuFinPrint.Size = New System.Drawing.Size(166, 18)
        Me.chkSyuFinPrint.TabIndex = 16
        Me.chkSyuFinPrint.Text = "最終学期のみ表示する"
        Me.chkSyuFinPrint.UseVisualStyleBackColor = True
        Me.chkSyuFinPrint.ページ番号 = 4
        Me.chkSyuFinPrint.図形プロパティ = "SyuBunsyo.FinPrint"
        Me.chkSyuFinPrint.図形名 = "*"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(440, 319)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'pnlSyuWaku
        '
        Me.pnlSyuWaku.Controls.Add(Me.btnSyuTemplate)
        Me.pnlSyuWaku.Location = New System.Drawing.Point(128, 280)
        Me.pnlSyuWaku.Name = "pnlSyuWaku"
        Me.pnlSyuWaku.Size = New System.Drawing.Size(168, 24)
        Me.pnlSyuWaku.TabIndex = 15
        '
        'btnSyuTemplate
        '
        Me.btnSyuTemplate.BackColor = System.Drawing.SystemColors.Control
        Me.btnSyuTemplate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSyuTemplate.Location = New System.Drawing.Point(0, 0)
        Me.btnSyuTemplate.Name = "btnSyuTemplate"
        Me.btnSyuTemplate.Size = New System.Drawing.Size(80, 24)
        Me.btnSyuTemplate.TabIndex = 0
        Me.btnSyuTemplate.Text = "ﾃﾝﾌﾟﾚｰﾄ"
        Me.btnSyuTemplate.UseVisualStyleBackColor = False
        '
        'chkSyuWaku
        '
        Me.chkSyuWaku.AutoSize = True
        Me.chkSyuWaku.Checked = True
        Me.chkSyuWaku.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuWaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuWaku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuWaku.Location = New System.Drawing.Point(16, 280)
        Me.chkSyuWaku.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuWaku.Name = "chkSyuWaku"
        Me.chkSyuWaku.Size = New System.Drawing.Size(40, 18)
        Me.chkSyuWaku.TabIndex = 14
        Me.chkSyuWaku.Text = "枠"
        Me.chkSyuWaku.UseVisualStyleBackColor = True
        Me.chkSyuWaku.ページ番号 = 4
        Me.chkSyuWaku.図形プロパティ = "WakuUmu"
        Me.chkSyuWaku.図形名 = "修了証_枠,修了証_画像"
        Me.chkSyuWaku.関連コントロール1 = Me.pnlSyuWaku
        '
        'pnlSyuKocho
        '
        Me.pnlSyuKocho.Controls.Add(Me.txtSyuKochoFontSize)
        Me.pnlSyuKocho.Controls.Add(Me.txtSyuKochoTitleFontSize)
        Me.pnlSyuKocho.Controls.Add(Me.txtSyuKochoTitle)
        Me.pnlSyuKocho.Controls.Add(Me.Label93)
        Me.pnlSyuKocho.Controls.Add(Me.Label94)
        Me.pnlSyuKocho.Controls.Add(Me.Label95)
        Me.pnlSyuKocho.Controls.Add(Me.Label96)
        Me.pnlSyuKocho.Controls.Add(Me.Label97)
        Me.pnlSyuKocho.Location = New System.Drawing.Point(128, 248)
        Me.pnlSyuKocho.Name = "pnlSyuKocho"
        Me.pnlSyuKocho.Size = New System.Drawing.Size(408, 24)
        Me.pnlSyuKocho.TabIndex = 13
        '
        'txtSyuKochoFontSize
        '
        Me.txtSyuKochoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuKochoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuKochoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuKochoFontSize.HighlightText = True
        Me.txtSyuKochoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuKochoFontSize.Location = New System.Drawing.Point(360, 0)
        Me.txtSyuKochoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuKochoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuKochoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuKochoFontSize.Name = "txtSyuKochoFontSize"
        Me.txtSyuKochoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuKochoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtSyuKochoFontSize.Spin = Spin1
        Me.txtSyuKochoFontSize.TabIndex = 2
        Me.txtSyuKochoFontSize.TagSave = True
        Me.txtSyuKochoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuKochoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuKochoFontSize.ページ番号 = 4
        Me.txtSyuKochoFontSize.図形プロパティ = "SyuBunsyo.KochoFontSize"
        Me.txtSyuKochoFontSize.図形名 = "修了証_校長名"
        '
        'txtSyuKochoTitleFontSize
        '
        Me.txtSyuKochoTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuKochoTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuKochoTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuKochoTitleFontSize.HighlightText = True
        Me.txtSyuKochoTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuKochoTitleFontSize.Location = New System.Drawing.Point(240, 0)
        Me.txtSyuKochoTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuKochoTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuKochoTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuKochoTitleFontSize.Name = "txtSyuKochoTitleFontSize"
        Me.txtSyuKochoTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuKochoTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtSyuKochoTitleFontSize.Spin = Spin2
        Me.txtSyuKochoTitleFontSize.TabIndex = 1
        Me.txtSyuKochoTitleFontSize.TagSave = True
        Me.txtSyuKochoTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuKochoTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuKochoTitleFontSize.ページ番号 = 4
        Me.txtSyuKochoTitleFontSize.図形プロパティ = "SyuBunsyo.KochoTitleFontSize"
        Me.txtSyuKochoTitleFontSize.図形名 = "修了証_校長名タイトル"
        '
        'txtSyuKochoTitle
        '
        Me.txtSyuKochoTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuKochoTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuKochoTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuKochoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuKochoTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuKochoTitle.HighlightText = True
        Me.txtSyuKochoTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuKochoTitle.Location = New System.Drawing.Point(48, 0)
        Me.txtSyuKochoTitle.MaxLength = 100
        Me.txtSyuKochoTitle.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuKochoTitle.Name = "txtSyuKochoTitle"
        Me.txtSyuKochoTitle.NoChangeBackColor = False
        Me.txtSyuKochoTitle.ScrollBarControl = True
        Me.txtSyuKochoTitle.ShowContextMenu = False
        Me.txtSyuKochoTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtSyuKochoTitle.TabIndex = 0
        Me.txtSyuKochoTitle.TagSave = True
        Me.txtSyuKochoTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuKochoTitle.WordWrap = False
        Me.txtSyuKochoTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuKochoTitle.ページ番号 = 4
        Me.txtSyuKochoTitle.図形プロパティ = "SyuBunsyo.KochoTitle"
        Me.txtSyuKochoTitle.図形名 = "修了証_校長名タイトル"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label93.Location = New System.Drawing.Point(392, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(24, 20)
        Me.Label93.TabIndex = 120
        Me.Label93.Text = "pt"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label94.Location = New System.Drawing.Point(272, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(24, 20)
        Me.Label94.TabIndex = 120
        Me.Label94.Text = "pt"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label95.Location = New System.Drawing.Point(0, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(48, 20)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "ﾀｲﾄﾙ名"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label96.Location = New System.Drawing.Point(184, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(56, 20)
        Me.Label96.TabIndex = 2
        Me.Label96.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label97.Location = New System.Drawing.Point(304, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(56, 20)
        Me.Label97.TabIndex = 4
        Me.Label97.Text = "内容ﾌｫﾝﾄ"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyuKocho
        '
        Me.chkSyuKocho.AutoSize = True
        Me.chkSyuKocho.Checked = True
        Me.chkSyuKocho.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuKocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuKocho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuKocho.Location = New System.Drawing.Point(16, 248)
        Me.chkSyuKocho.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuKocho.Name = "chkSyuKocho"
        Me.chkSyuKocho.Size = New System.Drawing.Size(68, 18)
        Me.chkSyuKocho.TabIndex = 12
        Me.chkSyuKocho.Text = "校長名"
        Me.chkSyuKocho.UseVisualStyleBackColor = True
        Me.chkSyuKocho.ページ番号 = 4
        Me.chkSyuKocho.図形プロパティ = "SyuBunsyo.KochoUmu"
        Me.chkSyuKocho.図形名 = "修了証_校長名タイトル,修了証_校長名"
        Me.chkSyuKocho.関連コントロール1 = Me.pnlSyuKocho
        '
        'pnlSyuSeiYMD
        '
        Me.pnlSyuSeiYMD.Controls.Add(Me.txtSyuSeiYMDFontSize)
        Me.pnlSyuSeiYMD.Controls.Add(Me.Label91)
        Me.pnlSyuSeiYMD.Controls.Add(Me.Label92)
        Me.pnlSyuSeiYMD.Location = New System.Drawing.Point(416, 216)
        Me.pnlSyuSeiYMD.Name = "pnlSyuSeiYMD"
        Me.pnlSyuSeiYMD.Size = New System.Drawing.Size(120, 24)
        Me.pnlSyuSeiYMD.TabIndex = 11
        '
        'txtSyuSeiYMDFontSize
        '
        Me.txtSyuSeiYMDFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuSeiYMDFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuSeiYMDFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuSeiYMDFontSize.HighlightText = True
        Me.txtSyuSeiYMDFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuSeiYMDFontSize.Location = New System.Drawing.Point(56, 0)
        Me.txtSyuSeiYMDFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuSeiYMDFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuSeiYMDFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuSeiYMDFontSize.Name = "txtSyuSeiYMDFontSize"
        Me.txtSyuSeiYMDFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuSeiYMDFontSize.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        Me.txtSyuSeiYMDFontSize.Spin = Spin3
        Me.txtSyuSeiYMDFontSize.TabIndex = 0
        Me.txtSyuSeiYMDFontSize.TagSave = True
        Me.txtSyuSeiYMDFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuSeiYMDFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuSeiYMDFontSize.ページ番号 = 4
        Me.txtSyuSeiYMDFontSize.図形プロパティ = "SyuBunsyo.SeiYMDFontSize"
        Me.txtSyuSeiYMDFontSize.図形名 = "修了証_生年月日"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label91.Location = New System.Drawing.Point(88, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(24, 20)
        Me.Label91.TabIndex = 2
        Me.Label91.Text = "pt"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label92.Location = New System.Drawing.Point(0, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(56, 20)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyuSeiYMD
        '
        Me.chkSyuSeiYMD.AutoSize = True
        Me.chkSyuSeiYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuSeiYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuSeiYMD.Location = New System.Drawing.Point(304, 216)
        Me.chkSyuSeiYMD.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuSeiYMD.Name = "chkSyuSeiYMD"
        Me.chkSyuSeiYMD.Size = New System.Drawing.Size(82, 18)
        Me.chkSyuSeiYMD.TabIndex = 10
        Me.chkSyuSeiYMD.Text = "生年月日"
        Me.chkSyuSeiYMD.UseVisualStyleBackColor = True
        Me.chkSyuSeiYMD.ページ番号 = 4
        Me.chkSyuSeiYMD.図形プロパティ = "SyuBunsyo.SeiYMDUmu"
        Me.chkSyuSeiYMD.図形名 = "修了証_生年月日"
        Me.chkSyuSeiYMD.関連コントロール1 = Me.pnlSyuSeiYMD
        '
        'pnlSyuGako
        '
        Me.pnlSyuGako.Controls.Add(Me.txtSyuGakoFontSize)
        Me.pnlSyuGako.Controls.Add(Me.Label86)
        Me.pnlSyuGako.Controls.Add(Me.Label87)
        Me.pnlSyuGako.Controls.Add(Me.Label88)
        Me.pnlSyuGako.Controls.Add(Me.Label89)
        Me.pnlSyuGako.Controls.Add(Me.Label90)
        Me.pnlSyuGako.Location = New System.Drawing.Point(128, 216)
        Me.pnlSyuGako.Name = "pnlSyuGako"
        Me.pnlSyuGako.Size = New System.Drawing.Size(120, 24)
        Me.pnlSyuGako.TabIndex = 9
        '
        'txtSyuGakoFontSize
        '
        Me.txtSyuGakoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuGakoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuGakoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuGakoFontSize.HighlightText = True
        Me.txtSyuGakoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuGakoFontSize.Location = New System.Drawing.Point(56, 0)
        Me.txtSyuGakoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuGakoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuGakoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuGakoFontSize.Name = "txtSyuGakoFontSize"
        Me.txtSyuGakoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuGakoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtSyuGakoFontSize.Spin = Spin4
        Me.txtSyuGakoFontSize.TabIndex = 0
        Me.txtSyuGakoFontSize.TagSave = True
        Me.txtSyuGakoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuGakoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuGakoFontSize.ページ番号 = 4
        Me.txtSyuGakoFontSize.図形プロパティ = "SyuBunsyo.GakoFontSize"
        Me.txtSyuGakoFontSize.図形名 = "修了証_学校名"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label86.Location = New System.Drawing.Point(88, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(24, 20)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "pt"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label87.Location = New System.Drawing.Point(88, 46)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(24, 20)
        Me.Label87.TabIndex = 7
        Me.Label87.Text = "pt"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label87.Visible = False
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label88.Location = New System.Drawing.Point(0, 26)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 20)
        Me.Label88.TabIndex = 3
        Me.Label88.Text = "ﾀｲﾄﾙ名"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label88.Visible = False
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(0, 46)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(56, 20)
        Me.Label89.TabIndex = 5
        Me.Label89.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label89.Visible = False
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label90.Location = New System.Drawing.Point(0, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(56, 20)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyuGako
        '
        Me.chkSyuGako.AutoSize = True
        Me.chkSyuGako.Checked = True
        Me.chkSyuGako.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuGako.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuGako.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuGako.Location = New System.Drawing.Point(16, 216)
        Me.chkSyuGako.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuGako.Name = "chkSyuGako"
        Me.chkSyuGako.Size = New System.Drawing.Size(68, 18)
        Me.chkSyuGako.TabIndex = 8
        Me.chkSyuGako.Text = "学校名"
        Me.chkSyuGako.UseVisualStyleBackColor = True
        Me.chkSyuGako.ページ番号 = 4
        Me.chkSyuGako.図形プロパティ = "SyuBunsyo.GakoUmu"
        Me.chkSyuGako.図形名 = "修了証_学校名"
        Me.chkSyuGako.関連コントロール1 = Me.pnlSyuGako
        '
        'pnlSyuJido
        '
        Me.pnlSyuJido.Controls.Add(Me.txtSyuJidoFontSize)
        Me.pnlSyuJido.Controls.Add(Me.txtSyuJidoTitleFontSize)
        Me.pnlSyuJido.Controls.Add(Me.txtSyuJidoTitle)
        Me.pnlSyuJido.Controls.Add(Me.Label81)
        Me.pnlSyuJido.Controls.Add(Me.Label82)
        Me.pnlSyuJido.Controls.Add(Me.Label83)
        Me.pnlSyuJido.Controls.Add(Me.Label84)
        Me.pnlSyuJido.Controls.Add(Me.Label85)
        Me.pnlSyuJido.Location = New System.Drawing.Point(128, 184)
        Me.pnlSyuJido.Name = "pnlSyuJido"
        Me.pnlSyuJido.Size = New System.Drawing.Size(408, 24)
        Me.pnlSyuJido.TabIndex = 7
        '
        'txtSyuJidoFontSize
        '
        Me.txtSyuJidoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuJidoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuJidoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuJidoFontSize.HighlightText = True
        Me.txtSyuJidoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuJidoFontSize.Location = New System.Drawing.Point(360, 0)
        Me.txtSyuJidoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuJidoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuJidoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuJidoFontSize.Name = "txtSyuJidoFontSize"
        Me.txtSyuJidoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuJidoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtSyuJidoFontSize.Spin = Spin5
        Me.txtSyuJidoFontSize.TabIndex = 2
        Me.txtSyuJidoFontSize.TagSave = True
        Me.txtSyuJidoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuJidoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuJidoFontSize.ページ番号 = 4
        Me.txtSyuJidoFontSize.図形プロパティ = "SyuBunsyo.JidoFontSize"
        Me.txtSyuJidoFontSize.図形名 = "修了証_児童名"
        '
        'txtSyuJidoTitleFontSize
        '
        Me.txtSyuJidoTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuJidoTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuJidoTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuJidoTitleFontSize.HighlightText = True
        Me.txtSyuJidoTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuJidoTitleFontSize.Location = New System.Drawing.Point(240, 0)
        Me.txtSyuJidoTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuJidoTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuJidoTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuJidoTitleFontSize.Name = "txtSyuJidoTitleFontSize"
        Me.txtSyuJidoTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuJidoTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin6.Enabled = False
        Me.txtSyuJidoTitleFontSize.Spin = Spin6
        Me.txtSyuJidoTitleFontSize.TabIndex = 1
        Me.txtSyuJidoTitleFontSize.TagSave = True
        Me.txtSyuJidoTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuJidoTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuJidoTitleFontSize.ページ番号 = 4
        Me.txtSyuJidoTitleFontSize.図形プロパティ = "SyuBunsyo.JidoTitleFontSize"
        Me.txtSyuJidoTitleFontSize.図形名 = "修了証_児童名タイトル"
        '
        'txtSyuJidoTitle
        '
        Me.txtSyuJidoTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuJidoTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuJidoTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuJidoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuJidoTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuJidoTitle.HighlightText = True
        Me.txtSyuJidoTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuJidoTitle.Location = New System.Drawing.Point(48, 0)
        Me.txtSyuJidoTitle.MaxLength = 100
        Me.txtSyuJidoTitle.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuJidoTitle.Name = "txtSyuJidoTitle"
        Me.txtSyuJidoTitle.NoChangeBackColor = False
        Me.txtSyuJidoTitle.ScrollBarControl = True
        Me.txtSyuJidoTitle.ShowContextMenu = False
        Me.txtSyuJidoTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtSyuJidoTitle.TabIndex = 0
        Me.txtSyuJidoTitle.TagSave = True
        Me.txtSyuJidoTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuJidoTitle.WordWrap = False
        Me.txtSyuJidoTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuJidoTitle.ページ番号 = 4
        Me.txtSyuJidoTitle.図形プロパティ = "SyuBunsyo.JidoTitle"
        Me.txtSyuJidoTitle.図形名 = "修了証_児童名タイトル"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label81.Location = New System.Drawing.Point(392, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(24, 20)
        Me.Label81.TabIndex = 118
        Me.Label81.Text = "pt"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label82.Location = New System.Drawing.Point(272, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(24, 20)
        Me.Label82.TabIndex = 118
        Me.Label82.Text = "pt"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(48, 20)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "ﾀｲﾄﾙ名"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label84.Location = New System.Drawing.Point(184, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(56, 20)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label85.Location = New System.Drawing.Point(304, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(56, 20)
        Me.Label85.TabIndex = 4
        Me.Label85.Text = "内容ﾌｫﾝﾄ"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyuJido
        '
        Me.chkSyuJido.AutoSize = True
        Me.chkSyuJido.Checked = True
        Me.chkSyuJido.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuJido.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuJido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuJido.Location = New System.Drawing.Point(16, 184)
        Me.chkSyuJido.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuJido.Name = "chkSyuJido"
        Me.chkSyuJido.Size = New System.Drawing.Size(68, 18)
        Me.chkSyuJido.TabIndex = 6
        Me.chkSyuJido.Text = "児童名"
        Me.chkSyuJido.UseVisualStyleBackColor = True
        Me.chkSyuJido.ページ番号 = 4
        Me.chkSyuJido.図形プロパティ = "SyuBunsyo.JidoUmu"
        Me.chkSyuJido.図形名 = "修了証_児童名タイトル,修了証_児童名"
        Me.chkSyuJido.関連コントロール1 = Me.pnlSyuJido
        '
        'pnlSyuBunsyo
        '
        Me.pnlSyuBunsyo.Controls.Add(Me.txtSyuBunsyo4)
        Me.pnlSyuBunsyo.Controls.Add(Me.txtSyuBunsyo3)
        Me.pnlSyuBunsyo.Controls.Add(Me.txtSyuBunsyoFontSize)
        Me.pnlSyuBunsyo.Controls.Add(Me.txtSyuBunsyo2)
        Me.pnlSyuBunsyo.Controls.Add(Me.txtSyuBunsyo1)
        Me.pnlSyuBunsyo.Controls.Add(Me.Label49)
        Me.pnlSyuBunsyo.Controls.Add(Me.Label79)
        Me.pnlSyuBunsyo.Controls.Add(Me.Label80)
        Me.pnlSyuBunsyo.Location = New System.Drawing.Point(128, 128)
        Me.pnlSyuBunsyo.Name = "pnlSyuBunsyo"
        Me.pnlSyuBunsyo.Size = New System.Drawing.Size(408, 48)
        Me.pnlSyuBunsyo.TabIndex = 5
        '
        'txtSyuBunsyo4
        '
        Me.txtSyuBunsyo4.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuBunsyo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuBunsyo4.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuBunsyo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuBunsyo4.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuBunsyo4.HighlightText = True
        Me.txtSyuBunsyo4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuBunsyo4.Location = New System.Drawing.Point(264, 24)
        Me.txtSyuBunsyo4.MaxLength = 100
        Me.txtSyuBunsyo4.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuBunsyo4.Name = "txtSyuBunsyo4"
        Me.txtSyuBunsyo4.NoChangeBackColor = False
        Me.txtSyuBunsyo4.ScrollBarControl = True
        Me.txtSyuBunsyo4.ShowContextMenu = False
        Me.txtSyuBunsyo4.Size = New System.Drawing.Size(144, 20)
        Me.txtSyuBunsyo4.TabIndex = 4
        Me.txtSyuBunsyo4.TagSave = True
        Me.txtSyuBunsyo4.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuBunsyo4.WordWrap = False
        Me.txtSyuBunsyo4.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuBunsyo4.ページ番号 = 4
        Me.txtSyuBunsyo4.図形プロパティ = "SyuBunsyo.Bunsyo4"
        Me.txtSyuBunsyo4.図形名 = "修了証_文章4"
        '
        'txtSyuBunsyo3
        '
        Me.txtSyuBunsyo3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuBunsyo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuBunsyo3.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuBunsyo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuBunsyo3.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuBunsyo3.HighlightText = True
        Me.txtSyuBunsyo3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuBunsyo3.Location = New System.Drawing.Point(120, 24)
        Me.txtSyuBunsyo3.MaxLength = 100
        Me.txtSyuBunsyo3.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuBunsyo3.Name = "txtSyuBunsyo3"
        Me.txtSyuBunsyo3.NoChangeBackColor = False
        Me.txtSyuBunsyo3.ScrollBarControl = True
        Me.txtSyuBunsyo3.ShowContextMenu = False
        Me.txtSyuBunsyo3.Size = New System.Drawing.Size(144, 20)
        Me.txtSyuBunsyo3.TabIndex = 3
        Me.txtSyuBunsyo3.TagSave = True
        Me.txtSyuBunsyo3.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuBunsyo3.WordWrap = False
        Me.txtSyuBunsyo3.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuBunsyo3.ページ番号 = 4
        Me.txtSyuBunsyo3.図形プロパティ = "SyuBunsyo.Bunsyo3"
        Me.txtSyuBunsyo3.図形名 = "修了証_文章3"
        '
        'txtSyuBunsyoFontSize
        '
        Me.txtSyuBunsyoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuBunsyoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuBunsyoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuBunsyoFontSize.HighlightText = True
        Me.txtSyuBunsyoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuBunsyoFontSize.Location = New System.Drawing.Point(56, 24)
        Me.txtSyuBunsyoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuBunsyoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuBunsyoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuBunsyoFontSize.Name = "txtSyuBunsyoFontSize"
        Me.txtSyuBunsyoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuBunsyoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtSyuBunsyoFontSize.Spin = Spin7
        Me.txtSyuBunsyoFontSize.TabIndex = 2
        Me.txtSyuBunsyoFontSize.TagSave = True
        Me.txtSyuBunsyoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuBunsyoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuBunsyoFontSize.ページ番号 = 4
        Me.txtSyuBunsyoFontSize.図形プロパティ = "SyuBunsyo.Bunsyo1FontSize"
        Me.txtSyuBunsyoFontSize.図形名 = "修了証_文章1,修了証_文章2,修了証_文章3,修了証_文章4,修了証_学年"
        '
        'txtSyuBunsyo2
        '
        Me.txtSyuBunsyo2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuBunsyo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuBunsyo2.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuBunsyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuBunsyo2.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuBunsyo2.HighlightText = True
        Me.txtSyuBunsyo2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuBunsyo2.Location = New System.Drawing.Point(120, 0)
        Me.txtSyuBunsyo2.MaxLength = 100
        Me.txtSyuBunsyo2.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuBunsyo2.Name = "txtSyuBunsyo2"
        Me.txtSyuBunsyo2.NoChangeBackColor = False
        Me.txtSyuBunsyo2.ScrollBarControl = True
        Me.txtSyuBunsyo2.ShowContextMenu = False
        Me.txtSyuBunsyo2.Size = New System.Drawing.Size(288, 20)
        Me.txtSyuBunsyo2.TabIndex = 1
        Me.txtSyuBunsyo2.TagSave = True
        Me.txtSyuBunsyo2.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuBunsyo2.WordWrap = False
        Me.txtSyuBunsyo2.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuBunsyo2.ページ番号 = 4
        Me.txtSyuBunsyo2.図形プロパティ = "SyuBunsyo.Bunsyo2"
        Me.txtSyuBunsyo2.図形名 = "修了証_文章2"
        '
        'txtSyuBunsyo1
        '
        Me.txtSyuBunsyo1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuBunsyo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuBunsyo1.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuBunsyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuBunsyo1.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuBunsyo1.HighlightText = True
        Me.txtSyuBunsyo1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuBunsyo1.Location = New System.Drawing.Point(0, 0)
        Me.txtSyuBunsyo1.MaxLength = 100
        Me.txtSyuBunsyo1.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuBunsyo1.Name = "txtSyuBunsyo1"
        Me.txtSyuBunsyo1.NoChangeBackColor = False
        Me.txtSyuBunsyo1.ScrollBarControl = True
        Me.txtSyuBunsyo1.ShowContextMenu = False
        Me.txtSyuBunsyo1.Size = New System.Drawing.Size(80, 20)
        Me.txtSyuBunsyo1.TabIndex = 0
        Me.txtSyuBunsyo1.TagSave = True
        Me.txtSyuBunsyo1.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuBunsyo1.WordWrap = False
        Me.txtSyuBunsyo1.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuBunsyo1.ページ番号 = 4
        Me.txtSyuBunsyo1.図形プロパティ = "SyuBunsyo.Bunsyo1"
        Me.txtSyuBunsyo1.図形名 = "修了証_文章1"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(0, 24)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 20)
        Me.Label49.TabIndex = 3
        Me.Label49.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label79.Location = New System.Drawing.Point(80, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(32, 20)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "○"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label80.Location = New System.Drawing.Point(88, 24)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(24, 20)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "pt"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyuBunsyo
        '
        Me.chkSyuBunsyo.AutoSize = True
        Me.chkSyuBunsyo.Checked = True
        Me.chkSyuBunsyo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuBunsyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuBunsyo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuBunsyo.Location = New System.Drawing.Point(16, 128)
        Me.chkSyuBunsyo.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuBunsyo.Name = "chkSyuBunsyo"
        Me.chkSyuBunsyo.Size = New System.Drawing.Size(82, 18)
        Me.chkSyuBunsyo.TabIndex = 4
        Me.chkSyuBunsyo.Text = "文面編集"
        Me.chkSyuBunsyo.UseVisualStyleBackColor = True
        Me.chkSyuBunsyo.ページ番号 = 4
        Me.chkSyuBunsyo.図形プロパティ = "SyuBunsyo.Bunsyo1Umu"
        Me.chkSyuBunsyo.図形名 = "修了証_文章1,修了証_文章2,修了証_文章3,修了証_文章4,修了証_学年"
        Me.chkSyuBunsyo.関連コントロール1 = Me.pnlSyuBunsyo
        '
        'pnlSyuSyuryoYMD
        '
        Me.pnlSyuSyuryoYMD.Controls.Add(Me.txtSyuSyuryoYMDFontSize)
        Me.pnlSyuSyuryoYMD.Controls.Add(Me.txtSyuSyuryoYMD)
        Me.pnlSyuSyuryoYMD.Controls.Add(Me.lblGakFontSize1)
        Me.pnlSyuSyuryoYMD.Controls.Add(Me.Label48)
        Me.pnlSyuSyuryoYMD.Location = New System.Drawing.Point(128, 80)
        Me.pnlSyuSyuryoYMD.Name = "pnlSyuSyuryoYMD"
        Me.pnlSyuSyuryoYMD.Size = New System.Drawing.Size(408, 48)
        Me.pnlSyuSyuryoYMD.TabIndex = 3
        '
        'txtSyuSyuryoYMDFontSize
        '
        Me.txtSyuSyuryoYMDFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuSyuryoYMDFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuSyuryoYMDFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuSyuryoYMDFontSize.HighlightText = True
        Me.txtSyuSyuryoYMDFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuSyuryoYMDFontSize.Location = New System.Drawing.Point(56, 24)
        Me.txtSyuSyuryoYMDFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuSyuryoYMDFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuSyuryoYMDFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuSyuryoYMDFontSize.Name = "txtSyuSyuryoYMDFontSize"
        Me.txtSyuSyuryoYMDFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuSyuryoYMDFontSize.Size = New System.Drawing.Size(32, 20)
        Spin8.Enabled = False
        Me.txtSyuSyuryoYMDFontSize.Spin = Spin8
        Me.txtSyuSyuryoYMDFontSize.TabIndex = 1
        Me.txtSyuSyuryoYMDFontSize.TagSave = True
        Me.txtSyuSyuryoYMDFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuSyuryoYMDFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuSyuryoYMDFontSize.ページ番号 = 4
        Me.txtSyuSyuryoYMDFontSize.図形プロパティ = "SyuBunsyo.SyuryoYMDFontSize"
        Me.txtSyuSyuryoYMDFontSize.図形名 = "修了証_修了年月日"
        '
        'txtSyuSyuryoYMD
        '
        Me.txtSyuSyuryoYMD.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuSyuryoYMD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuSyuryoYMD.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuSyuryoYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuSyuryoYMD.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuSyuryoYMD.HighlightText = True
        Me.txtSyuSyuryoYMD.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuSyuryoYMD.Location = New System.Drawing.Point(0, 0)
        Me.txtSyuSyuryoYMD.MaxLength = 100
        Me.txtSyuSyuryoYMD.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuSyuryoYMD.Name = "txtSyuSyuryoYMD"
        Me.txtSyuSyuryoYMD.NoChangeBackColor = False
        Me.txtSyuSyuryoYMD.ScrollBarControl = True
        Me.txtSyuSyuryoYMD.ShowContextMenu = False
        Me.txtSyuSyuryoYMD.Size = New System.Drawing.Size(288, 20)
        Me.txtSyuSyuryoYMD.TabIndex = 0
        Me.txtSyuSyuryoYMD.TagSave = True
        Me.txtSyuSyuryoYMD.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuSyuryoYMD.WordWrap = False
        Me.txtSyuSyuryoYMD.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuSyuryoYMD.ページ番号 = 4
        Me.txtSyuSyuryoYMD.図形プロパティ = "SyuBunsyo.SyuryoYMD"
        Me.txtSyuSyuryoYMD.図形名 = "修了証_修了年月日"
        '
        'lblGakFontSize1
        '
        Me.lblGakFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblGakFontSize1.Location = New System.Drawing.Point(88, 24)
        Me.lblGakFontSize1.Name = "lblGakFontSize1"
        Me.lblGakFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblGakFontSize1.TabIndex = 6
        Me.lblGakFontSize1.Text = "pt"
        Me.lblGakFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(0, 24)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(56, 20)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyuSyuryoYMD
        '
        Me.chkSyuSyuryoYMD.AutoSize = True
        Me.chkSyuSyuryoYMD.Checked = True
        Me.chkSyuSyuryoYMD.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuSyuryoYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuSyuryoYMD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuSyuryoYMD.Location = New System.Drawing.Point(16, 80)
        Me.chkSyuSyuryoYMD.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuSyuryoYMD.Name = "chkSyuSyuryoYMD"
        Me.chkSyuSyuryoYMD.Size = New System.Drawing.Size(110, 18)
        Me.chkSyuSyuryoYMD.TabIndex = 2
        Me.chkSyuSyuryoYMD.Text = "修了証の日付"
        Me.chkSyuSyuryoYMD.UseVisualStyleBackColor = True
        Me.chkSyuSyuryoYMD.ページ番号 = 4
        Me.chkSyuSyuryoYMD.図形プロパティ = "SyuBunsyo.SyuryoYMDUmu"
        Me.chkSyuSyuryoYMD.図形名 = "修了証_修了年月日"
        Me.chkSyuSyuryoYMD.関連コントロール1 = Me.pnlSyuSyuryoYMD
        '
        'pnlSyuTitle
        '
        Me.pnlSyuTitle.Controls.Add(Me.cmbSyuTitleFont)
        Me.pnlSyuTitle.Controls.Add(Me.Label58)
        Me.pnlSyuTitle.Controls.Add(Me.txtSyuTitleFontSize)
        Me.pnlSyuTitle.Controls.Add(Me.Label1)
        Me.pnlSyuTitle.Controls.Add(Me.txtSyuTitle)
        Me.pnlSyuTitle.Controls.Add(Me.Label47)
        Me.pnlSyuTitle.Location = New System.Drawing.Point(128, 24)
        Me.pnlSyuTitle.Name = "pnlSyuTitle"
        Me.pnlSyuTitle.Size = New System.Drawing.Size(408, 48)
        Me.pnlSyuTitle.TabIndex = 1
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label47.Location = New System.Drawing.Point(152, 25)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(56, 20)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "ﾌｫﾝﾄﾀｲﾌﾟ"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSyuTitleFont
        '
        Me.cmbSyuTitleFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyuTitleFont.FirstBrank = False
        Me.cmbSyuTitleFont.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbSyuTitleFont.FormattingEnabled = True
        Me.cmbSyuTitleFont.IntegralHeight = False
        Me.cmbSyuTitleFont.Location = New System.Drawing.Point(205, 25)
        Me.cmbSyuTitleFont.MoveType = ComControl.ComClassicComboBox.遷移タイプ.ＯＦＦ
        Me.cmbSyuTitleFont.Name = "cmbSyuTitleFont"
        Me.cmbSyuTitleFont.Size = New System.Drawing.Size(200, 20)
        Me.cmbSyuTitleFont.TabIndex = 2
        Me.cmbSyuTitleFont.Value = ""
        Me.cmbSyuTitleFont.ページ番号 = 4
        Me.cmbSyuTitleFont.図形プロパティ = "SyuBunsyo.TitleFontName"
        Me.cmbSyuTitleFont.図形名 = "修了証_タイトル"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label58.Location = New System.Drawing.Point(240, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 20)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "pt"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitleFontSize
        '
        Me.txtSyuTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSyuTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtSyuTitleFontSize.HighlightText = True
        Me.txtSyuTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuTitleFontSize.Location = New System.Drawing.Point(208, 0)
        Me.txtSyuTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSyuTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ＯＦＦ
        Me.txtSyuTitleFontSize.Name = "txtSyuTitleFontSize"
        Me.txtSyuTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin9.Enabled = False
        Me.txtSyuTitleFontSize.Spin = Spin9
        Me.txtSyuTitleFontSize.TabIndex = 1
        Me.txtSyuTitleFontSize.TagSave = True
        Me.txtSyuTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuTitleFontSize.ページ番号 = 4
        Me.txtSyuTitleFontSize.図形プロパティ = "SyuBunsyo.TitleFontSize"
        Me.txtSyuTitleFontSize.図形名 = "修了証_タイトル"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(152, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitle
        '
        Me.txtSyuTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSyuTitle.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtSyuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuTitle.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtSyuTitle.HighlightText = True
        Me.txtSyuTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuTitle.Location = New System.Drawing.Point(0, 0)
        Me.txtSyuTitle.MaxLength = 100
        Me.txtSyuTitle.MoveType = ComControl.ComEdit.遷移タイプ.ＯＦＦ
        Me.txtSyuTitle.Name = "txtSyuTitle"
        Me.txtSyuTitle.NoChangeBackColor = False
        Me.txtSyuTitle.ScrollBarControl = True
        Me.txtSyuTitle.ShowContextMenu = False
        Me.txtSyuTitle.Size = New System.Drawing.Size(144, 20)
        Me.txtSyuTitle.TabIndex = 0
        Me.txtSyuTitle.TagSave = True
        Me.txtSyuTitle.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtSyuTitle.WordWrap = False
        Me.txtSyuTitle.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        Me.txtSyuTitle.ページ番号 = 4
        Me.txtSyuTitle.図形プロパティ = "SyuBunsyo.Title"
        Me.txtSyuTitle.図形名 = "修了証_タイトル"
        '
        'chkSyuTitle
        '
        Me.chkSyuTitle.AutoSize = True
        Me.chkSyuTitle.Checked = True
        Me.chkSyuTitle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuTitle.Location = New System.Drawing.Point(16, 24)
        Me.chkSyuTitle.MoveType = ComControl.ComCheckBox.遷移タイプ.ＯＦＦ
        Me.chkSyuTitle.Name = "chkSyuTitle"
        Me.chkSyuTitle.Size = New System.Drawing.Size(82, 18)
        Me.chkSyuTitle.TabIndex = 0
        Me.chkSyuTitle.Text = "タイトル"
        Me.chkSyuTitle.UseVisualStyleBackColor = True
        Me.chkSyuTitle.ページ番号 = 4
        Me.chkSyuTitle.図形プロパティ = "SyuBunsyo.TitleUmu"
        Me.chkSyuTitle.図形名 = "修了証_タイトル"
        Me.chkSyuTitle.関連コントロール1 = Me.pnlSyuTitle
        '
        'F_HensyuSyu1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 374)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSyu1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSyu1"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "修了証の編集"
        Me.gpbHensyuSyu1.ResumeLayout(False)
        Me.gpbHensyuSyu1.PerformLayout()
        Me.pnlSyuWaku.ResumeLayout(False)
        Me.pnlSyuKocho.ResumeLayout(False)
        CType(Me.txtSyuKochoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuKochoTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuKochoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSyuSeiYMD.ResumeLayout(False)
        CType(Me.txtSyuSeiYMDFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSyuGako.ResumeLayout(False)
        CType(Me.txtSyuGakoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSyuJido.ResumeLayout(False)
        CType(Me.txtSyuJidoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuJidoTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuJidoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSyuBunsyo.ResumeLayout(False)
        CType(Me.txtSyuBunsyo4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuBunsyo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuBunsyoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuBunsyo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuBunsyo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSyuSyuryoYMD.ResumeLayout(False)
        CType(Me.txtSyuSyuryoYMDFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuSyuryoYMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSyuTitle.ResumeLayout(False)
        CType(Me.txtSyuTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSyu1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSyuFinPrint As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents pnlSyuWaku As System.Windows.Forms.Panel
    Friend WithEvents btnSyuTemplate As ComControl.ComButtonStandard
    Friend WithEvents chkSyuWaku As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlSyuKocho As System.Windows.Forms.Panel
    Friend WithEvents txtSyuKochoFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSyuKochoTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSyuKochoTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents chkSyuKocho As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlSyuSeiYMD As System.Windows.Forms.Panel
    Friend WithEvents txtSyuSeiYMDFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents chkSyuSeiYMD As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlSyuGako As System.Windows.Forms.Panel
    Friend WithEvents txtSyuGakoFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents chkSyuGako As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlSyuJido As System.Windows.Forms.Panel
    Friend WithEvents txtSyuJidoFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSyuJidoTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSyuJidoTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents chkSyuJido As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlSyuBunsyo As System.Windows.Forms.Panel
    Friend WithEvents txtSyuBunsyo4 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents txtSyuBunsyo3 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents txtSyuBunsyoFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSyuBunsyo2 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents txtSyuBunsyo1 As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents chkSyuBunsyo As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlSyuSyuryoYMD As System.Windows.Forms.Panel
    Friend WithEvents txtSyuSyuryoYMDFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSyuSyuryoYMD As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblGakFontSize1 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents chkSyuSyuryoYMD As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents pnlSyuTitle As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents cmbSyuTitleFont As PRJ_TsutiSakusei.TsutiFontCombo
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents chkSyuTitle As PRJ_TsutiSakusei.TsutiCheckBox
End Class
