<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_WizardStep3
    Inherits ComControl.ComForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_WizardStep3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.pnlClassNum = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rdbPaper3 = New ComControl.ComRadioButton()
        Me.rdbPaper2 = New ComControl.ComRadioButton()
        Me.rdbPaper1 = New ComControl.ComRadioButton()
        Me.btnNext = New ComControl.ComButtonStandard()
        Me.btnBack = New ComControl.ComButtonStandard()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.PnlA4_4 = New System.Windows.Forms.Panel()
        Me.PnlA4_4_4 = New System.Windows.Forms.Panel()
        Me.pnlPA4_4_4 = New System.Windows.Forms.Panel()
        Me.PnlA4_4_3 = New System.Windows.Forms.Panel()
        Me.pnlPA4_4_3 = New System.Windows.Forms.Panel()
        Me.PnlA4_4_2 = New System.Windows.Forms.Panel()
        Me.pnlPA4_4_2 = New System.Windows.Forms.Panel()
        Me.PnlA4_4_1 = New System.Windows.Forms.Panel()
        Me.pnlPA4_4_1 = New System.Windows.Forms.Panel()
        Me.PnlBgA4_4_4 = New System.Windows.Forms.Panel()
        Me.PnlBgA4_4_3 = New System.Windows.Forms.Panel()
        Me.PnlBgA4_4_2 = New System.Windows.Forms.Panel()
        Me.PnlBgA4_4_1 = New System.Windows.Forms.Panel()
        Me.PnlA4_3 = New System.Windows.Forms.Panel()
        Me.PnlA4_3_4 = New System.Windows.Forms.Panel()
        Me.pnlPA4_3_3 = New System.Windows.Forms.Panel()
        Me.lblA4_3_4 = New System.Windows.Forms.Label()
        Me.PnlA4_3_2 = New System.Windows.Forms.Panel()
        Me.pnlPA4_3_2 = New System.Windows.Forms.Panel()
        Me.lblA4_3_3 = New System.Windows.Forms.Label()
        Me.lblA4_3_2 = New System.Windows.Forms.Label()
        Me.PnlA4_3_1 = New System.Windows.Forms.Panel()
        Me.pnlPA4_3_1 = New System.Windows.Forms.Panel()
        Me.lblA4_3_1 = New System.Windows.Forms.Label()
        Me.PnlBgA4_3_1 = New System.Windows.Forms.Panel()
        Me.PnlBgA4_3_3 = New System.Windows.Forms.Panel()
        Me.PnlBgA4_3_2 = New System.Windows.Forms.Panel()
        Me.PnlA3_1 = New System.Windows.Forms.Panel()
        Me.PnlA3_1_1 = New System.Windows.Forms.Panel()
        Me.pnlPA3_1_1 = New System.Windows.Forms.Panel()
        Me.lblA3_1_3 = New System.Windows.Forms.Label()
        Me.lblA3_1_2 = New System.Windows.Forms.Label()
        Me.lblA3_1_1 = New System.Windows.Forms.Label()
        Me.PnlBgA3_1_1 = New System.Windows.Forms.Panel()
        Me.pnlClassNum.SuspendLayout()
        Me.PnlA4_4.SuspendLayout()
        Me.PnlA4_4_4.SuspendLayout()
        Me.PnlA4_4_3.SuspendLayout()
        Me.PnlA4_4_2.SuspendLayout()
        Me.PnlA4_4_1.SuspendLayout()
        Me.PnlA4_3.SuspendLayout()
        Me.PnlA4_3_4.SuspendLayout()
        Me.PnlA4_3_2.SuspendLayout()
        Me.PnlA4_3_1.SuspendLayout()
        Me.PnlA3_1.SuspendLayout()
        Me.PnlA3_1_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(16, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(449, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "作成する書式の用紙サイズ（構成）を選択して、[次へ]をクリックしてください。"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(0, 384)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(640, 2)
        Me.Label5.TabIndex = 16
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(520, 400)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "終了"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'pnlClassNum
        '
        Me.pnlClassNum.Controls.Add(Me.Label6)
        Me.pnlClassNum.Controls.Add(Me.Label4)
        Me.pnlClassNum.Controls.Add(Me.Label3)
        Me.pnlClassNum.Controls.Add(Me.Label2)
        Me.pnlClassNum.Controls.Add(Me.rdbPaper3)
        Me.pnlClassNum.Controls.Add(Me.rdbPaper2)
        Me.pnlClassNum.Controls.Add(Me.rdbPaper1)
        Me.pnlClassNum.Location = New System.Drawing.Point(18, 118)
        Me.pnlClassNum.Name = "pnlClassNum"
        Me.pnlClassNum.Size = New System.Drawing.Size(600, 105)
        Me.pnlClassNum.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(156, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(377, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "…「表紙」「学習のようす」「生活のようす」を１枚で構成します。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(156, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(425, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "…「表紙」「学習のようす・生活のようす」「修了証」の３枚で構成します。"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(180, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(317, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "（Ａ３見開き印刷の場合はこちらを選択してください。）"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(156, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(437, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "…「表紙」「学習のようす」「生活のようす」「修了証」の４枚で構成します。"
        '
        'rdbPaper3
        '
        Me.rdbPaper3.AutoSize = True
        Me.rdbPaper3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbPaper3.Location = New System.Drawing.Point(20, 82)
        Me.rdbPaper3.Name = "rdbPaper3"
        Me.rdbPaper3.Size = New System.Drawing.Size(113, 16)
        Me.rdbPaper3.TabIndex = 2
        Me.rdbPaper3.Text = "Ａ３ [１枚形式]"
        Me.rdbPaper3.UseVisualStyleBackColor = True
        '
        'rdbPaper2
        '
        Me.rdbPaper2.AutoSize = True
        Me.rdbPaper2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbPaper2.Location = New System.Drawing.Point(20, 60)
        Me.rdbPaper2.Name = "rdbPaper2"
        Me.rdbPaper2.Size = New System.Drawing.Size(113, 16)
        Me.rdbPaper2.TabIndex = 1
        Me.rdbPaper2.Text = "Ａ４ [３枚形式]"
        Me.rdbPaper2.UseVisualStyleBackColor = True
        '
        'rdbPaper1
        '
        Me.rdbPaper1.AutoSize = True
        Me.rdbPaper1.Checked = True
        Me.rdbPaper1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbPaper1.Location = New System.Drawing.Point(20, 10)
        Me.rdbPaper1.Name = "rdbPaper1"
        Me.rdbPaper1.Size = New System.Drawing.Size(113, 16)
        Me.rdbPaper1.TabIndex = 0
        Me.rdbPaper1.TabStop = True
        Me.rdbPaper1.Text = "Ａ４ [４枚形式]"
        Me.rdbPaper1.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(416, 400)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(88, 24)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "次へ(&N) >"
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.Control
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(312, 400)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(88, 24)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "< 戻る(&B)"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'lblHead
        '
        Me.lblHead.BackColor = System.Drawing.Color.White
        Me.lblHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHead.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.Image = CType(resources.GetObject("lblHead.Image"), System.Drawing.Image)
        Me.lblHead.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblHead.Location = New System.Drawing.Point(0, 0)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(630, 80)
        Me.lblHead.TabIndex = 83
        Me.lblHead.Text = "ひまわり先生XXXX 通知表作成ウィザード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STEP3 用紙サイズ[形式]の選択"
        Me.lblHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlA4_4
        '
        Me.PnlA4_4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PnlA4_4.Controls.Add(Me.PnlA4_4_4)
        Me.PnlA4_4.Controls.Add(Me.PnlA4_4_3)
        Me.PnlA4_4.Controls.Add(Me.PnlA4_4_2)
        Me.PnlA4_4.Controls.Add(Me.PnlA4_4_1)
        Me.PnlA4_4.Controls.Add(Me.PnlBgA4_4_4)
        Me.PnlA4_4.Controls.Add(Me.PnlBgA4_4_3)
        Me.PnlA4_4.Controls.Add(Me.PnlBgA4_4_2)
        Me.PnlA4_4.Controls.Add(Me.PnlBgA4_4_1)
        Me.PnlA4_4.Location = New System.Drawing.Point(16, 224)
        Me.PnlA4_4.Name = "PnlA4_4"
        Me.PnlA4_4.Size = New System.Drawing.Size(576, 152)
        Me.PnlA4_4.TabIndex = 84
        '
        'PnlA4_4_4
        '
        Me.PnlA4_4_4.BackColor = System.Drawing.Color.White
        Me.PnlA4_4_4.Controls.Add(Me.pnlPA4_4_4)
        Me.PnlA4_4_4.Location = New System.Drawing.Point(440, 8)
        Me.PnlA4_4_4.Name = "PnlA4_4_4"
        Me.PnlA4_4_4.Size = New System.Drawing.Size(104, 136)
        Me.PnlA4_4_4.TabIndex = 8
        '
        'pnlPA4_4_4
        '
        Me.pnlPA4_4_4.BackColor = System.Drawing.Color.White
        Me.pnlPA4_4_4.BackgroundImage = My.Resources.Resources.修了証
        Me.pnlPA4_4_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA4_4_4.Location = New System.Drawing.Point(8, 8)
        Me.pnlPA4_4_4.Name = "pnlPA4_4_4"
        Me.pnlPA4_4_4.Size = New System.Drawing.Size(88, 120)
        Me.pnlPA4_4_4.TabIndex = 6
        '
        'PnlA4_4_3
        '
        Me.PnlA4_4_3.BackColor = System.Drawing.Color.White
        Me.PnlA4_4_3.Controls.Add(Me.pnlPA4_4_3)
        Me.PnlA4_4_3.Location = New System.Drawing.Point(304, 8)
        Me.PnlA4_4_3.Name = "PnlA4_4_3"
        Me.PnlA4_4_3.Size = New System.Drawing.Size(104, 136)
        Me.PnlA4_4_3.TabIndex = 7
        '
        'pnlPA4_4_3
        '
        Me.pnlPA4_4_3.BackColor = System.Drawing.Color.White
        Me.pnlPA4_4_3.BackgroundImage = My.Resources.Resources.生活
        Me.pnlPA4_4_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA4_4_3.Location = New System.Drawing.Point(8, 8)
        Me.pnlPA4_4_3.Name = "pnlPA4_4_3"
        Me.pnlPA4_4_3.Size = New System.Drawing.Size(88, 120)
        Me.pnlPA4_4_3.TabIndex = 6
        '
        'PnlA4_4_2
        '
        Me.PnlA4_4_2.BackColor = System.Drawing.Color.White
        Me.PnlA4_4_2.Controls.Add(Me.pnlPA4_4_2)
        Me.PnlA4_4_2.Location = New System.Drawing.Point(168, 8)
        Me.PnlA4_4_2.Name = "PnlA4_4_2"
        Me.PnlA4_4_2.Size = New System.Drawing.Size(104, 136)
        Me.PnlA4_4_2.TabIndex = 6
        '
        'pnlPA4_4_2
        '
        Me.pnlPA4_4_2.BackColor = System.Drawing.Color.White
        Me.pnlPA4_4_2.BackgroundImage = My.Resources.Resources.学習
        Me.pnlPA4_4_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA4_4_2.Location = New System.Drawing.Point(8, 8)
        Me.pnlPA4_4_2.Name = "pnlPA4_4_2"
        Me.pnlPA4_4_2.Size = New System.Drawing.Size(88, 120)
        Me.pnlPA4_4_2.TabIndex = 6
        '
        'PnlA4_4_1
        '
        Me.PnlA4_4_1.BackColor = System.Drawing.Color.White
        Me.PnlA4_4_1.Controls.Add(Me.pnlPA4_4_1)
        Me.PnlA4_4_1.Location = New System.Drawing.Point(32, 8)
        Me.PnlA4_4_1.Name = "PnlA4_4_1"
        Me.PnlA4_4_1.Size = New System.Drawing.Size(104, 136)
        Me.PnlA4_4_1.TabIndex = 0
        '
        'pnlPA4_4_1
        '
        Me.pnlPA4_4_1.BackColor = System.Drawing.Color.White
        Me.pnlPA4_4_1.BackgroundImage = My.Resources.Resources.表紙
        Me.pnlPA4_4_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA4_4_1.Location = New System.Drawing.Point(8, 8)
        Me.pnlPA4_4_1.Name = "pnlPA4_4_1"
        Me.pnlPA4_4_1.Size = New System.Drawing.Size(88, 120)
        Me.pnlPA4_4_1.TabIndex = 5
        '
        'PnlBgA4_4_4
        '
        Me.PnlBgA4_4_4.BackColor = System.Drawing.Color.Black
        Me.PnlBgA4_4_4.Location = New System.Drawing.Point(444, 12)
        Me.PnlBgA4_4_4.Name = "PnlBgA4_4_4"
        Me.PnlBgA4_4_4.Size = New System.Drawing.Size(104, 136)
        Me.PnlBgA4_4_4.TabIndex = 12
        '
        'PnlBgA4_4_3
        '
        Me.PnlBgA4_4_3.BackColor = System.Drawing.Color.Black
        Me.PnlBgA4_4_3.Location = New System.Drawing.Point(308, 12)
        Me.PnlBgA4_4_3.Name = "PnlBgA4_4_3"
        Me.PnlBgA4_4_3.Size = New System.Drawing.Size(104, 136)
        Me.PnlBgA4_4_3.TabIndex = 11
        '
        'PnlBgA4_4_2
        '
        Me.PnlBgA4_4_2.BackColor = System.Drawing.Color.Black
        Me.PnlBgA4_4_2.Location = New System.Drawing.Point(172, 12)
        Me.PnlBgA4_4_2.Name = "PnlBgA4_4_2"
        Me.PnlBgA4_4_2.Size = New System.Drawing.Size(104, 136)
        Me.PnlBgA4_4_2.TabIndex = 10
        '
        'PnlBgA4_4_1
        '
        Me.PnlBgA4_4_1.BackColor = System.Drawing.Color.Black
        Me.PnlBgA4_4_1.Location = New System.Drawing.Point(36, 12)
        Me.PnlBgA4_4_1.Name = "PnlBgA4_4_1"
        Me.PnlBgA4_4_1.Size = New System.Drawing.Size(104, 136)
        Me.PnlBgA4_4_1.TabIndex = 9
        '
        'PnlA4_3
        '
        Me.PnlA4_3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PnlA4_3.Controls.Add(Me.PnlA4_3_4)
        Me.PnlA4_3.Controls.Add(Me.PnlA4_3_2)
        Me.PnlA4_3.Controls.Add(Me.PnlA4_3_1)
        Me.PnlA4_3.Controls.Add(Me.PnlBgA4_3_1)
        Me.PnlA4_3.Controls.Add(Me.PnlBgA4_3_3)
        Me.PnlA4_3.Controls.Add(Me.PnlBgA4_3_2)
        Me.PnlA4_3.Location = New System.Drawing.Point(16, 224)
        Me.PnlA4_3.Name = "PnlA4_3"
        Me.PnlA4_3.Size = New System.Drawing.Size(576, 152)
        Me.PnlA4_3.TabIndex = 96
        '
        'PnlA4_3_4
        '
        Me.PnlA4_3_4.BackColor = System.Drawing.Color.White
        Me.PnlA4_3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlA4_3_4.Controls.Add(Me.pnlPA4_3_3)
        Me.PnlA4_3_4.Controls.Add(Me.lblA4_3_4)
        Me.PnlA4_3_4.Location = New System.Drawing.Point(440, 8)
        Me.PnlA4_3_4.Name = "PnlA4_3_4"
        Me.PnlA4_3_4.Size = New System.Drawing.Size(104, 136)
        Me.PnlA4_3_4.TabIndex = 3
        '
        'pnlPA4_3_3
        '
        Me.pnlPA4_3_3.BackColor = System.Drawing.Color.White
        Me.pnlPA4_3_3.BackgroundImage = My.Resources.Resources.修了証
        Me.pnlPA4_3_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA4_3_3.Location = New System.Drawing.Point(7, 8)
        Me.pnlPA4_3_3.Name = "pnlPA4_3_3"
        Me.pnlPA4_3_3.Size = New System.Drawing.Size(88, 120)
        Me.pnlPA4_3_3.TabIndex = 9
        '
        'lblA4_3_4
        '
        Me.lblA4_3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA4_3_4.Location = New System.Drawing.Point(7, 48)
        Me.lblA4_3_4.Name = "lblA4_3_4"
        Me.lblA4_3_4.Size = New System.Drawing.Size(88, 32)
        Me.lblA4_3_4.TabIndex = 0
        Me.lblA4_3_4.Text = "修了証"
        Me.lblA4_3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlA4_3_2
        '
        Me.PnlA4_3_2.BackColor = System.Drawing.Color.White
        Me.PnlA4_3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlA4_3_2.Controls.Add(Me.pnlPA4_3_2)
        Me.PnlA4_3_2.Controls.Add(Me.lblA4_3_3)
        Me.PnlA4_3_2.Controls.Add(Me.lblA4_3_2)
        Me.PnlA4_3_2.Location = New System.Drawing.Point(236, 8)
        Me.PnlA4_3_2.Name = "PnlA4_3_2"
        Me.PnlA4_3_2.Size = New System.Drawing.Size(104, 136)
        Me.PnlA4_3_2.TabIndex = 1
        '
        'pnlPA4_3_2
        '
        Me.pnlPA4_3_2.BackColor = System.Drawing.Color.White
        Me.pnlPA4_3_2.BackgroundImage = My.Resources.Resources.学習_生活
        Me.pnlPA4_3_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA4_3_2.Location = New System.Drawing.Point(7, 8)
        Me.pnlPA4_3_2.Name = "pnlPA4_3_2"
        Me.pnlPA4_3_2.Size = New System.Drawing.Size(88, 120)
        Me.pnlPA4_3_2.TabIndex = 10
        '
        'lblA4_3_3
        '
        Me.lblA4_3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA4_3_3.Location = New System.Drawing.Point(7, 80)
        Me.lblA4_3_3.Name = "lblA4_3_3"
        Me.lblA4_3_3.Size = New System.Drawing.Size(88, 32)
        Me.lblA4_3_3.TabIndex = 1
        Me.lblA4_3_3.Text = "生活のようす"
        Me.lblA4_3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA4_3_2
        '
        Me.lblA4_3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA4_3_2.Location = New System.Drawing.Point(7, 24)
        Me.lblA4_3_2.Name = "lblA4_3_2"
        Me.lblA4_3_2.Size = New System.Drawing.Size(88, 32)
        Me.lblA4_3_2.TabIndex = 1
        Me.lblA4_3_2.Text = "学習のようす"
        Me.lblA4_3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlA4_3_1
        '
        Me.PnlA4_3_1.BackColor = System.Drawing.Color.White
        Me.PnlA4_3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlA4_3_1.Controls.Add(Me.pnlPA4_3_1)
        Me.PnlA4_3_1.Controls.Add(Me.lblA4_3_1)
        Me.PnlA4_3_1.Location = New System.Drawing.Point(32, 8)
        Me.PnlA4_3_1.Name = "PnlA4_3_1"
        Me.PnlA4_3_1.Size = New System.Drawing.Size(104, 136)
        Me.PnlA4_3_1.TabIndex = 0
        '
        'pnlPA4_3_1
        '
        Me.pnlPA4_3_1.BackColor = System.Drawing.Color.White
        Me.pnlPA4_3_1.BackgroundImage = My.Resources.Resources.表紙
        Me.pnlPA4_3_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA4_3_1.Location = New System.Drawing.Point(7, 8)
        Me.pnlPA4_3_1.Name = "pnlPA4_3_1"
        Me.pnlPA4_3_1.Size = New System.Drawing.Size(88, 120)
        Me.pnlPA4_3_1.TabIndex = 8
        '
        'lblA4_3_1
        '
        Me.lblA4_3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA4_3_1.Location = New System.Drawing.Point(7, 48)
        Me.lblA4_3_1.Name = "lblA4_3_1"
        Me.lblA4_3_1.Size = New System.Drawing.Size(88, 32)
        Me.lblA4_3_1.TabIndex = 1
        Me.lblA4_3_1.Text = "表紙"
        Me.lblA4_3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlBgA4_3_1
        '
        Me.PnlBgA4_3_1.BackColor = System.Drawing.Color.Black
        Me.PnlBgA4_3_1.Location = New System.Drawing.Point(36, 12)
        Me.PnlBgA4_3_1.Name = "PnlBgA4_3_1"
        Me.PnlBgA4_3_1.Size = New System.Drawing.Size(104, 136)
        Me.PnlBgA4_3_1.TabIndex = 5
        '
        'PnlBgA4_3_3
        '
        Me.PnlBgA4_3_3.BackColor = System.Drawing.Color.Black
        Me.PnlBgA4_3_3.Location = New System.Drawing.Point(444, 12)
        Me.PnlBgA4_3_3.Name = "PnlBgA4_3_3"
        Me.PnlBgA4_3_3.Size = New System.Drawing.Size(104, 136)
        Me.PnlBgA4_3_3.TabIndex = 7
        '
        'PnlBgA4_3_2
        '
        Me.PnlBgA4_3_2.BackColor = System.Drawing.Color.Black
        Me.PnlBgA4_3_2.Location = New System.Drawing.Point(240, 12)
        Me.PnlBgA4_3_2.Name = "PnlBgA4_3_2"
        Me.PnlBgA4_3_2.Size = New System.Drawing.Size(104, 136)
        Me.PnlBgA4_3_2.TabIndex = 6
        '
        'PnlA3_1
        '
        Me.PnlA3_1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PnlA3_1.Controls.Add(Me.PnlA3_1_1)
        Me.PnlA3_1.Controls.Add(Me.PnlBgA3_1_1)
        Me.PnlA3_1.Location = New System.Drawing.Point(16, 224)
        Me.PnlA3_1.Name = "PnlA3_1"
        Me.PnlA3_1.Size = New System.Drawing.Size(576, 152)
        Me.PnlA3_1.TabIndex = 97
        '
        'PnlA3_1_1
        '
        Me.PnlA3_1_1.BackColor = System.Drawing.Color.White
        Me.PnlA3_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlA3_1_1.Controls.Add(Me.pnlPA3_1_1)
        Me.PnlA3_1_1.Controls.Add(Me.lblA3_1_3)
        Me.PnlA3_1_1.Controls.Add(Me.lblA3_1_2)
        Me.PnlA3_1_1.Controls.Add(Me.lblA3_1_1)
        Me.PnlA3_1_1.Location = New System.Drawing.Point(184, 8)
        Me.PnlA3_1_1.Name = "PnlA3_1_1"
        Me.PnlA3_1_1.Size = New System.Drawing.Size(208, 136)
        Me.PnlA3_1_1.TabIndex = 3
        '
        'pnlPA3_1_1
        '
        Me.pnlPA3_1_1.BackColor = System.Drawing.Color.White
        Me.pnlPA3_1_1.BackgroundImage = My.Resources.Resources.Ａ３
        Me.pnlPA3_1_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlPA3_1_1.Location = New System.Drawing.Point(7, 8)
        Me.pnlPA3_1_1.Name = "pnlPA3_1_1"
        Me.pnlPA3_1_1.Size = New System.Drawing.Size(192, 120)
        Me.pnlPA3_1_1.TabIndex = 9
        '
        'lblA3_1_3
        '
        Me.lblA3_1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA3_1_3.Location = New System.Drawing.Point(151, 32)
        Me.lblA3_1_3.Name = "lblA3_1_3"
        Me.lblA3_1_3.Size = New System.Drawing.Size(48, 64)
        Me.lblA3_1_3.TabIndex = 4
        Me.lblA3_1_3.Text = "生活のようす"
        Me.lblA3_1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA3_1_2
        '
        Me.lblA3_1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA3_1_2.Location = New System.Drawing.Point(79, 32)
        Me.lblA3_1_2.Name = "lblA3_1_2"
        Me.lblA3_1_2.Size = New System.Drawing.Size(48, 64)
        Me.lblA3_1_2.TabIndex = 3
        Me.lblA3_1_2.Text = "学習のようす"
        Me.lblA3_1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA3_1_1
        '
        Me.lblA3_1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblA3_1_1.Location = New System.Drawing.Point(7, 32)
        Me.lblA3_1_1.Name = "lblA3_1_1"
        Me.lblA3_1_1.Size = New System.Drawing.Size(48, 64)
        Me.lblA3_1_1.TabIndex = 2
        Me.lblA3_1_1.Text = "表紙"
        Me.lblA3_1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlBgA3_1_1
        '
        Me.PnlBgA3_1_1.BackColor = System.Drawing.Color.Black
        Me.PnlBgA3_1_1.Location = New System.Drawing.Point(188, 12)
        Me.PnlBgA3_1_1.Name = "PnlBgA3_1_1"
        Me.PnlBgA3_1_1.Size = New System.Drawing.Size(208, 136)
        Me.PnlBgA3_1_1.TabIndex = 6
        '
        'F_WizardStep3
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(630, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlA4_4)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.pnlClassNum)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PnlA4_3)
        Me.Controls.Add(Me.PnlA3_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_WizardStep3"
        Me.Tag = ""
        Me.Text = "通知表作成ウィザード"
        Me.pnlClassNum.ResumeLayout(False)
        Me.pnlClassNum.PerformLayout()
        Me.PnlA4_4.ResumeLayout(False)
        Me.PnlA4_4_4.ResumeLayout(False)
        Me.PnlA4_4_3.ResumeLayout(False)
        Me.PnlA4_4_2.ResumeLayout(False)
        Me.PnlA4_4_1.ResumeLayout(False)
        Me.PnlA4_3.ResumeLayout(False)
        Me.PnlA4_3_4.ResumeLayout(False)
        Me.PnlA4_3_2.ResumeLayout(False)
        Me.PnlA4_3_1.ResumeLayout(False)
        Me.PnlA3_1.ResumeLayout(False)
        Me.PnlA3_1_1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents pnlClassNum As System.Windows.Forms.Panel
    Friend WithEvents rdbPaper3 As ComControl.ComRadioButton
    Friend WithEvents rdbPaper2 As ComControl.ComRadioButton
    Friend WithEvents rdbPaper1 As ComControl.ComRadioButton
    Friend WithEvents btnNext As ComControl.ComButtonStandard
    Friend WithEvents btnBack As ComControl.ComButtonStandard
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PnlA4_4 As System.Windows.Forms.Panel
    Friend WithEvents PnlA4_4_1 As System.Windows.Forms.Panel
    Friend WithEvents PnlA4_4_4 As System.Windows.Forms.Panel
    Friend WithEvents PnlA4_4_3 As System.Windows.Forms.Panel
    Friend WithEvents PnlA4_4_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA4_4_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA4_4_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA4_4_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA4_4_2 As System.Windows.Forms.Panel
    Friend WithEvents PnlBgA4_4_1 As System.Windows.Forms.Panel
    Friend WithEvents PnlBgA4_4_2 As System.Windows.Forms.Panel
    Friend WithEvents PnlBgA4_4_3 As System.Windows.Forms.Panel
    Friend WithEvents PnlBgA4_4_4 As System.Windows.Forms.Panel
    Friend WithEvents PnlA4_3 As System.Windows.Forms.Panel
    Friend WithEvents PnlA4_3_4 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA4_3_3 As System.Windows.Forms.Panel
    Friend WithEvents lblA4_3_4 As System.Windows.Forms.Label
    Friend WithEvents PnlA4_3_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA4_3_2 As System.Windows.Forms.Panel
    Friend WithEvents lblA4_3_3 As System.Windows.Forms.Label
    Friend WithEvents lblA4_3_2 As System.Windows.Forms.Label
    Friend WithEvents PnlA4_3_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA4_3_1 As System.Windows.Forms.Panel
    Friend WithEvents lblA4_3_1 As System.Windows.Forms.Label
    Friend WithEvents PnlBgA4_3_1 As System.Windows.Forms.Panel
    Friend WithEvents PnlBgA4_3_3 As System.Windows.Forms.Panel
    Friend WithEvents PnlBgA4_3_2 As System.Windows.Forms.Panel
    Friend WithEvents PnlA3_1 As System.Windows.Forms.Panel
    Friend WithEvents PnlA3_1_1 As System.Windows.Forms.Panel
    Friend WithEvents pnlPA3_1_1 As System.Windows.Forms.Panel
    Friend WithEvents lblA3_1_3 As System.Windows.Forms.Label
    Friend WithEvents lblA3_1_2 As System.Windows.Forms.Label
    Friend WithEvents lblA3_1_1 As System.Windows.Forms.Label
    Friend WithEvents PnlBgA3_1_1 As System.Windows.Forms.Panel
End Class
