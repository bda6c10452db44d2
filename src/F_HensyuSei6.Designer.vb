<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSei6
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
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim Spin5 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSei6))
        Me.gpbHensyuSei6 = New System.Windows.Forms.GroupBox()
        Me.lblSeiGakkiNow = New System.Windows.Forms.Label()
        Me.txtSeiFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.chkSeiSumHyoji = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.lblSeiFontSize1 = New System.Windows.Forms.Label()
        Me.chkSeiGakkiNow = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.txtSeiTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.txtSeiTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.lblSeiFontSize = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.gpbHensyuSei6.SuspendLayout()
        CType(Me.txtSeiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuSei6
        '
        Me.gpbHensyuSei6.Controls.Add(Me.lblSeiGakkiNow)
        Me.gpbHensyuSei6.Controls.Add(Me.txtSeiFontSize)
        Me.gpbHensyuSei6.Controls.Add(Me.chkSeiSumHyoji)
        Me.gpbHensyuSei6.Controls.Add(Me.lblSeiFontSize1)
        Me.gpbHensyuSei6.Controls.Add(Me.chkSeiGakkiNow)
        Me.gpbHensyuSei6.Controls.Add(Me.txtSeiTitleFontSize)
        Me.gpbHensyuSei6.Controls.Add(Me.txtSeiTitle)
        Me.gpbHensyuSei6.Controls.Add(Me.lblSeiFontSize)
        Me.gpbHensyuSei6.Controls.Add(Me.Label10)
        Me.gpbHensyuSei6.Controls.Add(Me.Label14)
        Me.gpbHensyuSei6.Controls.Add(Me.Label12)
        Me.gpbHensyuSei6.Controls.Add(Me.btnClose)
        Me.gpbHensyuSei6.Controls.Add(Me.gpbSample)
        Me.gpbHensyuSei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSei6.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSei6.Name = "gpbHensyuSei6"
        Me.gpbHensyuSei6.Size = New System.Drawing.Size(504, 352)
        Me.gpbHensyuSei6.TabIndex = 0
        Me.gpbHensyuSei6.TabStop = False
        Me.gpbHensyuSei6.Text = "項目別設定"
        '
        'lblSeiGakkiNow
        '
        Me.lblSeiGakkiNow.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSeiGakkiNow.Location = New System.Drawing.Point(8, 280)
        Me.lblSeiGakkiNow.Name = "lblSeiGakkiNow"
        Me.lblSeiGakkiNow.Size = New System.Drawing.Size(480, 32)
        Me.lblSeiGakkiNow.TabIndex = 10
        Me.lblSeiGakkiNow.Text = "※１学期時は１学期のみ、２学期時は１・２学期、３学期には全学期表示されます。"
        Me.lblSeiGakkiNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSeiFontSize
        '
        Me.txtSeiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiFontSize.HighlightText = True
        Me.txtSeiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiFontSize.Location = New System.Drawing.Point(200, 48)
        Me.txtSeiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ウィンドウ位置による
        Me.txtSeiFontSize.Name = "txtSeiFontSize"
        Me.txtSeiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtSeiFontSize.Spin = Spin4
        Me.txtSeiFontSize.TabIndex = 2
        Me.txtSeiFontSize.TagSave = True
        Me.txtSeiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiFontSize.ページ番号 = 3
        Me.txtSeiFontSize.リアルタイム再描画 = False
        Me.txtSeiFontSize.図形プロパティ = "DokusyoSatsusu.FontSize"
        Me.txtSeiFontSize.図形名 = "生活_読書冊数"
        '
        'chkSeiSumHyoji
        '
        Me.chkSeiSumHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiSumHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiSumHyoji.Location = New System.Drawing.Point(250, 256)
        Me.chkSeiSumHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.ウィンドウ位置による
        Me.chkSeiSumHyoji.Name = "chkSeiSumHyoji"
        Me.chkSeiSumHyoji.Size = New System.Drawing.Size(192, 20)
        Me.chkSeiSumHyoji.TabIndex = 5
        Me.chkSeiSumHyoji.Text = "合計を表示する。"
        Me.chkSeiSumHyoji.UseVisualStyleBackColor = True
        Me.chkSeiSumHyoji.ページ番号 = 3
        Me.chkSeiSumHyoji.リアルタイム再描画 = False
        Me.chkSeiSumHyoji.図形プロパティ = "DokusyoSatsusu.SumHyoji"
        Me.chkSeiSumHyoji.図形名 = "生活_読書冊数"
        '
        'lblSeiFontSize1
        '
        Me.lblSeiFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize1.Location = New System.Drawing.Point(232, 48)
        Me.lblSeiFontSize1.Name = "lblSeiFontSize1"
        Me.lblSeiFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblSeiFontSize1.TabIndex = 5
        Me.lblSeiFontSize1.Text = "pt"
        Me.lblSeiFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSeiGakkiNow
        '
        Me.chkSeiGakkiNow.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeiGakkiNow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeiGakkiNow.Location = New System.Drawing.Point(8, 256)
        Me.chkSeiGakkiNow.MoveType = ComControl.ComCheckBox.遷移タイプ.ウィンドウ位置による
        Me.chkSeiGakkiNow.Name = "chkSeiGakkiNow"
        Me.chkSeiGakkiNow.Size = New System.Drawing.Size(192, 20)
        Me.chkSeiGakkiNow.TabIndex = 4
        Me.chkSeiGakkiNow.Text = "該当学期まで表示する。"
        Me.chkSeiGakkiNow.UseVisualStyleBackColor = True
        Me.chkSeiGakkiNow.ページ番号 = 3
        Me.chkSeiGakkiNow.リアルタイム再描画 = False
        Me.chkSeiGakkiNow.図形プロパティ = "DokusyoSatsusu.GakkiNowFlg"
        Me.chkSeiGakkiNow.図形名 = "生活_読書冊数"
        '
        'txtSeiTitleFontSize
        '
        Me.txtSeiTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtSeiTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.Auto)
        Me.txtSeiTitleFontSize.HighlightText = True
        Me.txtSeiTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeiTitleFontSize.Location = New System.Drawing.Point(72, 48)
        Me.txtSeiTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtSeiTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.ウィンドウ位置による
        Me.txtSeiTitleFontSize.Name = "txtSeiTitleFontSize"
        Me.txtSeiTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSeiTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin5.Enabled = False
        Me.txtSeiTitleFontSize.Spin = Spin5
        Me.txtSeiTitleFontSize.TabIndex = 1
        Me.txtSeiTitleFontSize.TagSave = True
        Me.txtSeiTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSeiTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Both
        Me.txtSeiTitleFontSize.ページ番号 = 3
        Me.txtSeiTitleFontSize.リアルタイム再描画 = False
        Me.txtSeiTitleFontSize.図形プロパティ = "DokusyoSatsusu.TitleFontSize"
        Me.txtSeiTitleFontSize.図形名 = "生活_読書冊数"
        '
        'txtSeiTitle
        '
        Me.txtSeiTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSeiTitle.HighlightText = True
        Me.txtSeiTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiTitle.Location = New System.Drawing.Point(72, 24)
        Me.txtSeiTitle.MaxLength = 100
        Me.txtSeiTitle.MoveType = ComControl.ComEdit.遷移タイプ.ウィンドウ位置による
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.NoChangeBackColor = False
        Me.txtSeiTitle.ScrollBarControl = True
        Me.txtSeiTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSeiTitle.TabIndex = 0
        Me.txtSeiTitle.TagSave = True
        Me.txtSeiTitle.ページ番号 = 3
        Me.txtSeiTitle.リアルタイム再描画 = False
        Me.txtSeiTitle.図形プロパティ = "DokusyoSatsusu.Title"
        Me.txtSeiTitle.図形名 = "生活_読書冊数"
        '
        'lblSeiFontSize
        '
        Me.lblSeiFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiFontSize.Location = New System.Drawing.Point(136, 48)
        Me.lblSeiFontSize.Name = "lblSeiFontSize"
        Me.lblSeiFontSize.Size = New System.Drawing.Size(64, 22)
        Me.lblSeiFontSize.TabIndex = 3
        Me.lblSeiFontSize.Text = "内容ﾌｫﾝﾄ"
        Me.lblSeiFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "ﾀｲﾄﾙ名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 20)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(104, 48)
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
        Me.btnClose.Location = New System.Drawing.Point(400, 320)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 72)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 176)
        Me.gpbSample.TabIndex = 3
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
        'F_HensyuSei6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 374)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSei6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSei6"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "読書冊数の編集"
        Me.gpbHensyuSei6.ResumeLayout(False)
        CType(Me.txtSeiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSei6 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents txtSeiTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents txtSeiTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkSeiGakkiNow As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents txtSeiFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents lblSeiFontSize1 As System.Windows.Forms.Label
    Friend WithEvents lblSeiFontSize As System.Windows.Forms.Label
    Friend WithEvents chkSeiSumHyoji As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents lblSeiGakkiNow As System.Windows.Forms.Label
End Class
