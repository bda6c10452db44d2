<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_GroupEdit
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtGroup = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkSyoshiki = New System.Windows.Forms.CheckedListBox()
        Me.btnOK = New ComControl.ComButtonStandard()
        Me.btnBack = New ComControl.ComButtonStandard()
        CType(Me.txtGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(19, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(415, 39)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "グループ名を入力し、グループにまとめる書式に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "チェックを付けてください。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(34, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "グループ名："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGroup
        '
        Me.txtGroup.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGroup.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtGroup.HighlightText = True
        Me.txtGroup.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGroup.Location = New System.Drawing.Point(128, 68)
        Me.txtGroup.MaxLength = 36
        Me.txtGroup.MoveType = ComControl.ComEdit.遷移タイプ.ENTER
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.NoChangeBackColor = False
        Me.txtGroup.ScrollBarControl = True
        Me.txtGroup.Size = New System.Drawing.Size(264, 24)
        Me.txtGroup.TabIndex = 0
        Me.txtGroup.TagSave = True
        Me.txtGroup.図形プロパティ = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(48, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "書式一覧："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyoshiki
        '
        Me.chkSyoshiki.CheckOnClick = True
        Me.chkSyoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSyoshiki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkSyoshiki.Location = New System.Drawing.Point(128, 101)
        Me.chkSyoshiki.Name = "chkSyoshiki"
        Me.chkSyoshiki.Size = New System.Drawing.Size(264, 222)
        Me.chkSyoshiki.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(111, 347)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "登録"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.Control
        Me.btnBack.CausesValidation = False
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(235, 347)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(96, 24)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "戻る"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'F_GroupEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(448, 409)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkSyoshiki)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtGroup)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "F_GroupEdit"
        Me.Tag = ""
        Me.Text = "書式グループの作成"
        CType(Me.txtGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtGroup As TsutiTextString
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkSyoshiki As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnOK As ComControl.ComButtonStandard
    Friend WithEvents btnBack As ComControl.ComButtonStandard
End Class
