<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuCom1
    Inherits TsutiSubForm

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
        Me.lblName = New System.Windows.Forms.Label()
        Me.gpbKeisen = New System.Windows.Forms.GroupBox()
        Me.lblTop = New System.Windows.Forms.Label()
        Me.cmbTop = New ComControl.ComClassicComboBox()
        Me.lblBottom = New System.Windows.Forms.Label()
        Me.cmbBottom = New ComControl.ComClassicComboBox()
        Me.lblLeft = New System.Windows.Forms.Label()
        Me.cmbLeft = New ComControl.ComClassicComboBox()
        Me.lblRight = New System.Windows.Forms.Label()
        Me.cmbRight = New ComControl.ComClassicComboBox()
        Me.lblLeftBottomToRightTop = New System.Windows.Forms.Label()
        Me.cmbLeftBottomToRightTop = New ComControl.ComClassicComboBox()
        Me.lblLeftTopToRightBottom = New System.Windows.Forms.Label()
        Me.cmbLeftTopToRightBottom = New ComControl.ComClassicComboBox()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.btnOK = New ComControl.ComButtonStandard()
        Me.btnCancel = New ComControl.ComButtonStandard()
        Me.gpbKeisen.SuspendLayout()
        Me.gpbSample.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(8, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(360, 20)
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbKeisen
        '
        Me.gpbKeisen.Controls.Add(Me.lblTop)
        Me.gpbKeisen.Controls.Add(Me.cmbTop)
        Me.gpbKeisen.Controls.Add(Me.lblBottom)
        Me.gpbKeisen.Controls.Add(Me.cmbBottom)
        Me.gpbKeisen.Controls.Add(Me.lblLeft)
        Me.gpbKeisen.Controls.Add(Me.cmbLeft)
        Me.gpbKeisen.Controls.Add(Me.lblRight)
        Me.gpbKeisen.Controls.Add(Me.cmbRight)
        Me.gpbKeisen.Controls.Add(Me.lblLeftBottomToRightTop)
        Me.gpbKeisen.Controls.Add(Me.cmbLeftBottomToRightTop)
        Me.gpbKeisen.Controls.Add(Me.lblLeftTopToRightBottom)
        Me.gpbKeisen.Controls.Add(Me.cmbLeftTopToRightBottom)
        Me.gpbKeisen.Location = New System.Drawing.Point(8, 32)
        Me.gpbKeisen.Name = "gpbKeisen"
        Me.gpbKeisen.Size = New System.Drawing.Size(200, 172)
        Me.gpbKeisen.TabIndex = 0
        Me.gpbKeisen.TabStop = False
        Me.gpbKeisen.Text = "罫線"
        '
        'lblTop
        '
        Me.lblTop.Location = New System.Drawing.Point(8, 22)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(72, 20)
        Me.lblTop.Text = "上"
        Me.lblTop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTop
        '
        Me.cmbTop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTop.Location = New System.Drawing.Point(80, 22)
        Me.cmbTop.Name = "cmbTop"
        Me.cmbTop.Size = New System.Drawing.Size(112, 21)
        Me.cmbTop.TabIndex = 0
        Me.cmbTop.Tag = "Top"
        '
        'lblBottom
        '
        Me.lblBottom.Location = New System.Drawing.Point(8, 46)
        Me.lblBottom.Name = "lblBottom"
        Me.lblBottom.Size = New System.Drawing.Size(72, 20)
        Me.lblBottom.Text = "下"
        Me.lblBottom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbBottom
        '
        Me.cmbBottom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBottom.Location = New System.Drawing.Point(80, 46)
        Me.cmbBottom.Name = "cmbBottom"
        Me.cmbBottom.Size = New System.Drawing.Size(112, 21)
        Me.cmbBottom.TabIndex = 1
        Me.cmbBottom.Tag = "Bottom"
        '
        'lblLeft
        '
        Me.lblLeft.Location = New System.Drawing.Point(8, 70)
        Me.lblLeft.Name = "lblLeft"
        Me.lblLeft.Size = New System.Drawing.Size(72, 20)
        Me.lblLeft.Text = "左"
        Me.lblLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLeft
        '
        Me.cmbLeft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLeft.Location = New System.Drawing.Point(80, 70)
        Me.cmbLeft.Name = "cmbLeft"
        Me.cmbLeft.Size = New System.Drawing.Size(112, 21)
        Me.cmbLeft.TabIndex = 2
        Me.cmbLeft.Tag = "Left"
        '
        'lblRight
        '
        Me.lblRight.Location = New System.Drawing.Point(8, 94)
        Me.lblRight.Name = "lblRight"
        Me.lblRight.Size = New System.Drawing.Size(72, 20)
        Me.lblRight.Text = "右"
        Me.lblRight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRight
        '
        Me.cmbRight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRight.Location = New System.Drawing.Point(80, 94)
        Me.cmbRight.Name = "cmbRight"
        Me.cmbRight.Size = New System.Drawing.Size(112, 21)
        Me.cmbRight.TabIndex = 3
        Me.cmbRight.Tag = "Right"
        '
        'lblLeftBottomToRightTop
        '
        Me.lblLeftBottomToRightTop.Location = New System.Drawing.Point(8, 118)
        Me.lblLeftBottomToRightTop.Name = "lblLeftBottomToRightTop"
        Me.lblLeftBottomToRightTop.Size = New System.Drawing.Size(72, 20)
        Me.lblLeftBottomToRightTop.Text = "斜線(／)"
        Me.lblLeftBottomToRightTop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLeftBottomToRightTop
        '
        Me.cmbLeftBottomToRightTop.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLeftBottomToRightTop.Location = New System.Drawing.Point(80, 118)
        Me.cmbLeftBottomToRightTop.Name = "cmbLeftBottomToRightTop"
        Me.cmbLeftBottomToRightTop.Size = New System.Drawing.Size(112, 21)
        Me.cmbLeftBottomToRightTop.TabIndex = 4
        Me.cmbLeftBottomToRightTop.Tag = "LeftBottomToRightTop"
        '
        'lblLeftTopToRightBottom
        '
        Me.lblLeftTopToRightBottom.Location = New System.Drawing.Point(8, 142)
        Me.lblLeftTopToRightBottom.Name = "lblLeftTopToRightBottom"
        Me.lblLeftTopToRightBottom.Size = New System.Drawing.Size(72, 20)
        Me.lblLeftTopToRightBottom.Text = "斜線(＼)"
        Me.lblLeftTopToRightBottom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLeftTopToRightBottom
        '
        Me.cmbLeftTopToRightBottom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLeftTopToRightBottom.Location = New System.Drawing.Point(80, 142)
        Me.cmbLeftTopToRightBottom.Name = "cmbLeftTopToRightBottom"
        Me.cmbLeftTopToRightBottom.Size = New System.Drawing.Size(112, 21)
        Me.cmbLeftTopToRightBottom.TabIndex = 5
        Me.cmbLeftTopToRightBottom.Tag = "LeftTopToRightBottom"
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(216, 32)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(152, 172)
        Me.gpbSample.TabIndex = 1
        Me.gpbSample.TabStop = False
        Me.gpbSample.Text = "サンプルイメージ"
        '
        'pnlSample
        '
        Me.pnlSample.BackColor = System.Drawing.Color.White
        Me.pnlSample.Location = New System.Drawing.Point(8, 20)
        Me.pnlSample.Name = "pnlSample"
        Me.pnlSample.Size = New System.Drawing.Size(136, 144)
        Me.pnlSample.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(168, 212)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(272, 212)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        '
        'F_HensyuCom1
        '
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(376, 244)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.gpbKeisen)
        Me.Controls.Add(Me.gpbSample)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "F_HensyuCom1"
        Me.ShowInTaskbar = False
        Me.Text = "スタイルの編集"
        Me.gpbKeisen.ResumeLayout(False)
        Me.gpbSample.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents gpbKeisen As System.Windows.Forms.GroupBox
    Friend WithEvents lblTop As System.Windows.Forms.Label
    Friend WithEvents cmbTop As ComControl.ComClassicComboBox
    Friend WithEvents lblBottom As System.Windows.Forms.Label
    Friend WithEvents cmbBottom As ComControl.ComClassicComboBox
    Friend WithEvents lblLeft As System.Windows.Forms.Label
    Friend WithEvents cmbLeft As ComControl.ComClassicComboBox
    Friend WithEvents lblRight As System.Windows.Forms.Label
    Friend WithEvents cmbRight As ComControl.ComClassicComboBox
    Friend WithEvents lblLeftBottomToRightTop As System.Windows.Forms.Label
    Friend WithEvents cmbLeftBottomToRightTop As ComControl.ComClassicComboBox
    Friend WithEvents lblLeftTopToRightBottom As System.Windows.Forms.Label
    Friend WithEvents cmbLeftTopToRightBottom As ComControl.ComClassicComboBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents btnOK As ComControl.ComButtonStandard
    Friend WithEvents btnCancel As ComControl.ComButtonStandard
End Class
