<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Tsuika1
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
        Me.components = New System.ComponentModel.Container
        Me.grbType = New System.Windows.Forms.GroupBox
        Me.rdbText = New ComControl.ComRadioButton
        Me.rdbImage = New ComControl.ComRadioButton
        Me.rdbTable = New ComControl.ComRadioButton
        Me.grbText = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtText = New ComControl.ComEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtFontSize = New ComControl.ComNumber
        Me.lblPt = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbFont = New PRJ_TsutiSakusei.TsutiFontCombo
        Me.chkFontBold = New ComControl.ComCheckBox
        Me.chkFontItalic = New ComControl.ComCheckBox
        Me.chkFontUnderline = New ComControl.ComCheckBox
        Me.chkTextHoko = New ComControl.ComCheckBox
        Me.chkKeisen = New ComControl.ComCheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbHAlign = New ComControl.ComClassicComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbVAlign = New ComControl.ComClassicComboBox
        Me.grbImage = New System.Windows.Forms.GroupBox
        Me.rdbImageFile = New ComControl.ComRadioButton
        Me.rdbLinkImage = New ComControl.ComRadioButton
        Me.txtFileName = New ComControl.ComEdit
        Me.btnFile = New ComControl.ComButtonStandard
        Me.picImage = New System.Windows.Forms.PictureBox
        Me.grbTable = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnOK = New ComControl.ComButtonStandard
        Me.btnClose = New ComControl.ComButtonStandard
        Me.grbType.SuspendLayout()
        Me.grbText.SuspendLayout()
        Me.grbImage.SuspendLayout()
        Me.grbTable.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grbType
        '
        Me.grbType.Controls.Add(Me.rdbText)
        Me.grbType.Controls.Add(Me.rdbImage)
        Me.grbType.Controls.Add(Me.rdbTable)
        Me.grbType.Location = New System.Drawing.Point(8, 8)
        Me.grbType.Name = "grbType"
        Me.grbType.Size = New System.Drawing.Size(512, 48)
        Me.grbType.TabIndex = 0
        Me.grbType.TabStop = False
        Me.grbType.Text = "項目の種類"
        '
        'rdbText
        '
        Me.rdbText.Checked = True
        Me.rdbText.Location = New System.Drawing.Point(16, 18)
        Me.rdbText.Name = "rdbText"
        Me.rdbText.Size = New System.Drawing.Size(88, 24)
        Me.rdbText.TabIndex = 0
        Me.rdbText.TabStop = True
        Me.rdbText.Text = "文字"
        '
        'rdbImage
        '
        Me.rdbImage.Location = New System.Drawing.Point(112, 18)
        Me.rdbImage.Name = "rdbImage"
        Me.rdbImage.Size = New System.Drawing.Size(88, 24)
        Me.rdbImage.TabIndex = 1
        Me.rdbImage.Text = "画像"
        '
        'rdbTable
        '
        Me.rdbTable.Location = New System.Drawing.Point(208, 18)
        Me.rdbTable.Name = "rdbTable"
        Me.rdbTable.Size = New System.Drawing.Size(88, 24)
        Me.rdbTable.TabIndex = 2
        Me.rdbTable.Text = "表"
        '
        'grbText
        '
        Me.grbText.Controls.Add(Me.Label10)
        Me.grbText.Controls.Add(Me.txtText)
        Me.grbText.Controls.Add(Me.Label12)
        Me.grbText.Controls.Add(Me.txtFontSize)
        Me.grbText.Controls.Add(Me.lblPt)
        Me.grbText.Controls.Add(Me.Label7)
        Me.grbText.Controls.Add(Me.cmbFont)
        Me.grbText.Controls.Add(Me.chkFontBold)
        Me.grbText.Controls.Add(Me.chkFontItalic)
        Me.grbText.Controls.Add(Me.chkFontUnderline)
        Me.grbText.Controls.Add(Me.chkTextHoko)
        Me.grbText.Controls.Add(Me.chkKeisen)
        Me.grbText.Controls.Add(Me.Label11)
        Me.grbText.Controls.Add(Me.cmbHAlign)
        Me.grbText.Controls.Add(Me.Label6)
        Me.grbText.Controls.Add(Me.cmbVAlign)
        Me.grbText.Location = New System.Drawing.Point(8, 64)
        Me.grbText.Name = "grbText"
        Me.grbText.Size = New System.Drawing.Size(512, 264)
        Me.grbText.TabIndex = 1
        Me.grbText.TabStop = False
        Me.grbText.Text = "文字"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 40)
        Me.Label10.Text = "表示する文字"
        '
        'txtText
        '
        Me.txtText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtText.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtText.Location = New System.Drawing.Point(88, 20)
        Me.txtText.MaxLength = 4000
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtText.Size = New System.Drawing.Size(416, 96)
        Me.txtText.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 20)
        Me.Label12.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        '
        'txtFontSize
        '
        Me.txtFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFontSize.Location = New System.Drawing.Point(88, 128)
        Me.txtFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFontSize.Name = "txtFontSize"
        Me.txtFontSize.Size = New System.Drawing.Size(40, 20)
        Me.txtFontSize.TabIndex = 1
        '
        'lblPt
        '
        Me.lblPt.Location = New System.Drawing.Point(130, 128)
        Me.lblPt.Name = "lblPt"
        Me.lblPt.Size = New System.Drawing.Size(24, 20)
        Me.lblPt.Text = "pt"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 20)
        Me.Label7.Text = "ﾌｫﾝﾄﾀｲﾌﾟ"
        '
        'cmbFont
        '
        Me.cmbFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFont.Location = New System.Drawing.Point(88, 160)
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Size = New System.Drawing.Size(216, 20)
        Me.cmbFont.TabIndex = 2
        Me.cmbFont.図形プロパティ = ""
        '
        'chkFontBold
        '
        Me.chkFontBold.Location = New System.Drawing.Point(8, 192)
        Me.chkFontBold.Name = "chkFontBold"
        Me.chkFontBold.Size = New System.Drawing.Size(64, 20)
        Me.chkFontBold.TabIndex = 3
        Me.chkFontBold.Text = "太字"
        '
        'chkFontItalic
        '
        Me.chkFontItalic.Location = New System.Drawing.Point(80, 192)
        Me.chkFontItalic.Name = "chkFontItalic"
        Me.chkFontItalic.Size = New System.Drawing.Size(64, 20)
        Me.chkFontItalic.TabIndex = 4
        Me.chkFontItalic.Text = "斜体"
        '
        'chkFontUnderline
        '
        Me.chkFontUnderline.Location = New System.Drawing.Point(152, 192)
        Me.chkFontUnderline.Name = "chkFontUnderline"
        Me.chkFontUnderline.Size = New System.Drawing.Size(64, 20)
        Me.chkFontUnderline.TabIndex = 5
        Me.chkFontUnderline.Text = "下線"
        '
        'chkTextHoko
        '
        Me.chkTextHoko.Location = New System.Drawing.Point(224, 192)
        Me.chkTextHoko.Name = "chkTextHoko"
        Me.chkTextHoko.Size = New System.Drawing.Size(80, 20)
        Me.chkTextHoko.TabIndex = 6
        Me.chkTextHoko.Text = "縦書き"
        '
        'chkKeisen
        '
        Me.chkKeisen.Location = New System.Drawing.Point(312, 192)
        Me.chkKeisen.Name = "chkKeisen"
        Me.chkKeisen.Size = New System.Drawing.Size(120, 20)
        Me.chkKeisen.TabIndex = 7
        Me.chkKeisen.Text = "罫線で囲む"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 20)
        Me.Label11.Text = "横位置"
        '
        'cmbHAlign
        '
        Me.cmbHAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHAlign.Location = New System.Drawing.Point(88, 224)
        Me.cmbHAlign.Name = "cmbHAlign"
        Me.cmbHAlign.Size = New System.Drawing.Size(120, 20)
        Me.cmbHAlign.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(224, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 20)
        Me.Label6.Text = "縦位置"
        '
        'cmbVAlign
        '
        Me.cmbVAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVAlign.Location = New System.Drawing.Point(304, 224)
        Me.cmbVAlign.Name = "cmbVAlign"
        Me.cmbVAlign.Size = New System.Drawing.Size(120, 20)
        Me.cmbVAlign.TabIndex = 9
        '
        'grbImage
        '
        Me.grbImage.Controls.Add(Me.rdbImageFile)
        Me.grbImage.Controls.Add(Me.rdbLinkImage)
        Me.grbImage.Controls.Add(Me.txtFileName)
        Me.grbImage.Controls.Add(Me.btnFile)
        Me.grbImage.Controls.Add(Me.picImage)
        Me.grbImage.Location = New System.Drawing.Point(8, 64)
        Me.grbImage.Name = "grbImage"
        Me.grbImage.Size = New System.Drawing.Size(512, 264)
        Me.grbImage.TabIndex = 2
        Me.grbImage.TabStop = False
        Me.grbImage.Text = "画像"
        Me.grbImage.Visible = False
        '
        'rdbImageFile
        '
        Me.rdbImageFile.Checked = True
        Me.rdbImageFile.Location = New System.Drawing.Point(8, 20)
        Me.rdbImageFile.Name = "rdbImageFile"
        Me.rdbImageFile.Size = New System.Drawing.Size(120, 24)
        Me.rdbImageFile.TabIndex = 0
        Me.rdbImageFile.TabStop = True
        Me.rdbImageFile.Text = "画像ファイル"
        '
        'rdbLinkImage
        '
        Me.rdbLinkImage.Location = New System.Drawing.Point(136, 20)
        Me.rdbLinkImage.Name = "rdbLinkImage"
        Me.rdbLinkImage.Size = New System.Drawing.Size(200, 24)
        Me.rdbLinkImage.TabIndex = 1
        Me.rdbLinkImage.Text = "児童の写真(リンク画像)"
        '
        'txtFileName
        '
        Me.txtFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFileName.Location = New System.Drawing.Point(8, 50)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.ReadOnly = True
        Me.txtFileName.Size = New System.Drawing.Size(408, 20)
        Me.txtFileName.TabIndex = 2
        '
        'btnFile
        '
        Me.btnFile.BackColor = System.Drawing.SystemColors.Control
        Me.btnFile.UseVisualStyleBackColor = False
        Me.btnFile.Location = New System.Drawing.Point(424, 48)
        Me.btnFile.Name = "btnFile"
        Me.btnFile.Size = New System.Drawing.Size(80, 24)
        Me.btnFile.TabIndex = 3
        Me.btnFile.Text = "参照..."
        '
        'picImage
        '
        Me.picImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picImage.Location = New System.Drawing.Point(8, 80)
        Me.picImage.Name = "picImage"
        Me.picImage.Size = New System.Drawing.Size(496, 176)
        Me.picImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picImage.TabStop = False
        '
        'grbTable
        '
        Me.grbTable.Controls.Add(Me.Label1)
        Me.grbTable.Location = New System.Drawing.Point(8, 64)
        Me.grbTable.Name = "grbTable"
        Me.grbTable.Size = New System.Drawing.Size(512, 264)
        Me.grbTable.TabIndex = 3
        Me.grbTable.TabStop = False
        Me.grbTable.Text = "表"
        Me.grbTable.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(496, 40)
        Me.Label1.Text = "「OK」を押すと表の作成画面が開きます。"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.UseVisualStyleBackColor = False
        Me.btnOK.Location = New System.Drawing.Point(320, 340)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.UseVisualStyleBackColor = False
        Me.btnClose.Location = New System.Drawing.Point(424, 340)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "キャンセル"
        '
        'F_Tsuika1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(528, 376)
        Me.Controls.Add(Me.grbType)
        Me.Controls.Add(Me.grbText)
        Me.Controls.Add(Me.grbImage)
        Me.Controls.Add(Me.grbTable)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Tsuika1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "項目の追加"
        Me.grbType.ResumeLayout(False)
        Me.grbText.ResumeLayout(False)
        Me.grbText.PerformLayout()
        Me.grbImage.ResumeLayout(False)
        Me.grbImage.PerformLayout()
        Me.grbTable.ResumeLayout(False)
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grbType As System.Windows.Forms.GroupBox
    Friend WithEvents rdbText As ComControl.ComRadioButton
    Friend WithEvents rdbImage As ComControl.ComRadioButton
    Friend WithEvents rdbTable As ComControl.ComRadioButton
    Friend WithEvents grbText As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtText As ComControl.ComEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFontSize As ComControl.ComNumber
    Friend WithEvents lblPt As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbFont As PRJ_TsutiSakusei.TsutiFontCombo
    Friend WithEvents chkFontBold As ComControl.ComCheckBox
    Friend WithEvents chkFontItalic As ComControl.ComCheckBox
    Friend WithEvents chkFontUnderline As ComControl.ComCheckBox
    Friend WithEvents chkTextHoko As ComControl.ComCheckBox
    Friend WithEvents chkKeisen As ComControl.ComCheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbHAlign As ComControl.ComClassicComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbVAlign As ComControl.ComClassicComboBox
    Friend WithEvents grbImage As System.Windows.Forms.GroupBox
    Friend WithEvents rdbImageFile As ComControl.ComRadioButton
    Friend WithEvents rdbLinkImage As ComControl.ComRadioButton
    Friend WithEvents txtFileName As ComControl.ComEdit
    Friend WithEvents btnFile As ComControl.ComButtonStandard
    Friend WithEvents picImage As System.Windows.Forms.PictureBox
    Friend WithEvents grbTable As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As ComControl.ComButtonStandard
    Friend WithEvents btnClose As ComControl.ComButtonStandard
End Class
