<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_WizardStep2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_WizardStep2))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.pnlClassNum = New System.Windows.Forms.Panel()
        Me.rdbGakisei3 = New ComControl.ComRadioButton()
        Me.rdbGakisei2 = New ComControl.ComRadioButton()
        Me.rdbGakisei1 = New ComControl.ComRadioButton()
        Me.btnNext = New ComControl.ComButtonStandard()
        Me.btnBack = New ComControl.ComButtonStandard()
        Me.lblNotice = New System.Windows.Forms.Label()
        Me.pnlClassNum.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(16, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(377, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "作成する書式の学期制を選択して、[次へ]をクリックしてください。"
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
        'lblHead
        '
        Me.lblHead.BackColor = System.Drawing.Color.White
        Me.lblHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHead.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblHead.Image = CType(resources.GetObject("lblHead.Image"), System.Drawing.Image)
        Me.lblHead.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblHead.Location = New System.Drawing.Point(0, 0)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(630, 80)
        Me.lblHead.TabIndex = 83
        Me.lblHead.Text = "ひまわり先生XXXX 通知表作成ウィザード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STEP2 学期制の選択"
        Me.lblHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlClassNum
        '
        Me.pnlClassNum.Controls.Add(Me.rdbGakisei3)
        Me.pnlClassNum.Controls.Add(Me.rdbGakisei2)
        Me.pnlClassNum.Controls.Add(Me.rdbGakisei1)
        Me.pnlClassNum.Location = New System.Drawing.Point(18, 118)
        Me.pnlClassNum.Name = "pnlClassNum"
        Me.pnlClassNum.Size = New System.Drawing.Size(600, 223)
        Me.pnlClassNum.TabIndex = 0
        '
        'rdbGakisei3
        '
        Me.rdbGakisei3.AutoSize = True
        Me.rdbGakisei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbGakisei3.Location = New System.Drawing.Point(20, 170)
        Me.rdbGakisei3.Name = "rdbGakisei3"
        Me.rdbGakisei3.Size = New System.Drawing.Size(179, 16)
        Me.rdbGakisei3.TabIndex = 2
        Me.rdbGakisei3.Text = "２学期制（１学期・２学期）"
        Me.rdbGakisei3.UseVisualStyleBackColor = True
        '
        'rdbGakisei2
        '
        Me.rdbGakisei2.AutoSize = True
        Me.rdbGakisei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbGakisei2.Location = New System.Drawing.Point(20, 90)
        Me.rdbGakisei2.Name = "rdbGakisei2"
        Me.rdbGakisei2.Size = New System.Drawing.Size(155, 16)
        Me.rdbGakisei2.TabIndex = 1
        Me.rdbGakisei2.Text = "２学期制（前期・後期）"
        Me.rdbGakisei2.UseVisualStyleBackColor = True
        '
        'rdbGakisei1
        '
        Me.rdbGakisei1.AutoSize = True
        Me.rdbGakisei1.Checked = True
        Me.rdbGakisei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.rdbGakisei1.Location = New System.Drawing.Point(20, 10)
        Me.rdbGakisei1.Name = "rdbGakisei1"
        Me.rdbGakisei1.Size = New System.Drawing.Size(71, 16)
        Me.rdbGakisei1.TabIndex = 0
        Me.rdbGakisei1.TabStop = True
        Me.rdbGakisei1.Text = "３学期制"
        Me.rdbGakisei1.UseVisualStyleBackColor = True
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
        'lblNotice
        '
        Me.lblNotice.AutoSize = True
        Me.lblNotice.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblNotice.Location = New System.Drawing.Point(40, 351)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(509, 12)
        Me.lblNotice.TabIndex = 0
        Me.lblNotice.Text = "※学期制を変更すると、一部の設定を引き継ぐことができません。（設定はクリアされます）"
        '
        'F_WizardStep2
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(630, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.pnlClassNum)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblNotice)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_WizardStep2"
        Me.Tag = ""
        Me.Text = "通知表作成ウィザード"
        Me.pnlClassNum.ResumeLayout(False)
        Me.pnlClassNum.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents pnlClassNum As System.Windows.Forms.Panel
    Friend WithEvents rdbGakisei3 As ComControl.ComRadioButton
    Friend WithEvents rdbGakisei2 As ComControl.ComRadioButton
    Friend WithEvents rdbGakisei1 As ComControl.ComRadioButton
    Friend WithEvents btnNext As ComControl.ComButtonStandard
    Friend WithEvents btnBack As ComControl.ComButtonStandard
    Friend WithEvents lblNotice As System.Windows.Forms.Label
End Class
