<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_InsatsuBlank
    Inherits ComControl.ComHimaSubFormA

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_InsatsuBlank))
        Me.pnlFnc = New ComControl.ComHimaSubPanel()
        Me.pnlBlankPrintUmu = New System.Windows.Forms.Panel()
        Me.chkBlankPrintUmu10 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu9 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu11 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu8 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu7 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu6 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu5 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu4 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu3 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu2 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu1 = New ComControl.ComCheckBox()
        Me.chkBlankPrintUmu12 = New ComControl.ComCheckBox()
        Me.pnlBottom.SuspendLayout()
        Me.pnlFnc.SuspendLayout()
        Me.pnlBlankPrintUmu.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBottom.Location = New System.Drawing.Point(4, 433)
        Me.pnlBottom.Size = New System.Drawing.Size(457, 63)
        Me.pnlBottom.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(96, 16)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(249, 16)
        '
        'pnlFnc
        '
        Me.pnlFnc.ArrangeValue = 10
        Me.pnlFnc.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlFnc.Controls.Add(Me.pnlBlankPrintUmu)
        Me.pnlFnc.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Bold)
        Me.pnlFnc.Location = New System.Drawing.Point(4, 38)
        Me.pnlFnc.Name = "pnlFnc"
        Me.pnlFnc.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlFnc.Size = New System.Drawing.Size(457, 390)
        Me.pnlFnc.TabIndex = 0
        Me.pnlFnc.Title = "空白で印刷したい項目にチェックを入れてください。"
        '
        'pnlBlankPrintUmu
        '
        Me.pnlBlankPrintUmu.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.pnlBlankPrintUmu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu12)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu10)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu9)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu11)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu8)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu7)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu6)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu5)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu4)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu3)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu2)
        Me.pnlBlankPrintUmu.Controls.Add(Me.chkBlankPrintUmu1)
        Me.pnlBlankPrintUmu.Location = New System.Drawing.Point(37, 36)
        Me.pnlBlankPrintUmu.Name = "pnlBlankPrintUmu"
        Me.pnlBlankPrintUmu.Size = New System.Drawing.Size(384, 343)
        Me.pnlBlankPrintUmu.TabIndex = 0
        '
        'chkBlankPrintUmu10
        '
        Me.chkBlankPrintUmu10.AutoSize = True
        Me.chkBlankPrintUmu10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu10.Location = New System.Drawing.Point(24, 40)
        Me.chkBlankPrintUmu10.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu10.Name = "chkBlankPrintUmu10"
        Me.chkBlankPrintUmu10.Size = New System.Drawing.Size(96, 18)
        Me.chkBlankPrintUmu10.TabIndex = 1
        Me.chkBlankPrintUmu10.Text = "教科別所見"
        Me.chkBlankPrintUmu10.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu9
        '
        Me.chkBlankPrintUmu9.AutoSize = True
        Me.chkBlankPrintUmu9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu9.Location = New System.Drawing.Point(24, 283)
        Me.chkBlankPrintUmu9.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu9.Name = "chkBlankPrintUmu9"
        Me.chkBlankPrintUmu9.Size = New System.Drawing.Size(180, 18)
        Me.chkBlankPrintUmu9.TabIndex = 10
        Me.chkBlankPrintUmu9.Text = "交流学級担任からの所見"
        Me.chkBlankPrintUmu9.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu11
        '
        Me.chkBlankPrintUmu11.AutoSize = True
        Me.chkBlankPrintUmu11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu11.Location = New System.Drawing.Point(24, 229)
        Me.chkBlankPrintUmu11.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu11.Name = "chkBlankPrintUmu11"
        Me.chkBlankPrintUmu11.Size = New System.Drawing.Size(138, 18)
        Me.chkBlankPrintUmu11.TabIndex = 8
        Me.chkBlankPrintUmu11.Text = "特別の教科　道徳"
        Me.chkBlankPrintUmu11.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu8
        '
        Me.chkBlankPrintUmu8.AutoSize = True
        Me.chkBlankPrintUmu8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu8.Location = New System.Drawing.Point(24, 256)
        Me.chkBlankPrintUmu8.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu8.Name = "chkBlankPrintUmu8"
        Me.chkBlankPrintUmu8.Size = New System.Drawing.Size(82, 18)
        Me.chkBlankPrintUmu8.TabIndex = 9
        Me.chkBlankPrintUmu8.Text = "総合所見"
        Me.chkBlankPrintUmu8.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu7
        '
        Me.chkBlankPrintUmu7.AutoSize = True
        Me.chkBlankPrintUmu7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu7.Location = New System.Drawing.Point(24, 202)
        Me.chkBlankPrintUmu7.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu7.Name = "chkBlankPrintUmu7"
        Me.chkBlankPrintUmu7.Size = New System.Drawing.Size(138, 18)
        Me.chkBlankPrintUmu7.TabIndex = 7
        Me.chkBlankPrintUmu7.Text = "学校生活のようす"
        Me.chkBlankPrintUmu7.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu6
        '
        Me.chkBlankPrintUmu6.AutoSize = True
        Me.chkBlankPrintUmu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu6.Location = New System.Drawing.Point(24, 175)
        Me.chkBlankPrintUmu6.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu6.Name = "chkBlankPrintUmu6"
        Me.chkBlankPrintUmu6.Size = New System.Drawing.Size(96, 18)
        Me.chkBlankPrintUmu6.TabIndex = 6
        Me.chkBlankPrintUmu6.Text = "出欠の記録"
        Me.chkBlankPrintUmu6.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu5
        '
        Me.chkBlankPrintUmu5.AutoSize = True
        Me.chkBlankPrintUmu5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu5.Location = New System.Drawing.Point(24, 148)
        Me.chkBlankPrintUmu5.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu5.Name = "chkBlankPrintUmu5"
        Me.chkBlankPrintUmu5.Size = New System.Drawing.Size(187, 18)
        Me.chkBlankPrintUmu5.TabIndex = 5
        Me.chkBlankPrintUmu5.Text = "活動のようす (特別活動)"
        Me.chkBlankPrintUmu5.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu4
        '
        Me.chkBlankPrintUmu4.AutoSize = True
        Me.chkBlankPrintUmu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu4.Location = New System.Drawing.Point(24, 121)
        Me.chkBlankPrintUmu4.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu4.Name = "chkBlankPrintUmu4"
        Me.chkBlankPrintUmu4.Size = New System.Drawing.Size(96, 18)
        Me.chkBlankPrintUmu4.TabIndex = 4
        Me.chkBlankPrintUmu4.Text = "外国語活動"
        Me.chkBlankPrintUmu4.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu3
        '
        Me.chkBlankPrintUmu3.AutoSize = True
        Me.chkBlankPrintUmu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu3.Location = New System.Drawing.Point(24, 94)
        Me.chkBlankPrintUmu3.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu3.Name = "chkBlankPrintUmu3"
        Me.chkBlankPrintUmu3.Size = New System.Drawing.Size(194, 18)
        Me.chkBlankPrintUmu3.TabIndex = 3
        Me.chkBlankPrintUmu3.Text = "総合的な学習の時間の記録"
        Me.chkBlankPrintUmu3.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu2
        '
        Me.chkBlankPrintUmu2.AutoSize = True
        Me.chkBlankPrintUmu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu2.Location = New System.Drawing.Point(24, 67)
        Me.chkBlankPrintUmu2.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu2.Name = "chkBlankPrintUmu2"
        Me.chkBlankPrintUmu2.Size = New System.Drawing.Size(82, 18)
        Me.chkBlankPrintUmu2.TabIndex = 2
        Me.chkBlankPrintUmu2.Text = "学習所見"
        Me.chkBlankPrintUmu2.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu1
        '
        Me.chkBlankPrintUmu1.AutoSize = True
        Me.chkBlankPrintUmu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu1.Location = New System.Drawing.Point(24, 13)
        Me.chkBlankPrintUmu1.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu1.Name = "chkBlankPrintUmu1"
        Me.chkBlankPrintUmu1.Size = New System.Drawing.Size(110, 18)
        Me.chkBlankPrintUmu1.TabIndex = 0
        Me.chkBlankPrintUmu1.Text = "学習のようす"
        Me.chkBlankPrintUmu1.UseVisualStyleBackColor = True
        '
        'chkBlankPrintUmu12
        '
        Me.chkBlankPrintUmu12.AutoSize = True
        Me.chkBlankPrintUmu12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkBlankPrintUmu12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlankPrintUmu12.Location = New System.Drawing.Point(24, 310)
        Me.chkBlankPrintUmu12.MoveType = ComControl.ComCheckBox.遷移タイプ.その他
        Me.chkBlankPrintUmu12.Name = "chkBlankPrintUmu12"
        Me.chkBlankPrintUmu12.Size = New System.Drawing.Size(68, 18)
        Me.chkBlankPrintUmu12.TabIndex = 11
        Me.chkBlankPrintUmu12.Text = "児童名"
        Me.chkBlankPrintUmu12.UseVisualStyleBackColor = True
        '
        'F_InsatsuBlank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(465, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlFnc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_InsatsuBlank"
        Me.Tag = ""
        Me.Text = "空白印刷の設定"
        Me.TitleString = "空白印刷の設定"
        Me.Controls.SetChildIndex(Me.pnlFnc, 0)
        Me.Controls.SetChildIndex(Me.pnlBottom, 0)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlFnc.ResumeLayout(False)
        Me.pnlBlankPrintUmu.ResumeLayout(False)
        Me.pnlBlankPrintUmu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlFnc As ComControl.ComHimaSubPanel
    Friend WithEvents pnlBlankPrintUmu As System.Windows.Forms.Panel
    Friend WithEvents chkBlankPrintUmu10 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu9 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu8 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu7 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu6 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu5 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu4 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu3 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu2 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu1 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu11 As ComControl.ComCheckBox
    Friend WithEvents chkBlankPrintUmu12 As ComControl.ComCheckBox
End Class
