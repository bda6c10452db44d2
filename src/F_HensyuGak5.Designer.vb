<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuGak5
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
        Me.gpbHensyuGak5 = New System.Windows.Forms.GroupBox()
        Me.lblGakGakki = New System.Windows.Forms.Label()
        Me.cmbGakGakki = New ComControl.ComClassicComboBox()
        Me.gpbGakHyoteiDankai = New System.Windows.Forms.GroupBox()
        Me.rdbGakHyoteiDankai2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakHyoteiDankai3 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakHyoteiDankai4 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakHyoteiDankai5 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.lblGakHyotei = New System.Windows.Forms.Label()
        Me.txtGakHyotei = New PRJ_TsutiSakusei.TsutiTextString()
        Me.lblGakHyoteiFontSize = New System.Windows.Forms.Label()
        Me.txtGakHyoteiFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.gpbGakHyoteiKigo = New System.Windows.Forms.GroupBox()
        Me.lblGakHyoteiKigo5 = New System.Windows.Forms.Label()
        Me.txtGakHyoteiKigo5 = New ComControl.ComEdit()
        Me.lblGakHyoteiKigo4 = New System.Windows.Forms.Label()
        Me.txtGakHyoteiKigo4 = New ComControl.ComEdit()
        Me.lblGakHyoteiKigo3 = New System.Windows.Forms.Label()
        Me.txtGakHyoteiKigo3 = New ComControl.ComEdit()
        Me.lblGakHyoteiKigo2 = New System.Windows.Forms.Label()
        Me.txtGakHyoteiKigo2 = New ComControl.ComEdit()
        Me.lblGakHyoteiKigo1 = New System.Windows.Forms.Label()
        Me.txtGakHyoteiKigo1 = New ComControl.ComEdit()
        Me.gpbGakBlankHyoki = New System.Windows.Forms.GroupBox()
        Me.rdbGakBlankHyoki1 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakBlankHyoki2 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.rdbGakBlankHyoki3 = New PRJ_TsutiSakusei.TsutiRadioButtonInt()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbHensyuGak5.SuspendLayout()
        Me.gpbGakHyoteiDankai.SuspendLayout()
        Me.gpbGakHyoteiKigo.SuspendLayout()
        Me.gpbGakBlankHyoki.SuspendLayout()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuGak5
        '
        Me.gpbHensyuGak5.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGakGakki, Me.cmbGakGakki, _
            Me.lblGakHyotei, Me.txtGakHyotei, Me.lblGakHyoteiFontSize, Me.txtGakHyoteiFontSize, Me.gpbGakHyoteiDankai, Me.gpbGakHyoteiKigo, Me.gpbGakBlankHyoki, Me.gpbSample, Me.btnClose})
        Me.gpbHensyuGak5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuGak5.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuGak5.Name = "gpbHensyuGak5"
        Me.gpbHensyuGak5.Size = New System.Drawing.Size(504, 456)
        Me.gpbHensyuGak5.TabStop = False
        Me.gpbHensyuGak5.Text = "項目別設定"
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
        'lblGakHyotei
        '
        Me.lblGakHyotei.Location = New System.Drawing.Point(8, 52)
        Me.lblGakHyotei.Name = "lblGakHyotei"
        Me.lblGakHyotei.Size = New System.Drawing.Size(56, 20)
        Me.lblGakHyotei.Text = "見出し"
        Me.lblGakHyotei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakHyotei
        '
        Me.txtGakHyotei.Location = New System.Drawing.Point(64, 52)
        Me.txtGakHyotei.MaxLength = 20
        Me.txtGakHyotei.Name = "txtGakHyotei"
        Me.txtGakHyotei.Size = New System.Drawing.Size(112, 20)
        Me.txtGakHyotei.TabIndex = 2
        Me.txtGakHyotei.ページ番号 = 2
        Me.txtGakHyotei.リアルタイム再描画 = False
        Me.txtGakHyotei.図形プロパティ = "GakusyuYosu.HeaderKihon.Hyotei"
        Me.txtGakHyotei.図形名 = "学習_学習のようす,学習_学習のようす評定"
        '
        'lblGakHyoteiFontSize
        '
        Me.lblGakHyoteiFontSize.Location = New System.Drawing.Point(184, 52)
        Me.lblGakHyoteiFontSize.Name = "lblGakHyoteiFontSize"
        Me.lblGakHyoteiFontSize.Size = New System.Drawing.Size(96, 20)
        Me.lblGakHyoteiFontSize.Text = "評定ｻｲｽﾞ(pt)"
        Me.lblGakHyoteiFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakHyoteiFontSize
        '
        Me.txtGakHyoteiFontSize.Location = New System.Drawing.Point(288, 52)
        Me.txtGakHyoteiFontSize.Name = "txtGakHyoteiFontSize"
        Me.txtGakHyoteiFontSize.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyoteiFontSize.TabIndex = 3
        Me.txtGakHyoteiFontSize.ページ番号 = 2
        Me.txtGakHyoteiFontSize.リアルタイム再描画 = False
        Me.txtGakHyoteiFontSize.図形プロパティ = "GakusyuYosu.DetailKihon.HyoteiFontSize"
        Me.txtGakHyoteiFontSize.図形名 = "学習_学習のようす,学習_学習のようす評定"
        '
        'gpbGakHyoteiDankai
        '
        Me.gpbGakHyoteiDankai.Controls.AddRange(New System.Windows.Forms.Control() {Me.rdbGakHyoteiDankai2, Me.rdbGakHyoteiDankai3, Me.rdbGakHyoteiDankai4, Me.rdbGakHyoteiDankai5})
        Me.gpbGakHyoteiDankai.Location = New System.Drawing.Point(8, 80)
        Me.gpbGakHyoteiDankai.Name = "gpbGakHyoteiDankai"
        Me.gpbGakHyoteiDankai.Size = New System.Drawing.Size(488, 48)
        Me.gpbGakHyoteiDankai.TabIndex = 4
        Me.gpbGakHyoteiDankai.TabStop = False
        Me.gpbGakHyoteiDankai.Text = "評定の段階(全学期)"
        '
        'rdbGakHyoteiDankai2
        '
        Me.rdbGakHyoteiDankai2.AutoSize = True
        Me.rdbGakHyoteiDankai2.Location = New System.Drawing.Point(8, 20)
        Me.rdbGakHyoteiDankai2.Name = "rdbGakHyoteiDankai2"
        Me.rdbGakHyoteiDankai2.Text = "２段階"
        Me.rdbGakHyoteiDankai2.TRUE値 = 2
        Me.rdbGakHyoteiDankai2.ページ番号 = 2
        Me.rdbGakHyoteiDankai2.リアルタイム再描画 = False
        Me.rdbGakHyoteiDankai2.図形プロパティ = "GakusyuYosu.HeaderKihon.HyoteiDankai"
        Me.rdbGakHyoteiDankai2.図形名 = "学習_学習のようす,学習_学習のようす評定"
        '
        'rdbGakHyoteiDankai3
        '
        Me.rdbGakHyoteiDankai3.AutoSize = True
        Me.rdbGakHyoteiDankai3.Location = New System.Drawing.Point(128, 20)
        Me.rdbGakHyoteiDankai3.Name = "rdbGakHyoteiDankai3"
        Me.rdbGakHyoteiDankai3.Text = "３段階"
        Me.rdbGakHyoteiDankai3.TRUE値 = 3
        Me.rdbGakHyoteiDankai3.ページ番号 = 2
        Me.rdbGakHyoteiDankai3.リアルタイム再描画 = False
        Me.rdbGakHyoteiDankai3.図形プロパティ = "GakusyuYosu.HeaderKihon.HyoteiDankai"
        Me.rdbGakHyoteiDankai3.図形名 = "学習_学習のようす,学習_学習のようす評定"
        '
        'rdbGakHyoteiDankai4
        '
        Me.rdbGakHyoteiDankai4.AutoSize = True
        Me.rdbGakHyoteiDankai4.Location = New System.Drawing.Point(248, 20)
        Me.rdbGakHyoteiDankai4.Name = "rdbGakHyoteiDankai4"
        Me.rdbGakHyoteiDankai4.Text = "４段階"
        Me.rdbGakHyoteiDankai4.TRUE値 = 4
        Me.rdbGakHyoteiDankai4.ページ番号 = 2
        Me.rdbGakHyoteiDankai4.リアルタイム再描画 = False
        Me.rdbGakHyoteiDankai4.図形プロパティ = "GakusyuYosu.HeaderKihon.HyoteiDankai"
        Me.rdbGakHyoteiDankai4.図形名 = "学習_学習のようす,学習_学習のようす評定"
        '
        'rdbGakHyoteiDankai5
        '
        Me.rdbGakHyoteiDankai5.AutoSize = True
        Me.rdbGakHyoteiDankai5.Location = New System.Drawing.Point(368, 20)
        Me.rdbGakHyoteiDankai5.Name = "rdbGakHyoteiDankai5"
        Me.rdbGakHyoteiDankai5.Text = "５段階"
        Me.rdbGakHyoteiDankai5.TRUE値 = 5
        Me.rdbGakHyoteiDankai5.ページ番号 = 2
        Me.rdbGakHyoteiDankai5.リアルタイム再描画 = False
        Me.rdbGakHyoteiDankai5.図形プロパティ = "GakusyuYosu.HeaderKihon.HyoteiDankai"
        Me.rdbGakHyoteiDankai5.図形名 = "学習_学習のようす,学習_学習のようす評定"
        '
        'gpbGakHyoteiKigo
        '
        Me.gpbGakHyoteiKigo.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGakHyoteiKigo5, Me.txtGakHyoteiKigo5, Me.lblGakHyoteiKigo4, Me.txtGakHyoteiKigo4, Me.lblGakHyoteiKigo3, Me.txtGakHyoteiKigo3, _
            Me.lblGakHyoteiKigo2, Me.txtGakHyoteiKigo2, Me.lblGakHyoteiKigo1, Me.txtGakHyoteiKigo1})
        Me.gpbGakHyoteiKigo.Location = New System.Drawing.Point(8, 136)
        Me.gpbGakHyoteiKigo.Name = "gpbGakHyoteiKigo"
        Me.gpbGakHyoteiKigo.Size = New System.Drawing.Size(488, 48)
        Me.gpbGakHyoteiKigo.TabIndex = 5
        Me.gpbGakHyoteiKigo.TabStop = False
        Me.gpbGakHyoteiKigo.Text = "評定の表示"
        '
        'lblGakHyoteiKigo5
        '
        Me.lblGakHyoteiKigo5.Location = New System.Drawing.Point(8, 20)
        Me.lblGakHyoteiKigo5.Name = "lblGakHyoteiKigo5"
        Me.lblGakHyoteiKigo5.Size = New System.Drawing.Size(32, 20)
        Me.lblGakHyoteiKigo5.Text = "５＝"
        Me.lblGakHyoteiKigo5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakHyoteiKigo5
        '
        Me.txtGakHyoteiKigo5.Location = New System.Drawing.Point(40, 20)
        Me.txtGakHyoteiKigo5.MaxLength = 2
        Me.txtGakHyoteiKigo5.Name = "txtGakHyoteiKigo5"
        Me.txtGakHyoteiKigo5.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyoteiKigo5.TabIndex = 0
        Me.txtGakHyoteiKigo5.Tag = "5"
        '
        'lblGakHyoteiKigo4
        '
        Me.lblGakHyoteiKigo4.Location = New System.Drawing.Point(104, 20)
        Me.lblGakHyoteiKigo4.Name = "lblGakHyoteiKigo4"
        Me.lblGakHyoteiKigo4.Size = New System.Drawing.Size(32, 20)
        Me.lblGakHyoteiKigo4.Text = "４＝"
        Me.lblGakHyoteiKigo4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakHyoteiKigo4
        '
        Me.txtGakHyoteiKigo4.Location = New System.Drawing.Point(136, 20)
        Me.txtGakHyoteiKigo4.MaxLength = 2
        Me.txtGakHyoteiKigo4.Name = "txtGakHyoteiKigo4"
        Me.txtGakHyoteiKigo4.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyoteiKigo4.TabIndex = 1
        Me.txtGakHyoteiKigo4.Tag = "4"
        '
        'lblGakHyoteiKigo3
        '
        Me.lblGakHyoteiKigo3.Location = New System.Drawing.Point(200, 20)
        Me.lblGakHyoteiKigo3.Name = "lblGakHyoteiKigo3"
        Me.lblGakHyoteiKigo3.Size = New System.Drawing.Size(32, 20)
        Me.lblGakHyoteiKigo3.Text = "３＝"
        Me.lblGakHyoteiKigo3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakHyoteiKigo3
        '
        Me.txtGakHyoteiKigo3.Location = New System.Drawing.Point(232, 20)
        Me.txtGakHyoteiKigo3.MaxLength = 2
        Me.txtGakHyoteiKigo3.Name = "txtGakHyoteiKigo3"
        Me.txtGakHyoteiKigo3.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyoteiKigo3.TabIndex = 2
        Me.txtGakHyoteiKigo3.Tag = "3"
        '
        'lblGakHyoteiKigo2
        '
        Me.lblGakHyoteiKigo2.Location = New System.Drawing.Point(296, 20)
        Me.lblGakHyoteiKigo2.Name = "lblGakHyoteiKigo2"
        Me.lblGakHyoteiKigo2.Size = New System.Drawing.Size(32, 20)
        Me.lblGakHyoteiKigo2.Text = "２＝"
        Me.lblGakHyoteiKigo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakHyoteiKigo2
        '
        Me.txtGakHyoteiKigo2.Location = New System.Drawing.Point(328, 20)
        Me.txtGakHyoteiKigo2.MaxLength = 2
        Me.txtGakHyoteiKigo2.Name = "txtGakHyoteiKigo2"
        Me.txtGakHyoteiKigo2.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyoteiKigo2.TabIndex = 3
        Me.txtGakHyoteiKigo2.Tag = "2"
        '
        'lblGakHyoteiKigo1
        '
        Me.lblGakHyoteiKigo1.Location = New System.Drawing.Point(392, 20)
        Me.lblGakHyoteiKigo1.Name = "lblGakHyoteiKigo1"
        Me.lblGakHyoteiKigo1.Size = New System.Drawing.Size(32, 20)
        Me.lblGakHyoteiKigo1.Text = "１＝"
        Me.lblGakHyoteiKigo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakHyoteiKigo1
        '
        Me.txtGakHyoteiKigo1.Location = New System.Drawing.Point(424, 20)
        Me.txtGakHyoteiKigo1.MaxLength = 2
        Me.txtGakHyoteiKigo1.Name = "txtGakHyoteiKigo1"
        Me.txtGakHyoteiKigo1.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyoteiKigo1.TabIndex = 4
        Me.txtGakHyoteiKigo1.Tag = "1"
        '
        'gpbGakBlankHyoki
        '
        Me.gpbGakBlankHyoki.Controls.AddRange(New System.Windows.Forms.Control() {Me.rdbGakBlankHyoki1, Me.rdbGakBlankHyoki2, Me.rdbGakBlankHyoki3})
        Me.gpbGakBlankHyoki.Location = New System.Drawing.Point(8, 192)
        Me.gpbGakBlankHyoki.Name = "gpbGakBlankHyoki"
        Me.gpbGakBlankHyoki.Size = New System.Drawing.Size(488, 48)
        Me.gpbGakBlankHyoki.TabIndex = 6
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
        Me.rdbGakBlankHyoki1.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyoteiKigo"
        Me.rdbGakBlankHyoki1.図形名 = "学習_学習のようす,学習_学習のようす評定"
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
        Me.rdbGakBlankHyoki2.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyoteiKigo"
        Me.rdbGakBlankHyoki2.図形名 = "学習_学習のようす,学習_学習のようす評定"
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
        Me.rdbGakBlankHyoki3.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyoteiKigo"
        Me.rdbGakBlankHyoki3.図形名 = "学習_学習のようす,学習_学習のようす評定"
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 248)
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
        Me.btnClose.Location = New System.Drawing.Point(400, 424)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'F_HensyuGak5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 472)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuGak5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "F_HensyuGak5"
        Me.ShowInTaskbar = False
        Me.Text = "学習のようす(評定)の編集"
        Me.gpbHensyuGak5.ResumeLayout(False)
        Me.gpbHensyuGak5.PerformLayout()
        Me.gpbGakHyoteiDankai.ResumeLayout(False)
        Me.gpbGakHyoteiDankai.PerformLayout()
        Me.gpbGakHyoteiKigo.ResumeLayout(False)
        Me.gpbGakHyoteiKigo.PerformLayout()
        Me.gpbGakBlankHyoki.ResumeLayout(False)
        Me.gpbGakBlankHyoki.PerformLayout()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuGak5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakGakki As System.Windows.Forms.Label
    Friend WithEvents cmbGakGakki As ComControl.ComClassicComboBox
    Friend WithEvents gpbGakHyoteiDankai As System.Windows.Forms.GroupBox
    Friend WithEvents rdbGakHyoteiDankai2 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbGakHyoteiDankai3 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbGakHyoteiDankai4 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents rdbGakHyoteiDankai5 As PRJ_TsutiSakusei.TsutiRadioButtonInt
    Friend WithEvents lblGakHyotei As System.Windows.Forms.Label
    Friend WithEvents txtGakHyotei As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblGakHyoteiFontSize As System.Windows.Forms.Label
    Friend WithEvents txtGakHyoteiFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents gpbGakHyoteiKigo As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakHyoteiKigo5 As System.Windows.Forms.Label
    Friend WithEvents txtGakHyoteiKigo5 As ComControl.ComEdit
    Friend WithEvents lblGakHyoteiKigo4 As System.Windows.Forms.Label
    Friend WithEvents txtGakHyoteiKigo4 As ComControl.ComEdit
    Friend WithEvents lblGakHyoteiKigo3 As System.Windows.Forms.Label
    Friend WithEvents txtGakHyoteiKigo3 As ComControl.ComEdit
    Friend WithEvents lblGakHyoteiKigo2 As System.Windows.Forms.Label
    Friend WithEvents txtGakHyoteiKigo2 As ComControl.ComEdit
    Friend WithEvents lblGakHyoteiKigo1 As System.Windows.Forms.Label
    Friend WithEvents txtGakHyoteiKigo1 As ComControl.ComEdit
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
