<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuGak3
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
        Me.gpbHensyuGak3 = New System.Windows.Forms.GroupBox()
        Me.lblGakGakki = New System.Windows.Forms.Label()
        Me.cmbGakGakki = New ComControl.ComClassicComboBox()
        Me.lblGakDankai = New System.Windows.Forms.Label()
        Me.cmbGakDankai = New ComControl.ComClassicComboBox()
        Me.lblGakHyoka = New System.Windows.Forms.Label()
        Me.txtGakHyoka = New PRJ_TsutiSakusei.TsutiTextString()
        Me.lblGakHyokaFontSize = New System.Windows.Forms.Label()
        Me.txtGakHyokaFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.gpbGakHyokaKigo = New System.Windows.Forms.GroupBox()
        Me.lblGakKigo5 = New System.Windows.Forms.Label()
        Me.txtGakKigo5 = New ComControl.ComEdit()
        Me.lblGakKigo4 = New System.Windows.Forms.Label()
        Me.txtGakKigo4 = New ComControl.ComEdit()
        Me.lblGakKigo3 = New System.Windows.Forms.Label()
        Me.txtGakKigo3 = New ComControl.ComEdit()
        Me.lblGakKigo2 = New System.Windows.Forms.Label()
        Me.txtGakKigo2 = New ComControl.ComEdit()
        Me.lblGakKigo1 = New System.Windows.Forms.Label()
        Me.txtGakKigo1 = New ComControl.ComEdit()
        Me.rdbGakRetsu2Type1 = New ComControl.ComRadioButton()
        Me.rdbGakRetsu2Type2 = New ComControl.ComRadioButton()
        Me.gpbGakBlankHyoki = New System.Windows.Forms.GroupBox()
        Me.rdbGakBlankHyoki1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakBlankHyoki2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakBlankHyoki3 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbHensyuGak3.SuspendLayout()
        Me.gpbGakHyokaKigo.SuspendLayout()
        Me.gpbGakBlankHyoki.SuspendLayout()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuGak3
        '
        Me.gpbHensyuGak3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGakGakki, Me.cmbGakGakki, Me.lblGakDankai, Me.cmbGakDankai, _
            Me.lblGakHyoka, Me.txtGakHyoka, Me.lblGakHyokaFontSize, Me.txtGakHyokaFontSize, Me.gpbGakHyokaKigo, Me.gpbGakBlankHyoki, Me.gpbSample, Me.btnClose})
        Me.gpbHensyuGak3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuGak3.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuGak3.Name = "gpbHensyuGak3"
        Me.gpbHensyuGak3.Size = New System.Drawing.Size(504, 432)
        Me.gpbHensyuGak3.TabStop = False
        Me.gpbHensyuGak3.Text = "項目別設定"
        '
        'lblGakGakki
        '
        Me.lblGakGakki.Location = New System.Drawing.Point(8, 24)
        Me.lblGakGakki.Name = "lblGakGakki"
        Me.lblGakGakki.Size = New System.Drawing.Size(48, 20)
        Me.lblGakGakki.Text = "学期"
        Me.lblGakGakki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbGakGakki
        '
        Me.cmbGakGakki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakGakki.Location = New System.Drawing.Point(64, 24)
        Me.cmbGakGakki.Name = "cmbGakGakki"
        Me.cmbGakGakki.Size = New System.Drawing.Size(96, 21)
        Me.cmbGakGakki.TabIndex = 0
        '
        'lblGakDankai
        '
        Me.lblGakDankai.Location = New System.Drawing.Point(184, 24)
        Me.lblGakDankai.Name = "lblGakDankai"
        Me.lblGakDankai.Size = New System.Drawing.Size(48, 20)
        Me.lblGakDankai.Text = "段階"
        Me.lblGakDankai.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbGakDankai
        '
        Me.cmbGakDankai.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakDankai.Items.AddRange(New Object() {"２段階", "３段階", "４段階", "５段階"})
        Me.cmbGakDankai.Location = New System.Drawing.Point(240, 24)
        Me.cmbGakDankai.Name = "cmbGakDankai"
        Me.cmbGakDankai.Size = New System.Drawing.Size(96, 21)
        Me.cmbGakDankai.TabIndex = 1
        '
        'lblGakHyoka
        '
        Me.lblGakHyoka.Location = New System.Drawing.Point(8, 52)
        Me.lblGakHyoka.Name = "lblGakHyoka"
        Me.lblGakHyoka.Size = New System.Drawing.Size(56, 20)
        Me.lblGakHyoka.Text = "見出し"
        Me.lblGakHyoka.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakHyoka
        '
        Me.txtGakHyoka.Location = New System.Drawing.Point(64, 52)
        Me.txtGakHyoka.MaxLength = 20
        Me.txtGakHyoka.Name = "txtGakHyoka"
        Me.txtGakHyoka.Size = New System.Drawing.Size(112, 20)
        Me.txtGakHyoka.TabIndex = 2
        Me.txtGakHyoka.ページ番号 = 2
        Me.txtGakHyoka.リアルタイム再描画 = False
        Me.txtGakHyoka.図形プロパティ = "GakusyuYosu.HeaderKihon.Hyoka"
        Me.txtGakHyoka.図形名 = "学習_学習のようす,学習_学習のようす評価"
        '
        'lblGakHyokaFontSize
        '
        Me.lblGakHyokaFontSize.Location = New System.Drawing.Point(184, 52)
        Me.lblGakHyokaFontSize.Name = "lblGakHyokaFontSize"
        Me.lblGakHyokaFontSize.Size = New System.Drawing.Size(96, 20)
        Me.lblGakHyokaFontSize.Text = "記号ｻｲｽﾞ(pt)"
        Me.lblGakHyokaFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakHyokaFontSize
        '
        Me.txtGakHyokaFontSize.Location = New System.Drawing.Point(288, 52)
        Me.txtGakHyokaFontSize.Name = "txtGakHyokaFontSize"
        Me.txtGakHyokaFontSize.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyokaFontSize.TabIndex = 3
        Me.txtGakHyokaFontSize.ページ番号 = 2
        Me.txtGakHyokaFontSize.リアルタイム再描画 = False
        Me.txtGakHyokaFontSize.図形プロパティ = "GakusyuYosu.DetailKihon.HyokaFontSize"
        Me.txtGakHyokaFontSize.図形名 = "学習_学習のようす,学習_学習のようす評価"
        '
        'gpbGakHyokaKigo
        '
        Me.gpbGakHyokaKigo.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGakKigo5, Me.txtGakKigo5, Me.lblGakKigo4, Me.txtGakKigo4, Me.lblGakKigo3, Me.txtGakKigo3, _
            Me.lblGakKigo2, Me.txtGakKigo2, Me.lblGakKigo1, Me.txtGakKigo1, Me.rdbGakRetsu2Type1, Me.rdbGakRetsu2Type2})
        Me.gpbGakHyokaKigo.Location = New System.Drawing.Point(8, 80)
        Me.gpbGakHyokaKigo.Name = "gpbGakHyokaKigo"
        Me.gpbGakHyokaKigo.Size = New System.Drawing.Size(488, 80)
        Me.gpbGakHyokaKigo.TabIndex = 4
        Me.gpbGakHyokaKigo.TabStop = False
        Me.gpbGakHyokaKigo.Text = "評価の記号"
        '
        'lblGakKigo5
        '
        Me.lblGakKigo5.Location = New System.Drawing.Point(8, 20)
        Me.lblGakKigo5.Name = "lblGakKigo5"
        Me.lblGakKigo5.Size = New System.Drawing.Size(32, 20)
        Me.lblGakKigo5.Text = "Ａ＝"
        Me.lblGakKigo5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakKigo5
        '
        Me.txtGakKigo5.Location = New System.Drawing.Point(40, 20)
        Me.txtGakKigo5.MaxLength = 2
        Me.txtGakKigo5.Name = "txtGakKigo5"
        Me.txtGakKigo5.Size = New System.Drawing.Size(40, 20)
        Me.txtGakKigo5.TabIndex = 0
        Me.txtGakKigo5.Tag = "5"
        '
        'lblGakKigo4
        '
        Me.lblGakKigo4.Location = New System.Drawing.Point(104, 20)
        Me.lblGakKigo4.Name = "lblGakKigo4"
        Me.lblGakKigo4.Size = New System.Drawing.Size(32, 20)
        Me.lblGakKigo4.Text = "Ｂ＝"
        Me.lblGakKigo4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakKigo4
        '
        Me.txtGakKigo4.Location = New System.Drawing.Point(136, 20)
        Me.txtGakKigo4.MaxLength = 2
        Me.txtGakKigo4.Name = "txtGakKigo4"
        Me.txtGakKigo4.Size = New System.Drawing.Size(40, 20)
        Me.txtGakKigo4.TabIndex = 1
        Me.txtGakKigo4.Tag = "4"
        '
        'lblGakKigo3
        '
        Me.lblGakKigo3.Location = New System.Drawing.Point(200, 20)
        Me.lblGakKigo3.Name = "lblGakKigo3"
        Me.lblGakKigo3.Size = New System.Drawing.Size(32, 20)
        Me.lblGakKigo3.Text = "Ｃ＝"
        Me.lblGakKigo3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakKigo3
        '
        Me.txtGakKigo3.Location = New System.Drawing.Point(232, 20)
        Me.txtGakKigo3.MaxLength = 2
        Me.txtGakKigo3.Name = "txtGakKigo3"
        Me.txtGakKigo3.Size = New System.Drawing.Size(40, 20)
        Me.txtGakKigo3.TabIndex = 2
        Me.txtGakKigo3.Tag = "3"
        '
        'lblGakKigo2
        '
        Me.lblGakKigo2.Location = New System.Drawing.Point(296, 20)
        Me.lblGakKigo2.Name = "lblGakKigo2"
        Me.lblGakKigo2.Size = New System.Drawing.Size(32, 20)
        Me.lblGakKigo2.Text = "Ｄ＝"
        Me.lblGakKigo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakKigo2
        '
        Me.txtGakKigo2.Location = New System.Drawing.Point(328, 20)
        Me.txtGakKigo2.MaxLength = 2
        Me.txtGakKigo2.Name = "txtGakKigo2"
        Me.txtGakKigo2.Size = New System.Drawing.Size(40, 20)
        Me.txtGakKigo2.TabIndex = 3
        Me.txtGakKigo2.Tag = "2"
        '
        'lblGakKigo1
        '
        Me.lblGakKigo1.Location = New System.Drawing.Point(392, 20)
        Me.lblGakKigo1.Name = "lblGakKigo1"
        Me.lblGakKigo1.Size = New System.Drawing.Size(32, 20)
        Me.lblGakKigo1.Text = "Ｅ＝"
        Me.lblGakKigo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakKigo1
        '
        Me.txtGakKigo1.Location = New System.Drawing.Point(424, 20)
        Me.txtGakKigo1.MaxLength = 2
        Me.txtGakKigo1.Name = "txtGakKigo1"
        Me.txtGakKigo1.Size = New System.Drawing.Size(40, 20)
        Me.txtGakKigo1.TabIndex = 4
        Me.txtGakKigo1.Tag = "1"
        '
        'rdbGakRetsu2Type1
        '
        Me.rdbGakRetsu2Type1.AutoSize = True
        Me.rdbGakRetsu2Type1.Location = New System.Drawing.Point(8, 52)
        Me.rdbGakRetsu2Type1.Name = "rdbGakRetsu2Type1"
        Me.rdbGakRetsu2Type1.TabIndex = 5
        Me.rdbGakRetsu2Type1.Text = "Ａ／ＢとＣ"
        '
        'rdbGakRetsu2Type2
        '
        Me.rdbGakRetsu2Type2.AutoSize = True
        Me.rdbGakRetsu2Type2.Location = New System.Drawing.Point(136, 52)
        Me.rdbGakRetsu2Type2.Name = "rdbGakRetsu2Type2"
        Me.rdbGakRetsu2Type2.TabIndex = 6
        Me.rdbGakRetsu2Type2.Text = "ＡとＢ／Ｃ"
        '
        'gpbGakBlankHyoki
        '
        Me.gpbGakBlankHyoki.Controls.AddRange(New System.Windows.Forms.Control() {Me.rdbGakBlankHyoki1, Me.rdbGakBlankHyoki2, Me.rdbGakBlankHyoki3})
        Me.gpbGakBlankHyoki.Location = New System.Drawing.Point(8, 168)
        Me.gpbGakBlankHyoki.Name = "gpbGakBlankHyoki"
        Me.gpbGakBlankHyoki.Size = New System.Drawing.Size(488, 48)
        Me.gpbGakBlankHyoki.TabIndex = 5
        Me.gpbGakBlankHyoki.TabStop = False
        Me.gpbGakBlankHyoki.Text = "未入力の設定"
        '
        'rdbGakBlankHyoki1
        '
        Me.rdbGakBlankHyoki1.AutoSize = True
        Me.rdbGakBlankHyoki1.Location = New System.Drawing.Point(8, 20)
        Me.rdbGakBlankHyoki1.Name = "rdbGakBlankHyoki1"
        Me.rdbGakBlankHyoki1.Text = "空欄"
        Me.rdbGakBlankHyoki1.TRUE値 = 2
        Me.rdbGakBlankHyoki1.ページ番号 = 2
        Me.rdbGakBlankHyoki1.リアルタイム再描画 = False
        Me.rdbGakBlankHyoki1.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyokaKigo"
        Me.rdbGakBlankHyoki1.図形名 = "学習_学習のようす,学習_学習のようす評価"
        '
        'rdbGakBlankHyoki2
        '
        Me.rdbGakBlankHyoki2.AutoSize = True
        Me.rdbGakBlankHyoki2.Location = New System.Drawing.Point(136, 20)
        Me.rdbGakBlankHyoki2.Name = "rdbGakBlankHyoki2"
        Me.rdbGakBlankHyoki2.Text = "／(斜線)"
        Me.rdbGakBlankHyoki2.TRUE値 = 3
        Me.rdbGakBlankHyoki2.ページ番号 = 2
        Me.rdbGakBlankHyoki2.リアルタイム再描画 = False
        Me.rdbGakBlankHyoki2.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyokaKigo"
        Me.rdbGakBlankHyoki2.図形名 = "学習_学習のようす,学習_学習のようす評価"
        '
        'rdbGakBlankHyoki3
        '
        Me.rdbGakBlankHyoki3.AutoSize = True
        Me.rdbGakBlankHyoki3.Location = New System.Drawing.Point(264, 20)
        Me.rdbGakBlankHyoki3.Name = "rdbGakBlankHyoki3"
        Me.rdbGakBlankHyoki3.Text = "－(ハイフン)"
        Me.rdbGakBlankHyoki3.TRUE値 = 4
        Me.rdbGakBlankHyoki3.ページ番号 = 2
        Me.rdbGakBlankHyoki3.リアルタイム再描画 = False
        Me.rdbGakBlankHyoki3.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyokaKigo"
        Me.rdbGakBlankHyoki3.図形名 = "学習_学習のようす,学習_学習のようす評価"
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 224)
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
        Me.pnlPreview.Rate = 2
        Me.pnlPreview.Size = New System.Drawing.Size(448, 120)
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Location = New System.Drawing.Point(400, 400)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'F_HensyuGak3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 448)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuGak3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "F_HensyuGak3"
        Me.ShowInTaskbar = False
        Me.Text = "学習のようす(評価の記号)の編集"
        Me.gpbHensyuGak3.ResumeLayout(False)
        Me.gpbHensyuGak3.PerformLayout()
        Me.gpbGakHyokaKigo.ResumeLayout(False)
        Me.gpbGakHyokaKigo.PerformLayout()
        Me.gpbGakBlankHyoki.ResumeLayout(False)
        Me.gpbGakBlankHyoki.PerformLayout()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuGak3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakGakki As System.Windows.Forms.Label
    Friend WithEvents cmbGakGakki As ComControl.ComClassicComboBox
    Friend WithEvents lblGakDankai As System.Windows.Forms.Label
    Friend WithEvents cmbGakDankai As ComControl.ComClassicComboBox
    Friend WithEvents lblGakHyoka As System.Windows.Forms.Label
    Friend WithEvents txtGakHyoka As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblGakHyokaFontSize As System.Windows.Forms.Label
    Friend WithEvents txtGakHyokaFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents gpbGakHyokaKigo As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakKigo5 As System.Windows.Forms.Label
    Friend WithEvents txtGakKigo5 As ComControl.ComEdit
    Friend WithEvents lblGakKigo4 As System.Windows.Forms.Label
    Friend WithEvents txtGakKigo4 As ComControl.ComEdit
    Friend WithEvents lblGakKigo3 As System.Windows.Forms.Label
    Friend WithEvents txtGakKigo3 As ComControl.ComEdit
    Friend WithEvents lblGakKigo2 As System.Windows.Forms.Label
    Friend WithEvents txtGakKigo2 As ComControl.ComEdit
    Friend WithEvents lblGakKigo1 As System.Windows.Forms.Label
    Friend WithEvents txtGakKigo1 As ComControl.ComEdit
    Friend WithEvents rdbGakRetsu2Type1 As ComControl.ComRadioButton
    Friend WithEvents rdbGakRetsu2Type2 As ComControl.ComRadioButton
    Friend WithEvents gpbGakBlankHyoki As System.Windows.Forms.GroupBox
    Friend WithEvents rdbGakBlankHyoki1 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbGakBlankHyoki2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbGakBlankHyoki3 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
End Class
