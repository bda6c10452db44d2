<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_PointSet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_PointSet))
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.btnOK = New ComControl.ComButtonStandard()
        Me.txtPointY_N = New System.Windows.Forms.NumericUpDown()
        Me.txtPointX_N = New System.Windows.Forms.NumericUpDown()
        Me.lblPointX = New System.Windows.Forms.Label()
        Me.lblPointY = New System.Windows.Forms.Label()
        Me.lblPointXMsg = New System.Windows.Forms.Label()
        Me.lblPointYMsg = New System.Windows.Forms.Label()
        CType(Me.txtPointY_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPointX_N, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.CausesValidation = False
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(232, 80)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "キャンセル"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(128, 80)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtPointY_N
        '
        Me.txtPointY_N.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPointY_N.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPointY_N.Location = New System.Drawing.Point(73, 50)
        Me.txtPointY_N.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.txtPointY_N.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPointY_N.Name = "txtPointY_N"
        Me.txtPointY_N.Size = New System.Drawing.Size(40, 19)
        Me.txtPointY_N.TabIndex = 1
        Me.txtPointY_N.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPointY_N.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'txtPointX_N
        '
        Me.txtPointX_N.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPointX_N.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPointX_N.Location = New System.Drawing.Point(73, 18)
        Me.txtPointX_N.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.txtPointX_N.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPointX_N.Name = "txtPointX_N"
        Me.txtPointX_N.Size = New System.Drawing.Size(40, 19)
        Me.txtPointX_N.TabIndex = 0
        Me.txtPointX_N.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPointX_N.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblPointX
        '
        Me.lblPointX.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblPointX.Location = New System.Drawing.Point(16, 16)
        Me.lblPointX.Name = "lblPointX"
        Me.lblPointX.Size = New System.Drawing.Size(54, 24)
        Me.lblPointX.TabIndex = 17
        Me.lblPointX.Text = "横位置："
        Me.lblPointX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPointY
        '
        Me.lblPointY.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblPointY.Location = New System.Drawing.Point(16, 48)
        Me.lblPointY.Name = "lblPointY"
        Me.lblPointY.Size = New System.Drawing.Size(54, 24)
        Me.lblPointY.TabIndex = 14
        Me.lblPointY.Text = "縦位置："
        Me.lblPointY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPointXMsg
        '
        Me.lblPointXMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblPointXMsg.Location = New System.Drawing.Point(120, 16)
        Me.lblPointXMsg.Name = "lblPointXMsg"
        Me.lblPointXMsg.Size = New System.Drawing.Size(216, 24)
        Me.lblPointXMsg.TabIndex = 15
        Me.lblPointXMsg.Text = "(0～999の範囲で指定してください)"
        Me.lblPointXMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPointYMsg
        '
        Me.lblPointYMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblPointYMsg.Location = New System.Drawing.Point(120, 48)
        Me.lblPointYMsg.Name = "lblPointYMsg"
        Me.lblPointYMsg.Size = New System.Drawing.Size(216, 24)
        Me.lblPointYMsg.TabIndex = 16
        Me.lblPointYMsg.Text = "(0～999の範囲で指定してください)"
        Me.lblPointYMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'F_PointSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(354, 116)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtPointY_N)
        Me.Controls.Add(Me.txtPointX_N)
        Me.Controls.Add(Me.lblPointX)
        Me.Controls.Add(Me.lblPointY)
        Me.Controls.Add(Me.lblPointXMsg)
        Me.Controls.Add(Me.lblPointYMsg)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_PointSet"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "座標位置の指定"
        CType(Me.txtPointY_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPointX_N, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents btnOK As ComControl.ComButtonStandard
    Friend WithEvents txtPointY_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPointX_N As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPointX As System.Windows.Forms.Label
    Friend WithEvents lblPointY As System.Windows.Forms.Label
    Friend WithEvents lblPointXMsg As System.Windows.Forms.Label
    Friend WithEvents lblPointYMsg As System.Windows.Forms.Label
End Class
