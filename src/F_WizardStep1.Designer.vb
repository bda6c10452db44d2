<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_WizardStep1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_WizardStep1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnExec1 = New ComControl.ComButtonStandard()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.btnExec2 = New ComControl.ComButtonStandard()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnExec3 = New ComControl.ComButtonStandard()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnExec4 = New ComControl.ComButtonStandard()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.lnkBackImage = New System.Windows.Forms.LinkLabel()
        Me.lnkGroup = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(168, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "新規にレイアウトを作成します。"
        '
        'btnExec1
        '
        Me.btnExec1.BackColor = System.Drawing.SystemColors.Control
        Me.btnExec1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExec1.Location = New System.Drawing.Point(24, 112)
        Me.btnExec1.Name = "btnExec1"
        Me.btnExec1.Size = New System.Drawing.Size(120, 40)
        Me.btnExec1.TabIndex = 0
        Me.btnExec1.Text = "新規作成"
        Me.btnExec1.UseVisualStyleBackColor = False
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
        Me.lblHead.TabIndex = 9
        Me.lblHead.Text = "ひまわり先生XXXX 通知表作成ウィザード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STEP1 作成方法の選択"
        Me.lblHead.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnExec2
        '
        Me.btnExec2.BackColor = System.Drawing.SystemColors.Control
        Me.btnExec2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExec2.Location = New System.Drawing.Point(24, 184)
        Me.btnExec2.Name = "btnExec2"
        Me.btnExec2.Size = New System.Drawing.Size(120, 40)
        Me.btnExec2.TabIndex = 1
        Me.btnExec2.Text = "変更・修正・削除"
        Me.btnExec2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(168, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(269, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "作成したレイアウトを変更・修正・削除します。"
        '
        'btnExec3
        '
        Me.btnExec3.BackColor = System.Drawing.SystemColors.Control
        Me.btnExec3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExec3.Location = New System.Drawing.Point(24, 256)
        Me.btnExec3.Name = "btnExec3"
        Me.btnExec3.Size = New System.Drawing.Size(120, 40)
        Me.btnExec3.TabIndex = 2
        Me.btnExec3.Text = "書式の取り込み"
        Me.btnExec3.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(168, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(221, 12)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "書式データ(フォルダ)を取り込みます。"
        '
        'btnExec4
        '
        Me.btnExec4.BackColor = System.Drawing.SystemColors.Control
        Me.btnExec4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExec4.ForeColor = System.Drawing.Color.Maroon
        Me.btnExec4.Location = New System.Drawing.Point(24, 328)
        Me.btnExec4.Name = "btnExec4"
        Me.btnExec4.Size = New System.Drawing.Size(120, 40)
        Me.btnExec4.TabIndex = 3
        Me.btnExec4.Text = "書式の取り込み" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(前年バージョン)"
        Me.btnExec4.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(168, 344)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(317, 12)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "前年バージョンの書式データ(フォルダ)を取り込みます。"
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
        Me.btnClose.Location = New System.Drawing.Point(528, 408)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 24)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "終了"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'lnkBackImage
        '
        Me.lnkBackImage.AutoSize = True
        Me.lnkBackImage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkBackImage.Location = New System.Drawing.Point(22, 418)
        Me.lnkBackImage.Name = "lnkBackImage"
        Me.lnkBackImage.Size = New System.Drawing.Size(221, 12)
        Me.lnkBackImage.TabIndex = 18
        Me.lnkBackImage.TabStop = True
        Me.lnkBackImage.Text = "書式の自動バックアップと復元について"
        '
        'lnkGroup
        '
        Me.lnkGroup.AutoSize = True
        Me.lnkGroup.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lnkGroup.Location = New System.Drawing.Point(22, 395)
        Me.lnkGroup.Name = "lnkGroup"
        Me.lnkGroup.Size = New System.Drawing.Size(101, 12)
        Me.lnkGroup.TabIndex = 19
        Me.lnkGroup.TabStop = True
        Me.lnkGroup.Text = "書式のグループ化"
        '
        'F_WizardStep1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(630, 444)
        Me.ControlBox = False
        Me.Controls.Add(Me.lnkGroup)
        Me.Controls.Add(Me.lnkBackImage)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnExec4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnExec3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnExec2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHead)
        Me.Controls.Add(Me.btnExec1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_WizardStep1"
        Me.Tag = ""
        Me.Text = "通知表作成ウィザード"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExec1 As ComControl.ComButtonStandard
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents btnExec2 As ComControl.ComButtonStandard
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnExec3 As ComControl.ComButtonStandard
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnExec4 As ComControl.ComButtonStandard
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents lnkBackImage As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkGroup As System.Windows.Forms.LinkLabel
End Class
