<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuGak8
    Inherits PRJ_TsutiSakusei.TsutiSubForm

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
        Dim DefaultScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim DefaultScrollBarRenderer2 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder2 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder3 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder4 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuGak8))
        Dim InputMap3 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap
        Dim InputMap4 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap
        Me.gpbHensyuGak2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnDown = New ComControl.ComButtonStandard
        Me.btnUp = New ComControl.ComButtonStandard
        Me.Label4 = New System.Windows.Forms.Label
        Me.sprGakusyuKyokaSort = New ComSpread.ComSpread
        Me.sprGakusyuKyokaSort_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.btnClose = New ComControl.ComButtonStandard
        Me.gpbHensyuGak2.SuspendLayout()
        CType(Me.sprGakusyuKyokaSort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprGakusyuKyokaSort_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbHensyuGak2
        '
        Me.gpbHensyuGak2.Controls.Add(Me.Label3)
        Me.gpbHensyuGak2.Controls.Add(Me.btnDown)
        Me.gpbHensyuGak2.Controls.Add(Me.btnUp)
        Me.gpbHensyuGak2.Controls.Add(Me.Label4)
        Me.gpbHensyuGak2.Controls.Add(Me.sprGakusyuKyokaSort)
        Me.gpbHensyuGak2.Controls.Add(Me.btnClose)
        Me.gpbHensyuGak2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuGak2.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuGak2.Name = "gpbHensyuGak2"
        Me.gpbHensyuGak2.Size = New System.Drawing.Size(326, 495)
        Me.gpbHensyuGak2.TabIndex = 0
        Me.gpbHensyuGak2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(259, 14)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "▲▼ボタンで教科を並び替えて下さい。"
        '
        'btnDown
        '
        Me.btnDown.BackColor = System.Drawing.SystemColors.Control
        Me.btnDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.btnDown.Location = New System.Drawing.Point(284, 278)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(32, 32)
        Me.btnDown.TabIndex = 2
        Me.btnDown.Text = "▼"
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'btnUp
        '
        Me.btnUp.BackColor = System.Drawing.SystemColors.Control
        Me.btnUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!)
        Me.btnUp.Location = New System.Drawing.Point(284, 208)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(32, 32)
        Me.btnUp.TabIndex = 1
        Me.btnUp.Text = "▲"
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(273, 14)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "教科別所見の教科名と並びを編集します。"
        '
        'sprGakusyuKyokaSort
        '
        Me.sprGakusyuKyokaSort.AccessibleDescription = "sprSettei, Sheet1, Row 0, Column 0, 順番"
        Me.sprGakusyuKyokaSort.AllowUserToTouchZoom = False
        Me.sprGakusyuKyokaSort.AllowUserZoom = False
        Me.sprGakusyuKyokaSort.BackColor = System.Drawing.Color.LightYellow
        Me.sprGakusyuKyokaSort.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprGakusyuKyokaSort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprGakusyuKyokaSort.CellModified = False
        Me.sprGakusyuKyokaSort.ClipboardPasteFlg = True
        Me.sprGakusyuKyokaSort.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprGakusyuKyokaSort.DownKeyAction = ComSpread.ComSpread.移動方向.下
        Me.sprGakusyuKyokaSort.EditCell = Nothing
        Me.sprGakusyuKyokaSort.EditModePermanent = True
        Me.sprGakusyuKyokaSort.EditModeReplace = True
        Me.sprGakusyuKyokaSort.EnterKeyAction = ComSpread.ComSpread.移動方向.右
        Me.sprGakusyuKyokaSort.EnterMove = True
        Me.sprGakusyuKyokaSort.ExcelPaste = False
        Me.sprGakusyuKyokaSort.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.COMMON
        Me.sprGakusyuKyokaSort.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.COMMON
        Me.sprGakusyuKyokaSort.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprGakusyuKyokaSort.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprGakusyuKyokaSort.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyuKyokaSort.HorizontalScrollBar.Name = ""
        Me.sprGakusyuKyokaSort.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer1
        Me.sprGakusyuKyokaSort.HorizontalScrollBar.TabIndex = 0
        Me.sprGakusyuKyokaSort.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprGakusyuKyokaSort.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyuKyokaSort.LastExecActionH = ComSpread.ComSpread.最終セルアクション.COMMON
        Me.sprGakusyuKyokaSort.LastExecActionV = ComSpread.ComSpread.最終セルアクション.COMMON
        Me.sprGakusyuKyokaSort.Location = New System.Drawing.Point(11, 72)
        Me.sprGakusyuKyokaSort.MoveCellAction = ComSpread.ComSpread.カーソル方向.上
        Me.sprGakusyuKyokaSort.Name = "sprGakusyuKyokaSort"
        Me.sprGakusyuKyokaSort.PairSpread = Nothing
        Me.sprGakusyuKyokaSort.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.None
        Me.sprGakusyuKyokaSort.PasteFromExcel = False
        Me.sprGakusyuKyokaSort.PasteNextSpread = Nothing
        Me.sprGakusyuKyokaSort.RetainSelectionBlock = False
        Me.sprGakusyuKyokaSort.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprGakusyuKyokaSort.ScrollBarControl = True
        Me.sprGakusyuKyokaSort.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprGakusyuKyokaSort.SetContextMenu = True
        Me.sprGakusyuKyokaSort.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprGakusyuKyokaSort_Sheet1})
        Me.sprGakusyuKyokaSort.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.左
        Me.sprGakusyuKyokaSort.ShowGrippersInEditingStatus = False
        Me.sprGakusyuKyokaSort.Size = New System.Drawing.Size(256, 375)
        Me.sprGakusyuKyokaSort.SubjectWordWrapEndRow = Nothing
        Me.sprGakusyuKyokaSort.SubjectWordWrapPairMoveRow = -1
        Me.sprGakusyuKyokaSort.SubjectWordWrapStaRow = Nothing
        Me.sprGakusyuKyokaSort.TabIndex = 0
        Me.sprGakusyuKyokaSort.TabKeyAction = ComSpread.ComSpread.移動方向.右折返し
        Me.sprGakusyuKyokaSort.TangenWordWrapEndColumn = Nothing
        Me.sprGakusyuKyokaSort.TangenWordWrapStaColumn = Nothing
        Me.sprGakusyuKyokaSort.UpKeyAction = ComSpread.ComSpread.移動方向.上
        Me.sprGakusyuKyokaSort.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprGakusyuKyokaSort.VerticalScrollBar.Name = ""
        Me.sprGakusyuKyokaSort.VerticalScrollBar.Renderer = DefaultScrollBarRenderer2
        Me.sprGakusyuKyokaSort.VerticalScrollBar.TabIndex = 1
        Me.sprGakusyuKyokaSort.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        InputMap3.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprGakusyuKyokaSort.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap3)
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap4.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprGakusyuKyokaSort.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap4)
        Me.sprGakusyuKyokaSort.SetViewportTopRow(0, 0, 1)
        Me.sprGakusyuKyokaSort.SetActiveViewport(0, -1, 0)
        '
        'sprGakusyuKyokaSort_Sheet1
        '
        Me.sprGakusyuKyokaSort_Sheet1.Reset()
        Me.sprGakusyuKyokaSort_Sheet1.SheetName = "Sheet1"
        Me.sprGakusyuKyokaSort_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprGakusyuKyokaSort_Sheet1.ColumnCount = 4
        Me.sprGakusyuKyokaSort_Sheet1.ColumnFooter.RowCount = 0
        Me.sprGakusyuKyokaSort_Sheet1.RowCount = 1
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).Border = LineBorder1
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).ColumnSpan = 2
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).TabStop = False
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).Value = "教科"
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).Border = LineBorder2
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).Border = LineBorder3
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).Value = "教科コード"
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).Border = LineBorder4
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).Value = "並び順"
        Me.sprGakusyuKyokaSort_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprGakusyuKyokaSort_Sheet1.ColumnFooter.RowCount = 0
        Me.sprGakusyuKyokaSort_Sheet1.ColumnHeader.Visible = False
        Me.sprGakusyuKyokaSort_Sheet1.Columns.Get(0).Width = 120.0!
        Me.sprGakusyuKyokaSort_Sheet1.Columns.Get(1).Width = 120.0!
        Me.sprGakusyuKyokaSort_Sheet1.Columns.Get(2).Visible = False
        Me.sprGakusyuKyokaSort_Sheet1.Columns.Get(2).Width = 100.0!
        Me.sprGakusyuKyokaSort_Sheet1.Columns.Get(3).Visible = False
        Me.sprGakusyuKyokaSort_Sheet1.Columns.Get(3).Width = 100.0!
        Me.sprGakusyuKyokaSort_Sheet1.FrozenRowCount = 1
        Me.sprGakusyuKyokaSort_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprGakusyuKyokaSort_Sheet1.RowHeader.Visible = False
        Me.sprGakusyuKyokaSort_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprGakusyuKyokaSort_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(195, 459)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'F_HensyuGak8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(342, 512)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuGak2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuGak8"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "教科名・並び順"
        Me.gpbHensyuGak2.ResumeLayout(False)
        Me.gpbHensyuGak2.PerformLayout()
        CType(Me.sprGakusyuKyokaSort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprGakusyuKyokaSort_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuGak2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents sprGakusyuKyokaSort As ComSpread.ComSpread
    Friend WithEvents sprGakusyuKyokaSort_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnDown As ComControl.ComButtonStandard
    Friend WithEvents btnUp As ComControl.ComButtonStandard
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
