<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_SyoshikiCopy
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_SyoshikiCopy))
        Me.btnTsuikaOnly = New ComControl.ComButtonStandard
        Me.btnOK = New ComControl.ComButtonStandard
        Me.btnBetsuOnly = New ComControl.ComButtonStandard
        Me.btnClose = New ComControl.ComButtonStandard
        Me.gpbCopy = New System.Windows.Forms.GroupBox
        Me.chkSyuryosyo = New ComControl.ComCheckBox
        Me.chkSeikatsu = New ComControl.ComCheckBox
        Me.chkGakusyu = New ComControl.ComCheckBox
        Me.chkHyoshi = New ComControl.ComCheckBox
        Me.lblGakunen1 = New System.Windows.Forms.Label
        Me.lblGakunen2 = New System.Windows.Forms.Label
        Me.lblMsg = New System.Windows.Forms.Label
        Me.cmbGakunen1 = New ComControl.ComClassicComboBox
        Me.cmbGakunen2 = New ComControl.ComClassicComboBox
        Me.gpbCopy.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTsuikaOnly
        '
        Me.btnTsuikaOnly.BackColor = System.Drawing.SystemColors.Control
        Me.btnTsuikaOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTsuikaOnly.Location = New System.Drawing.Point(113, 128)
        Me.btnTsuikaOnly.Name = "btnTsuikaOnly"
        Me.btnTsuikaOnly.Size = New System.Drawing.Size(176, 24)
        Me.btnTsuikaOnly.TabIndex = 4
        Me.btnTsuikaOnly.Text = "追加項目のみコピーする"
        Me.btnTsuikaOnly.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(11, 128)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "コピーする"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnBetsuOnly
        '
        Me.btnBetsuOnly.BackColor = System.Drawing.SystemColors.Control
        Me.btnBetsuOnly.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBetsuOnly.Location = New System.Drawing.Point(294, 128)
        Me.btnBetsuOnly.Name = "btnBetsuOnly"
        Me.btnBetsuOnly.Size = New System.Drawing.Size(204, 24)
        Me.btnBetsuOnly.TabIndex = 5
        Me.btnBetsuOnly.Text = "別ページ項目のみコピーする"
        Me.btnBetsuOnly.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(11, 158)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "キャンセル"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbCopy
        '
        Me.gpbCopy.Controls.Add(Me.chkSyuryosyo)
        Me.gpbCopy.Controls.Add(Me.chkSeikatsu)
        Me.gpbCopy.Controls.Add(Me.chkGakusyu)
        Me.gpbCopy.Controls.Add(Me.chkHyoshi)
        Me.gpbCopy.Location = New System.Drawing.Point(168, 8)
        Me.gpbCopy.Name = "gpbCopy"
        Me.gpbCopy.Size = New System.Drawing.Size(328, 112)
        Me.gpbCopy.TabIndex = 2
        Me.gpbCopy.TabStop = False
        Me.gpbCopy.Text = "コピーする用紙"
        '
        'chkSyuryosyo
        '
        Me.chkSyuryosyo.AutoSize = True
        Me.chkSyuryosyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuryosyo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuryosyo.Location = New System.Drawing.Point(200, 80)
        Me.chkSyuryosyo.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSyuryosyo.Name = "chkSyuryosyo"
        Me.chkSyuryosyo.Size = New System.Drawing.Size(68, 18)
        Me.chkSyuryosyo.TabIndex = 3
        Me.chkSyuryosyo.Text = "修了証"
        Me.chkSyuryosyo.UseVisualStyleBackColor = True
        '
        'chkSeikatsu
        '
        Me.chkSeikatsu.AutoSize = True
        Me.chkSeikatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSeikatsu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSeikatsu.Location = New System.Drawing.Point(16, 80)
        Me.chkSeikatsu.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSeikatsu.Name = "chkSeikatsu"
        Me.chkSeikatsu.Size = New System.Drawing.Size(110, 18)
        Me.chkSeikatsu.TabIndex = 2
        Me.chkSeikatsu.Text = "生活のようす"
        Me.chkSeikatsu.UseVisualStyleBackColor = True
        '
        'chkGakusyu
        '
        Me.chkGakusyu.AutoSize = True
        Me.chkGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkGakusyu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGakusyu.Location = New System.Drawing.Point(200, 32)
        Me.chkGakusyu.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkGakusyu.Name = "chkGakusyu"
        Me.chkGakusyu.Size = New System.Drawing.Size(110, 18)
        Me.chkGakusyu.TabIndex = 1
        Me.chkGakusyu.Text = "学習のようす"
        Me.chkGakusyu.UseVisualStyleBackColor = True
        '
        'chkHyoshi
        '
        Me.chkHyoshi.AutoSize = True
        Me.chkHyoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkHyoshi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkHyoshi.Location = New System.Drawing.Point(16, 32)
        Me.chkHyoshi.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkHyoshi.Name = "chkHyoshi"
        Me.chkHyoshi.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoshi.TabIndex = 0
        Me.chkHyoshi.Text = "表紙"
        Me.chkHyoshi.UseVisualStyleBackColor = True
        '
        'lblGakunen1
        '
        Me.lblGakunen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblGakunen1.Location = New System.Drawing.Point(8, 40)
        Me.lblGakunen1.Name = "lblGakunen1"
        Me.lblGakunen1.Size = New System.Drawing.Size(72, 20)
        Me.lblGakunen1.TabIndex = 77
        Me.lblGakunen1.Text = "コピー元"
        Me.lblGakunen1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGakunen2
        '
        Me.lblGakunen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblGakunen2.Location = New System.Drawing.Point(8, 88)
        Me.lblGakunen2.Name = "lblGakunen2"
        Me.lblGakunen2.Size = New System.Drawing.Size(72, 20)
        Me.lblGakunen2.TabIndex = 78
        Me.lblGakunen2.Text = "コピー先"
        Me.lblGakunen2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg
        '
        Me.lblMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMsg.Location = New System.Drawing.Point(88, 64)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(56, 20)
        Me.lblMsg.TabIndex = 79
        Me.lblMsg.Text = "↓"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbGakunen1
        '
        Me.cmbGakunen1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakunen1.FirstBrank = False
        Me.cmbGakunen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbGakunen1.FormattingEnabled = True
        Me.cmbGakunen1.IntegralHeight = False
        Me.cmbGakunen1.Location = New System.Drawing.Point(80, 40)
        Me.cmbGakunen1.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbGakunen1.Name = "cmbGakunen1"
        Me.cmbGakunen1.Size = New System.Drawing.Size(80, 21)
        Me.cmbGakunen1.TabIndex = 0
        Me.cmbGakunen1.Value = ""
        '
        'cmbGakunen2
        '
        Me.cmbGakunen2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakunen2.FirstBrank = False
        Me.cmbGakunen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbGakunen2.FormattingEnabled = True
        Me.cmbGakunen2.IntegralHeight = False
        Me.cmbGakunen2.Location = New System.Drawing.Point(80, 88)
        Me.cmbGakunen2.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbGakunen2.Name = "cmbGakunen2"
        Me.cmbGakunen2.Size = New System.Drawing.Size(80, 21)
        Me.cmbGakunen2.TabIndex = 1
        Me.cmbGakunen2.Value = ""
        '
        'F_SyoshikiCopy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(514, 192)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbGakunen2)
        Me.Controls.Add(Me.cmbGakunen1)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.gpbCopy)
        Me.Controls.Add(Me.lblGakunen1)
        Me.Controls.Add(Me.lblGakunen2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnTsuikaOnly)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnBetsuOnly)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_SyoshikiCopy"
        Me.Tag = ""
        Me.Text = "書式のコピー"
        Me.gpbCopy.ResumeLayout(False)
        Me.gpbCopy.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTsuikaOnly As ComControl.ComButtonStandard
    Friend WithEvents btnOK As ComControl.ComButtonStandard
    Friend WithEvents btnBetsuOnly As ComControl.ComButtonStandard
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents gpbCopy As System.Windows.Forms.GroupBox
    Friend WithEvents lblGakunen1 As System.Windows.Forms.Label
    Friend WithEvents lblGakunen2 As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents cmbGakunen1 As ComControl.ComClassicComboBox
    Friend WithEvents cmbGakunen2 As ComControl.ComClassicComboBox
    Friend WithEvents chkSyuryosyo As ComControl.ComCheckBox
    Friend WithEvents chkSeikatsu As ComControl.ComCheckBox
    Friend WithEvents chkGakusyu As ComControl.ComCheckBox
    Friend WithEvents chkHyoshi As ComControl.ComCheckBox
End Class
