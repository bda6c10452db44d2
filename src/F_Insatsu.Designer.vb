<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Insatsu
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
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.pnlInsatsu = New System.Windows.Forms.Panel()
        Me.gpbType = New System.Windows.Forms.GroupBox()
        Me.rdbPrint = New ComControl.ComRadioButton()
        Me.rdbExcel = New ComControl.ComRadioButton()
        Me.lblGakunen = New System.Windows.Forms.Label()
        Me.cmbGakunen = New ComControl.ComClassicComboBox()
        Me.lblGaki = New System.Windows.Forms.Label()
        Me.cmbGaki = New ComControl.ComClassicComboBox()
        Me.gpbPage = New System.Windows.Forms.GroupBox()
        Me.chkHyoshi = New ComControl.ComCheckBox()
        Me.chkGakusyu = New ComControl.ComCheckBox()
        Me.chkSeikatsu = New ComControl.ComCheckBox()
        Me.chkSyuryosyo = New ComControl.ComCheckBox()
        Me.chkBlank = New ComControl.ComCheckBox()
        Me.btnBlank = New ComControl.ComButton()
        Me.lblExcelPath = New System.Windows.Forms.Label()
        Me.txtExcelPath = New System.Windows.Forms.TextBox()
        Me.btnExcelPath = New ComControl.ComButton()
        Me.pnlBottom.SuspendLayout()
        Me.pnlInsatsu.SuspendLayout()
        Me.gpbType.SuspendLayout()
        Me.gpbPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBottom
        '
        Me.pnlBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBottom.Location = New System.Drawing.Point(4, 330)
        Me.pnlBottom.Size = New System.Drawing.Size(457, 63)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(96, 16)
        Me.btnOK.Text = "印刷"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(249, 16)
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "通知表"
        '
        'pnlInsatsu
        '
        Me.pnlInsatsu.Controls.Add(Me.gpbType)
        Me.pnlInsatsu.Controls.Add(Me.lblGakunen)
        Me.pnlInsatsu.Controls.Add(Me.cmbGakunen)
        Me.pnlInsatsu.Controls.Add(Me.lblGaki)
        Me.pnlInsatsu.Controls.Add(Me.cmbGaki)
        Me.pnlInsatsu.Controls.Add(Me.gpbPage)
        Me.pnlInsatsu.Controls.Add(Me.chkBlank)
        Me.pnlInsatsu.Controls.Add(Me.btnBlank)
        Me.pnlInsatsu.Controls.Add(Me.lblExcelPath)
        Me.pnlInsatsu.Controls.Add(Me.txtExcelPath)
        Me.pnlInsatsu.Controls.Add(Me.btnExcelPath)
        Me.pnlInsatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.pnlInsatsu.Location = New System.Drawing.Point(4, 40)
        Me.pnlInsatsu.Name = "pnlInsatsu"
        Me.pnlInsatsu.Size = New System.Drawing.Size(457, 290)
        Me.pnlInsatsu.TabIndex = 0
        '
        'gpbType
        '
        Me.gpbType.Controls.Add(Me.rdbPrint)
        Me.gpbType.Controls.Add(Me.rdbExcel)
        Me.gpbType.Location = New System.Drawing.Point(16, 4)
        Me.gpbType.Name = "gpbType"
        Me.gpbType.Size = New System.Drawing.Size(424, 52)
        Me.gpbType.TabIndex = 0
        Me.gpbType.TabStop = False
        Me.gpbType.Text = "出力方法"
        '
        'rdbPrint
        '
        Me.rdbPrint.AutoSize = True
        Me.rdbPrint.Checked = True
        Me.rdbPrint.Location = New System.Drawing.Point(16, 22)
        Me.rdbPrint.Name = "rdbPrint"
        Me.rdbPrint.Size = New System.Drawing.Size(110, 18)
        Me.rdbPrint.TabIndex = 0
        Me.rdbPrint.TabStop = True
        Me.rdbPrint.Text = "印刷する"
        '
        'rdbExcel
        '
        Me.rdbExcel.AutoSize = True
        Me.rdbExcel.Location = New System.Drawing.Point(200, 22)
        Me.rdbExcel.Name = "rdbExcel"
        Me.rdbExcel.Size = New System.Drawing.Size(150, 18)
        Me.rdbExcel.TabIndex = 1
        Me.rdbExcel.Text = "EXCELに出力する"
        '
        'lblGakunen
        '
        Me.lblGakunen.Location = New System.Drawing.Point(16, 68)
        Me.lblGakunen.Name = "lblGakunen"
        Me.lblGakunen.Size = New System.Drawing.Size(48, 20)
        Me.lblGakunen.TabIndex = 1
        Me.lblGakunen.Text = "学年"
        Me.lblGakunen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbGakunen
        '
        Me.cmbGakunen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGakunen.Location = New System.Drawing.Point(64, 68)
        Me.cmbGakunen.Name = "cmbGakunen"
        Me.cmbGakunen.Size = New System.Drawing.Size(80, 21)
        Me.cmbGakunen.TabIndex = 2
        '
        'lblGaki
        '
        Me.lblGaki.Location = New System.Drawing.Point(200, 68)
        Me.lblGaki.Name = "lblGaki"
        Me.lblGaki.Size = New System.Drawing.Size(48, 20)
        Me.lblGaki.TabIndex = 3
        Me.lblGaki.Text = "学期"
        Me.lblGaki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbGaki
        '
        Me.cmbGaki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGaki.Location = New System.Drawing.Point(248, 68)
        Me.cmbGaki.Name = "cmbGaki"
        Me.cmbGaki.Size = New System.Drawing.Size(96, 21)
        Me.cmbGaki.TabIndex = 4
        '
        'gpbPage
        '
        Me.gpbPage.Controls.Add(Me.chkHyoshi)
        Me.gpbPage.Controls.Add(Me.chkGakusyu)
        Me.gpbPage.Controls.Add(Me.chkSeikatsu)
        Me.gpbPage.Controls.Add(Me.chkSyuryosyo)
        Me.gpbPage.Location = New System.Drawing.Point(16, 100)
        Me.gpbPage.Name = "gpbPage"
        Me.gpbPage.Size = New System.Drawing.Size(424, 84)
        Me.gpbPage.TabIndex = 5
        Me.gpbPage.TabStop = False
        Me.gpbPage.Text = "印刷する用紙"
        '
        'chkHyoshi
        '
        Me.chkHyoshi.AutoSize = True
        Me.chkHyoshi.Checked = True
        Me.chkHyoshi.Location = New System.Drawing.Point(16, 24)
        Me.chkHyoshi.Name = "chkHyoshi"
        Me.chkHyoshi.Size = New System.Drawing.Size(54, 18)
        Me.chkHyoshi.TabIndex = 0
        Me.chkHyoshi.Text = "表紙"
        '
        'chkGakusyu
        '
        Me.chkGakusyu.AutoSize = True
        Me.chkGakusyu.Checked = True
        Me.chkGakusyu.Location = New System.Drawing.Point(200, 24)
        Me.chkGakusyu.Name = "chkGakusyu"
        Me.chkGakusyu.Size = New System.Drawing.Size(110, 18)
        Me.chkGakusyu.TabIndex = 1
        Me.chkGakusyu.Text = "学習のようす"
        '
        'chkSeikatsu
        '
        Me.chkSeikatsu.AutoSize = True
        Me.chkSeikatsu.Checked = True
        Me.chkSeikatsu.Location = New System.Drawing.Point(16, 54)
        Me.chkSeikatsu.Name = "chkSeikatsu"
        Me.chkSeikatsu.Size = New System.Drawing.Size(110, 18)
        Me.chkSeikatsu.TabIndex = 2
        Me.chkSeikatsu.Text = "生活のようす"
        '
        'chkSyuryosyo
        '
        Me.chkSyuryosyo.AutoSize = True
        Me.chkSyuryosyo.Checked = True
        Me.chkSyuryosyo.Location = New System.Drawing.Point(200, 54)
        Me.chkSyuryosyo.Name = "chkSyuryosyo"
        Me.chkSyuryosyo.Size = New System.Drawing.Size(68, 18)
        Me.chkSyuryosyo.TabIndex = 3
        Me.chkSyuryosyo.Text = "修了証"
        '
        'chkBlank
        '
        Me.chkBlank.AutoSize = True
        Me.chkBlank.Location = New System.Drawing.Point(16, 200)
        Me.chkBlank.Name = "chkBlank"
        Me.chkBlank.Size = New System.Drawing.Size(110, 18)
        Me.chkBlank.TabIndex = 6
        Me.chkBlank.Text = "空白印刷する"
        '
        'btnBlank
        '
        Me.btnBlank.Enabled = False
        Me.btnBlank.Location = New System.Drawing.Point(200, 194)
        Me.btnBlank.Name = "btnBlank"
        Me.btnBlank.Size = New System.Drawing.Size(160, 28)
        Me.btnBlank.TabIndex = 7
        Me.btnBlank.Text = "空白印刷の設定..."
        '
        'lblExcelPath
        '
        Me.lblExcelPath.Location = New System.Drawing.Point(16, 244)
        Me.lblExcelPath.Name = "lblExcelPath"
        Me.lblExcelPath.Size = New System.Drawing.Size(56, 20)
        Me.lblExcelPath.TabIndex = 8
        Me.lblExcelPath.Text = "出力先"
        Me.lblExcelPath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExcelPath.Visible = False
        '
        'txtExcelPath
        '
        Me.txtExcelPath.Location = New System.Drawing.Point(72, 244)
        Me.txtExcelPath.Name = "txtExcelPath"
        Me.txtExcelPath.Size = New System.Drawing.Size(300, 21)
        Me.txtExcelPath.TabIndex = 9
        Me.txtExcelPath.Visible = False
        '
        'btnExcelPath
        '
        Me.btnExcelPath.Location = New System.Drawing.Point(376, 242)
        Me.btnExcelPath.Name = "btnExcelPath"
        Me.btnExcelPath.Size = New System.Drawing.Size(64, 26)
        Me.btnExcelPath.TabIndex = 10
        Me.btnExcelPath.Text = "参照"
        Me.btnExcelPath.Visible = False
        '
        'F_Insatsu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(465, 397)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlInsatsu)
        Me.IconImage = "アイコン_印刷"
        Me.Name = "F_Insatsu"
        Me.Text = "通知表の印刷"
        Me.TitleString = "通知表の印刷"
        Me.Controls.SetChildIndex(Me.pnlInsatsu, 0)
        Me.Controls.SetChildIndex(Me.pnlBottom, 0)
        Me.pnlBottom.ResumeLayout(False)
        Me.gpbType.ResumeLayout(False)
        Me.gpbType.PerformLayout()
        Me.gpbPage.ResumeLayout(False)
        Me.gpbPage.PerformLayout()
        Me.pnlInsatsu.ResumeLayout(False)
        Me.pnlInsatsu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents pnlInsatsu As System.Windows.Forms.Panel
    Friend WithEvents gpbType As System.Windows.Forms.GroupBox
    Friend WithEvents rdbPrint As ComControl.ComRadioButton
    Friend WithEvents rdbExcel As ComControl.ComRadioButton
    Friend WithEvents lblGakunen As System.Windows.Forms.Label
    Friend WithEvents cmbGakunen As ComControl.ComClassicComboBox
    Friend WithEvents lblGaki As System.Windows.Forms.Label
    Friend WithEvents cmbGaki As ComControl.ComClassicComboBox
    Friend WithEvents gpbPage As System.Windows.Forms.GroupBox
    Friend WithEvents chkHyoshi As ComControl.ComCheckBox
    Friend WithEvents chkGakusyu As ComControl.ComCheckBox
    Friend WithEvents chkSeikatsu As ComControl.ComCheckBox
    Friend WithEvents chkSyuryosyo As ComControl.ComCheckBox
    Friend WithEvents chkBlank As ComControl.ComCheckBox
    Friend WithEvents btnBlank As ComControl.ComButton
    Friend WithEvents lblExcelPath As System.Windows.Forms.Label
    Friend WithEvents txtExcelPath As System.Windows.Forms.TextBox
    Friend WithEvents btnExcelPath As ComControl.ComButton
End Class
