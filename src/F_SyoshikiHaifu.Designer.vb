<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_SyoshikiHaifu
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlHaifu = New System.Windows.Forms.Panel()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lblSyoshikiTitle = New System.Windows.Forms.Label()
        Me.lblSyoshiki = New System.Windows.Forms.Label()
        Me.lblFolder = New System.Windows.Forms.Label()
        Me.txtFolder = New System.Windows.Forms.TextBox()
        Me.btnFolder = New ComControl.ComButton()
        Me.pnlBottom.SuspendLayout()
        Me.pnlHaifu.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBottom.Location = New System.Drawing.Point(4, 190)
        Me.pnlBottom.Size = New System.Drawing.Size(457, 63)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(96, 16)
        Me.btnOK.Text = "作成"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(249, 16)
        '
        'pnlHaifu
        '
        Me.pnlHaifu.Controls.Add(Me.lblMsg)
        Me.pnlHaifu.Controls.Add(Me.lblSyoshikiTitle)
        Me.pnlHaifu.Controls.Add(Me.lblSyoshiki)
        Me.pnlHaifu.Controls.Add(Me.lblFolder)
        Me.pnlHaifu.Controls.Add(Me.txtFolder)
        Me.pnlHaifu.Controls.Add(Me.btnFolder)
        Me.pnlHaifu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlHaifu.Location = New System.Drawing.Point(4, 40)
        Me.pnlHaifu.Name = "pnlHaifu"
        Me.pnlHaifu.Size = New System.Drawing.Size(457, 150)
        Me.pnlHaifu.TabIndex = 0
        '
        'lblMsg
        '
        Me.lblMsg.Location = New System.Drawing.Point(16, 4)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(424, 40)
        Me.lblMsg.TabIndex = 0
        Me.lblMsg.Text = "学年・学期ごとの書式のEXCELファイルを、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "出力先フォルダの書式名のフォルダに作成します。"
        '
        'lblSyoshikiTitle
        '
        Me.lblSyoshikiTitle.Location = New System.Drawing.Point(16, 56)
        Me.lblSyoshikiTitle.Name = "lblSyoshikiTitle"
        Me.lblSyoshikiTitle.Size = New System.Drawing.Size(112, 20)
        Me.lblSyoshikiTitle.TabIndex = 1
        Me.lblSyoshikiTitle.Text = "書式名"
        Me.lblSyoshikiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSyoshiki
        '
        Me.lblSyoshiki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSyoshiki.Location = New System.Drawing.Point(128, 56)
        Me.lblSyoshiki.Name = "lblSyoshiki"
        Me.lblSyoshiki.Size = New System.Drawing.Size(312, 22)
        Me.lblSyoshiki.TabIndex = 2
        Me.lblSyoshiki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFolder
        '
        Me.lblFolder.Location = New System.Drawing.Point(16, 96)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(112, 20)
        Me.lblFolder.TabIndex = 3
        Me.lblFolder.Text = "出力先フォルダ"
        Me.lblFolder.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFolder
        '
        Me.txtFolder.Location = New System.Drawing.Point(128, 96)
        Me.txtFolder.Name = "txtFolder"
        Me.txtFolder.Size = New System.Drawing.Size(244, 21)
        Me.txtFolder.TabIndex = 4
        '
        'btnFolder
        '
        Me.btnFolder.Location = New System.Drawing.Point(376, 94)
        Me.btnFolder.Name = "btnFolder"
        Me.btnFolder.Size = New System.Drawing.Size(64, 26)
        Me.btnFolder.TabIndex = 5
        Me.btnFolder.Text = "参照"
        '
        'F_SyoshikiHaifu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(465, 257)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlHaifu)
        Me.IconImage = "アイコン_Excel出力"
        Me.Name = "F_SyoshikiHaifu"
        Me.Text = "書式の配布"
        Me.TitleString = "書式の配布"
        Me.Controls.SetChildIndex(Me.pnlHaifu, 0)
        Me.Controls.SetChildIndex(Me.pnlBottom, 0)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlHaifu.ResumeLayout(False)
        Me.pnlHaifu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHaifu As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lblSyoshikiTitle As System.Windows.Forms.Label
    Friend WithEvents lblSyoshiki As System.Windows.Forms.Label
    Friend WithEvents lblFolder As System.Windows.Forms.Label
    Friend WithEvents txtFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnFolder As ComControl.ComButton
End Class
