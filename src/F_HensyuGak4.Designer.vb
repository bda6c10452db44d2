<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuGak4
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
        Me.gpbHensyuGak4 = New System.Windows.Forms.GroupBox()
        Me.lblGakGakki = New System.Windows.Forms.Label()
        Me.cmbGakGakki = New ComControl.ComClassicComboBox()
        Me.lblGakRetsuSu = New System.Windows.Forms.Label()
        Me.cmbGakRetsuSu = New ComControl.ComClassicComboBox()
        Me.lblGakHyokaFontSize = New System.Windows.Forms.Label()
        Me.txtGakHyokaFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.gpbGakHyokaText = New System.Windows.Forms.GroupBox()
        Me.lblGakText5 = New System.Windows.Forms.Label()
        Me.txtGakText5 = New ComControl.ComEdit()
        Me.lblGakText4 = New System.Windows.Forms.Label()
        Me.txtGakText4 = New ComControl.ComEdit()
        Me.lblGakText3 = New System.Windows.Forms.Label()
        Me.txtGakText3 = New ComControl.ComEdit()
        Me.lblGakText2 = New System.Windows.Forms.Label()
        Me.txtGakText2 = New ComControl.ComEdit()
        Me.lblGakText1 = New System.Windows.Forms.Label()
        Me.txtGakText1 = New ComControl.ComEdit()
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
        Me.gpbHensyuGak4.SuspendLayout()
        Me.gpbGakHyokaText.SuspendLayout()
        Me.gpbGakBlankHyoki.SuspendLayout()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbHensyuGak4
        '
        Me.gpbHensyuGak4.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGakGakki, Me.cmbGakGakki, Me.lblGakRetsuSu, Me.cmbGakRetsuSu, _
            Me.lblGakHyokaFontSize, Me.txtGakHyokaFontSize, Me.gpbGakHyokaText, Me.gpbGakBlankHyoki, Me.gpbSample, Me.btnClose})
        Me.gpbHensyuGak4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuGak4.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuGak4.Name = "gpbHensyuGak4"
        Me.gpbHensyuGak4.Size = New System.Drawing.Size(504, 456)
        Me.gpbHensyuGak4.TabStop = False
        Me.gpbHensyuGak4.Text = "項目別設定"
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
        'lblGakRetsuSu
        '
        Me.lblGakRetsuSu.Location = New System.Drawing.Point(184, 24)
        Me.lblGakRetsuSu.Name = "lblGakRetsuSu"
        Me.lblGakRetsuSu.Size = New System.Drawing.Size(48, 20)
        Me.lblGakRetsuSu.Text = "列数"
        Me.lblGakRetsuSu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbGakRetsuSu
        '
        Me.cmbGakRetsuSu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakRetsuSu.Items.AddRange(New Object() {"２列", "３列", "４列", "５列"})
        Me.cmbGakRetsuSu.Location = New System.Drawing.Point(240, 24)
        Me.cmbGakRetsuSu.Name = "cmbGakRetsuSu"
        Me.cmbGakRetsuSu.Size = New System.Drawing.Size(96, 21)
        Me.cmbGakRetsuSu.TabIndex = 1
        '
        'lblGakHyokaFontSize
        '
        Me.lblGakHyokaFontSize.Location = New System.Drawing.Point(8, 52)
        Me.lblGakHyokaFontSize.Name = "lblGakHyokaFontSize"
        Me.lblGakHyokaFontSize.Size = New System.Drawing.Size(96, 20)
        Me.lblGakHyokaFontSize.Text = "ことばｻｲｽﾞ(pt)"
        Me.lblGakHyokaFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGakHyokaFontSize
        '
        Me.txtGakHyokaFontSize.Location = New System.Drawing.Point(112, 52)
        Me.txtGakHyokaFontSize.Name = "txtGakHyokaFontSize"
        Me.txtGakHyokaFontSize.Size = New System.Drawing.Size(40, 20)
        Me.txtGakHyokaFontSize.TabIndex = 3
        Me.txtGakHyokaFontSize.ページ番号 = 2
        Me.txtGakHyokaFontSize.リアルタイム再描画 = False
        Me.txtGakHyokaFontSize.図形プロパティ = "GakusyuYosu.HeaderKihon.HyokaFontSize"
        Me.txtGakHyokaFontSize.図形名 = "学習_学習のようす,学習_学習のようす評価"
        '
        'gpbGakHyokaText
        '
        Me.gpbGakHyokaText.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblGakText5, Me.txtGakText5, Me.lblGakText4, Me.txtGakText4, Me.lblGakText3, Me.txtGakText3, _
            Me.lblGakText2, Me.txtGakText2, Me.lblGakText1, Me.txtGakText1, Me.rdbGakRetsu2Type1, Me.rdbGakRetsu2Type2})
        Me.gpbGakHyokaText.Location = New System.Drawing.Point(8, 80)
        Me.gpbGakHyokaText.Name = "gpbGakHyokaText"
        Me.gpbGakHyokaText.Size = New System.Drawing.Size(488, 104)
        Me.gpbGakHyokaText.TabIndex = 4
        Me.gpbGakHyokaText.TabStop = False
        Me.gpbGakHyokaText.Text = "評価のことば(列の見出し)"
        '
        'lblGakText5
        '
        Me.lblGakText5.Location = New System.Drawing.Point(8, 20)
        Me.lblGakText5.Name = "lblGakText5"
        Me.lblGakText5.Size = New System.Drawing.Size(56, 20)
        Me.lblGakText5.Text = "１列目"
        Me.lblGakText5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakText5
        '
        Me.txtGakText5.Location = New System.Drawing.Point(64, 20)
        Me.txtGakText5.MaxLength = 10
        Me.txtGakText5.Name = "txtGakText5"
        Me.txtGakText5.Size = New System.Drawing.Size(88, 20)
        Me.txtGakText5.TabIndex = 0
        Me.txtGakText5.Tag = "5"
        '
        'lblGakText4
        '
        Me.lblGakText4.Location = New System.Drawing.Point(160, 20)
        Me.lblGakText4.Name = "lblGakText4"
        Me.lblGakText4.Size = New System.Drawing.Size(56, 20)
        Me.lblGakText4.Text = "２列目"
        Me.lblGakText4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakText4
        '
        Me.txtGakText4.Location = New System.Drawing.Point(216, 20)
        Me.txtGakText4.MaxLength = 10
        Me.txtGakText4.Name = "txtGakText4"
        Me.txtGakText4.Size = New System.Drawing.Size(88, 20)
        Me.txtGakText4.TabIndex = 1
        Me.txtGakText4.Tag = "4"
        '
        'lblGakText3
        '
        Me.lblGakText3.Location = New System.Drawing.Point(312, 20)
        Me.lblGakText3.Name = "lblGakText3"
        Me.lblGakText3.Size = New System.Drawing.Size(56, 20)
        Me.lblGakText3.Text = "３列目"
        Me.lblGakText3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakText3
        '
        Me.txtGakText3.Location = New System.Drawing.Point(368, 20)
        Me.txtGakText3.MaxLength = 10
        Me.txtGakText3.Name = "txtGakText3"
        Me.txtGakText3.Size = New System.Drawing.Size(88, 20)
        Me.txtGakText3.TabIndex = 2
        Me.txtGakText3.Tag = "3"
        '
        'lblGakText2
        '
        Me.lblGakText2.Location = New System.Drawing.Point(8, 48)
        Me.lblGakText2.Name = "lblGakText2"
        Me.lblGakText2.Size = New System.Drawing.Size(56, 20)
        Me.lblGakText2.Text = "４列目"
        Me.lblGakText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakText2
        '
        Me.txtGakText2.Location = New System.Drawing.Point(64, 48)
        Me.txtGakText2.MaxLength = 10
        Me.txtGakText2.Name = "txtGakText2"
        Me.txtGakText2.Size = New System.Drawing.Size(88, 20)
        Me.txtGakText2.TabIndex = 3
        Me.txtGakText2.Tag = "2"
        '
        'lblGakText1
        '
        Me.lblGakText1.Location = New System.Drawing.Point(160, 48)
        Me.lblGakText1.Name = "lblGakText1"
        Me.lblGakText1.Size = New System.Drawing.Size(56, 20)
        Me.lblGakText1.Text = "５列目"
        Me.lblGakText1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGakText1
        '
        Me.txtGakText1.Location = New System.Drawing.Point(216, 48)
        Me.txtGakText1.MaxLength = 10
        Me.txtGakText1.Name = "txtGakText1"
        Me.txtGakText1.Size = New System.Drawing.Size(88, 20)
        Me.txtGakText1.TabIndex = 4
        Me.txtGakText1.Tag = "1"
        '
        'rdbGakRetsu2Type1
        '
        Me.rdbGakRetsu2Type1.AutoSize = True
        Me.rdbGakRetsu2Type1.Location = New System.Drawing.Point(8, 76)
        Me.rdbGakRetsu2Type1.Name = "rdbGakRetsu2Type1"
        Me.rdbGakRetsu2Type1.TabIndex = 5
        Me.rdbGakRetsu2Type1.Text = "Ａ／ＢとＣ"
        '
        'rdbGakRetsu2Type2
        '
        Me.rdbGakRetsu2Type2.AutoSize = True
        Me.rdbGakRetsu2Type2.Location = New System.Drawing.Point(136, 76)
        Me.rdbGakRetsu2Type2.Name = "rdbGakRetsu2Type2"
        Me.rdbGakRetsu2Type2.TabIndex = 6
        Me.rdbGakRetsu2Type2.Text = "ＡとＢ／Ｃ"
        '
        'gpbGakBlankHyoki
        '
        Me.gpbGakBlankHyoki.Controls.AddRange(New System.Windows.Forms.Control() {Me.rdbGakBlankHyoki1, Me.rdbGakBlankHyoki2, Me.rdbGakBlankHyoki3})
        Me.gpbGakBlankHyoki.Location = New System.Drawing.Point(8, 192)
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
        Me.rdbGakBlankHyoki1.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyokaText"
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
        Me.rdbGakBlankHyoki2.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyokaText"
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
        Me.rdbGakBlankHyoki3.図形プロパティ = "GakusyuYosu.HeaderKihon.BlankHyoki_HyokaText"
        Me.rdbGakBlankHyoki3.図形名 = "学習_学習のようす,学習_学習のようす評価"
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
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'F_HensyuGak4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 472)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuGak4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "F_HensyuGak4"
        Me.ShowInTaskbar = False
        Me.Text = "学習のようす(評価のことば)の編集"
        Me.gpbHensyuGak4.ResumeLayout(False)
        Me.gpbHensyuGak4.PerformLayout()
        Me.gpbGakHyokaText.ResumeLayout(False)
        Me.gpbGakHyokaText.PerformLayout()
        Me.gpbGakBlankHyoki.ResumeLayout(False)
        Me.gpbGakBlankHyoki.PerformLayout()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuGak4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakGakki As System.Windows.Forms.Label
    Friend WithEvents cmbGakGakki As ComControl.ComClassicComboBox
    Friend WithEvents lblGakRetsuSu As System.Windows.Forms.Label
    Friend WithEvents cmbGakRetsuSu As ComControl.ComClassicComboBox
    Friend WithEvents lblGakHyokaFontSize As System.Windows.Forms.Label
    Friend WithEvents txtGakHyokaFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents gpbGakHyokaText As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakText5 As System.Windows.Forms.Label
    Friend WithEvents txtGakText5 As ComControl.ComEdit
    Friend WithEvents lblGakText4 As System.Windows.Forms.Label
    Friend WithEvents txtGakText4 As ComControl.ComEdit
    Friend WithEvents lblGakText3 As System.Windows.Forms.Label
    Friend WithEvents txtGakText3 As ComControl.ComEdit
    Friend WithEvents lblGakText2 As System.Windows.Forms.Label
    Friend WithEvents txtGakText2 As ComControl.ComEdit
    Friend WithEvents lblGakText1 As System.Windows.Forms.Label
    Friend WithEvents txtGakText1 As ComControl.ComEdit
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
