<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_GroupManagement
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_GroupManagement))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSyoshiki = New PRJ_TsutiSakusei.TsutiTextString()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lstSyoshiki = New ComControl.ComList()
        Me.btnEdit = New ComControl.ComButtonStandard()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.rdbType1 = New System.Windows.Forms.RadioButton()
        Me.rdbType2 = New System.Windows.Forms.RadioButton()
        Me.rdbType3 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        CType(Me.txtSyoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstSyoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(34, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "グループ名："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyoshiki
        '
        Me.txtSyoshiki.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtSyoshiki.HighlightText = True
        Me.txtSyoshiki.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyoshiki.Location = New System.Drawing.Point(128, 116)
        Me.txtSyoshiki.MaxLength = 36
        Me.txtSyoshiki.MoveType = ComControl.ComEdit.遷移タイプ.ENTER
        Me.txtSyoshiki.Name = "txtSyoshiki"
        Me.txtSyoshiki.NoChangeBackColor = False
        Me.txtSyoshiki.ScrollBarControl = True
        Me.txtSyoshiki.Size = New System.Drawing.Size(264, 24)
        Me.txtSyoshiki.TabIndex = 3
        Me.txtSyoshiki.TagSave = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(20, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "グループ一覧："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstSyoshiki
        '
        Me.lstSyoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSyoshiki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.lstSyoshiki.ListHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSyoshiki.Location = New System.Drawing.Point(128, 149)
        Me.lstSyoshiki.Name = "lstSyoshiki"
        Me.lstSyoshiki.Size = New System.Drawing.Size(264, 174)
        Me.lstSyoshiki.TabIndex = 4
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.SystemColors.Control
        Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(111, 347)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(96, 24)
        Me.btnEdit.TabIndex = 5
        Me.btnEdit.Text = "作成/変更"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.CausesValidation = False
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(235, 347)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'rdbType1
        '
        Me.rdbType1.AutoSize = True
        Me.rdbType1.Checked = True
        Me.rdbType1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbType1.Location = New System.Drawing.Point(87, 62)
        Me.rdbType1.Name = "rdbType1"
        Me.rdbType1.Size = New System.Drawing.Size(53, 17)
        Me.rdbType1.TabIndex = 0
        Me.rdbType1.TabStop = True
        Me.rdbType1.Text = "新規"
        Me.rdbType1.UseVisualStyleBackColor = True
        '
        'rdbType2
        '
        Me.rdbType2.AutoSize = True
        Me.rdbType2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbType2.Location = New System.Drawing.Point(197, 62)
        Me.rdbType2.Name = "rdbType2"
        Me.rdbType2.Size = New System.Drawing.Size(53, 17)
        Me.rdbType2.TabIndex = 1
        Me.rdbType2.Text = "変更"
        Me.rdbType2.UseVisualStyleBackColor = True
        '
        'rdbType3
        '
        Me.rdbType3.AutoSize = True
        Me.rdbType3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbType3.Location = New System.Drawing.Point(300, 62)
        Me.rdbType3.Name = "rdbType3"
        Me.rdbType3.Size = New System.Drawing.Size(53, 17)
        Me.rdbType3.TabIndex = 2
        Me.rdbType3.Text = "解除"
        Me.rdbType3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(19, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(415, 39)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "学校内で複数の通知表書式データを使用する際に、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "グループ化によりファイルを１つにまとめることができ" & _
            "ます。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMessage.Location = New System.Drawing.Point(21, 84)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(415, 22)
        Me.lblMessage.TabIndex = 7
        Me.lblMessage.Text = "新しい書式グループを作成します。"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_GroupManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(448, 409)
        Me.ControlBox = False
        Me.Controls.Add(Me.rdbType3)
        Me.Controls.Add(Me.rdbType2)
        Me.Controls.Add(Me.rdbType1)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.lstSyoshiki)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSyoshiki)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_GroupManagement"
        Me.Tag = ""
        Me.Text = "書式グループの編集/解除"
        CType(Me.txtSyoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstSyoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSyoshiki As TsutiTextString
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lstSyoshiki As ComControl.ComList
    Friend WithEvents btnEdit As ComControl.ComButtonStandard
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents rdbType1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbType2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbType3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
End Class
