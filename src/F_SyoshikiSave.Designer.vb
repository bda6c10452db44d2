<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_SyoshikiSave
    Inherits ComControl.ComForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_SyoshikiSave))
        Me.btnNext = New ComControl.ComButtonStandard()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSyoshiki = New TsutiTextString()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lstSyoshiki = New ComControl.ComList()
        Me.btnBack = New ComControl.ComButtonStandard()
        Me.btnDelete = New ComControl.ComButtonStandard()
        Me.lblMsg2 = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.btnOK = New ComControl.ComButtonStandard()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.lblGakisei = New System.Windows.Forms.LinkLabel()
        CType(Me.txtSyoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstSyoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.SystemColors.Control
        Me.btnNext.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(280, 309)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(96, 24)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = "次へ(&N) >"
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(36, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "書式名："
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyoshiki
        '
        Me.txtSyoshiki.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtSyoshiki.HighlightText = True
        Me.txtSyoshiki.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyoshiki.Location = New System.Drawing.Point(101, 84)
        Me.txtSyoshiki.MaxLength = 36
        Me.txtSyoshiki.MoveType = ComControl.ComEdit.遷移タイプ.TABタイプ
        Me.txtSyoshiki.Name = "txtSyoshiki"
        Me.txtSyoshiki.NoChangeBackColor = False
        Me.txtSyoshiki.ScrollBarControl = True
        Me.txtSyoshiki.Size = New System.Drawing.Size(264, 24)
        Me.txtSyoshiki.TabIndex = 0
        Me.txtSyoshiki.TagSave = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(22, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "書式一覧："
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstSyoshiki
        '
        Me.lstSyoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSyoshiki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.lstSyoshiki.ListHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSyoshiki.Location = New System.Drawing.Point(101, 117)
        Me.lstSyoshiki.Name = "lstSyoshiki"
        Me.lstSyoshiki.Size = New System.Drawing.Size(264, 174)
        Me.lstSyoshiki.TabIndex = 1
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.SystemColors.Control
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(176, 309)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(96, 24)
        Me.btnBack.TabIndex = 3
        Me.btnBack.Text = "< 戻る(&B)"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.Control
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(72, 309)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 24)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'lblMsg2
        '
        Me.lblMsg2.BackColor = System.Drawing.Color.White
        Me.lblMsg2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblMsg2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMsg2.Location = New System.Drawing.Point(0, 0)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(392, 72)
        Me.lblMsg2.TabIndex = 85
        Me.lblMsg2.Text = "書式名を入力するか" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書式一覧から選択して下さい。"
        Me.lblMsg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.White
        Me.lblMsg.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblMsg.Image = CType(resources.GetObject("lblMsg.Image"), System.Drawing.Image)
        Me.lblMsg.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblMsg.Location = New System.Drawing.Point(0, 0)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(394, 72)
        Me.lblMsg.TabIndex = 86
        Me.lblMsg.Text = "ひまわり先生XXXX " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "通知表作成ウィザード" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "STEP2 書式の選択"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(176, 309)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.CausesValidation = False
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(280, 309)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "キャンセル"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'lblGakisei
        '
        Me.lblGakisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakisei.Location = New System.Drawing.Point(85, 340)
        Me.lblGakisei.Name = "lblGakisei"
        Me.lblGakisei.Size = New System.Drawing.Size(116, 23)
        Me.lblGakisei.TabIndex = 87
        Me.lblGakisei.TabStop = True
        Me.lblGakisei.Text = "学期制の変更"
        Me.lblGakisei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_SyoshikiSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(394, 377)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblGakisei)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.lblMsg2)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lstSyoshiki)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSyoshiki)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_SyoshikiSave"
        Me.Tag = ""
        Me.Text = "保存方法/通知表作成ウィザード"
        CType(Me.txtSyoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstSyoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As ComControl.ComButtonStandard
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents txtSyoshiki As TsutiTextString
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents lstSyoshiki As ComControl.ComList
    Friend WithEvents btnBack As ComControl.ComButtonStandard
    Friend WithEvents btnDelete As ComControl.ComButtonStandard
    Friend WithEvents lblMsg2 As Windows.Forms.Label
    Friend WithEvents lblMsg As Windows.Forms.Label
    Friend WithEvents btnOK As ComControl.ComButtonStandard
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents lblGakisei As LinkLabel
End Class
