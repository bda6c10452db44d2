<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_InsatsuSelectJido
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_InsatsuSelectJido))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.pnlSelectJido = New System.Windows.Forms.Panel()
        Me.lblGakunen = New System.Windows.Forms.Label()
        Me.btnUnselect = New ComControl.ComButton()
        Me.btnSelect = New ComControl.ComButton()
        Me.lstJido = New System.Windows.Forms.ListBox()
        Me.pnlBottom.SuspendLayout()
        Me.pnlSelectJido.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBottom.Location = New System.Drawing.Point(4, 360)
        Me.pnlBottom.Size = New System.Drawing.Size(345, 63)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(36, 16)
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(197, 16)
        '
        'PrintDocument1
        '
        '
        'pnlSelectJido
        '
        Me.pnlSelectJido.Controls.Add(Me.lblGakunen)
        Me.pnlSelectJido.Controls.Add(Me.btnUnselect)
        Me.pnlSelectJido.Controls.Add(Me.btnSelect)
        Me.pnlSelectJido.Controls.Add(Me.lstJido)
        Me.pnlSelectJido.Location = New System.Drawing.Point(4, 40)
        Me.pnlSelectJido.Name = "pnlSelectJido"
        Me.pnlSelectJido.Size = New System.Drawing.Size(346, 320)
        Me.pnlSelectJido.TabIndex = 3
        '
        'lblGakunen
        '
        Me.lblGakunen.BackColor = System.Drawing.Color.Transparent
        Me.lblGakunen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakunen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblGakunen.Location = New System.Drawing.Point(8, 4)
        Me.lblGakunen.Margin = New System.Windows.Forms.Padding(5)
        Me.lblGakunen.Name = "lblGakunen"
        Me.lblGakunen.Size = New System.Drawing.Size(333, 24)
        Me.lblGakunen.TabIndex = 50
        Me.lblGakunen.Text = "児童を選択してください。（複数選択可）"
        Me.lblGakunen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUnselect
        '
        Me.btnUnselect.BackColor = System.Drawing.SystemColors.Control
        Me.btnUnselect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUnselect.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnUnselect.ForeColor = System.Drawing.Color.Black
        Me.btnUnselect.Location = New System.Drawing.Point(171, 277)
        Me.btnUnselect.Name = "btnUnselect"
        Me.btnUnselect.Size = New System.Drawing.Size(111, 36)
        Me.btnUnselect.TabIndex = 5
        Me.btnUnselect.Text = "選択をクリア"
        Me.btnUnselect.UseVisualStyleBackColor = False
        '
        'btnSelect
        '
        Me.btnSelect.BackColor = System.Drawing.SystemColors.Control
        Me.btnSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelect.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnSelect.ForeColor = System.Drawing.Color.Black
        Me.btnSelect.Location = New System.Drawing.Point(56, 277)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(111, 36)
        Me.btnSelect.TabIndex = 4
        Me.btnSelect.Text = "全員を選択"
        Me.btnSelect.UseVisualStyleBackColor = False
        '
        'lstJido
        '
        Me.lstJido.BackColor = System.Drawing.Color.White
        Me.lstJido.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstJido.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstJido.ForeColor = System.Drawing.Color.Black
        Me.lstJido.FormattingEnabled = True
        Me.lstJido.ItemHeight = 16
        Me.lstJido.Location = New System.Drawing.Point(54, 31)
        Me.lstJido.Margin = New System.Windows.Forms.Padding(2)
        Me.lstJido.Name = "lstJido"
        Me.lstJido.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstJido.Size = New System.Drawing.Size(228, 242)
        Me.lstJido.TabIndex = 3
        Me.lstJido.TabStop = False
        '
        'F_InsatsuSelectJido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(354, 427)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlSelectJido)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IconImage = "アイコン_印刷"
        Me.Name = "F_InsatsuSelectJido"
        Me.Tag = ""
        Me.Text = "印刷の設定"
        Me.TitleString = "印刷の設定"
        Me.Controls.SetChildIndex(Me.pnlSelectJido, 0)
        Me.Controls.SetChildIndex(Me.pnlBottom, 0)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlSelectJido.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents pnlSelectJido As System.Windows.Forms.Panel
    Friend WithEvents lblGakunen As System.Windows.Forms.Label
    Friend WithEvents btnUnselect As ComControl.ComButton
    Friend WithEvents btnSelect As ComControl.ComButton
    Friend WithEvents lstJido As System.Windows.Forms.ListBox
End Class
