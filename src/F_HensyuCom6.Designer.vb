<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuCom6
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
        Me.gpbTemplate = New System.Windows.Forms.GroupBox()
        Me.lstTemplate = New System.Windows.Forms.ListBox()
        Me.btnOK = New ComControl.ComButtonStandard()
        Me.btnCancel = New ComControl.ComButtonStandard()
        Me.gpbTemplate.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbTemplate
        '
        Me.gpbTemplate.Controls.Add(Me.lstTemplate)
        Me.gpbTemplate.Location = New System.Drawing.Point(8, 8)
        Me.gpbTemplate.Name = "gpbTemplate"
        Me.gpbTemplate.Size = New System.Drawing.Size(504, 148)
        Me.gpbTemplate.TabIndex = 0
        Me.gpbTemplate.TabStop = False
        Me.gpbTemplate.Text = "文面のテンプレート"
        '
        'lstTemplate
        '
        Me.lstTemplate.IntegralHeight = False
        Me.lstTemplate.Location = New System.Drawing.Point(8, 20)
        Me.lstTemplate.Name = "lstTemplate"
        Me.lstTemplate.Size = New System.Drawing.Size(488, 120)
        Me.lstTemplate.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(312, 164)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(416, 164)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        '
        'F_HensyuCom6
        '
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(520, 196)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbTemplate)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "F_HensyuCom6"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "修了証の文面のテンプレート"
        Me.gpbTemplate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbTemplate As System.Windows.Forms.GroupBox
    Friend WithEvents lstTemplate As System.Windows.Forms.ListBox
    Friend WithEvents btnOK As ComControl.ComButtonStandard
    Friend WithEvents btnCancel As ComControl.ComButtonStandard
End Class
