<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Tsuika3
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
        Dim DefaultScrollBarRenderer33 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim DefaultScrollBarRenderer34 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim DefaultScrollBarRenderer35 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim LineBorder58 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType25 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder16 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType26 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder17 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType27 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder2 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType28 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim DefaultScrollBarRenderer28 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim DefaultScrollBarRenderer29 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim LineBorder18 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType29 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder19 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType30 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder20 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType31 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim LineBorder21 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType32 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Tsuika3))
        Dim InputMap23 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap
        Dim InputMap22 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap
        Dim InputMap21 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap
        Dim InputMap24 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap
        Me.btnClose = New ComControl.ComButtonStandard
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsMenuCells = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmRowIns = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmRowAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmRowDel = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmColIns = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmColAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmColDel = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbKomoku1 = New System.Windows.Forms.GroupBox
        Me.sprYobi2 = New ComSpread.ComSpread
        Me.sprYobi2_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.sprYobi1 = New ComSpread.ComSpread
        Me.sprYobi1_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnSeiNenkan = New ComControl.ComButtonStandard
        Me.cmbYobGaki = New ComControl.ComClassicComboBox
        Me.cmbYobNen = New ComControl.ComClassicComboBox
        Me.cmsMenu.SuspendLayout()
        Me.cmsMenuCells.SuspendLayout()
        Me.gpbKomoku1.SuspendLayout()
        CType(Me.sprYobi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprYobi2_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprYobi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprYobi1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(728, 456)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCut, Me.tsmCopy, Me.tsmPaste, Me.tsmClear})
        Me.cmsMenu.Name = "cmsSyuuan"
        Me.cmsMenu.Size = New System.Drawing.Size(125, 92)
        '
        'tsmCut
        '
        Me.tsmCut.Name = "tsmCut"
        Me.tsmCut.Size = New System.Drawing.Size(124, 22)
        Me.tsmCut.Text = "切り取り"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(124, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'tsmPaste
        '
        Me.tsmPaste.Name = "tsmPaste"
        Me.tsmPaste.Size = New System.Drawing.Size(124, 22)
        Me.tsmPaste.Text = "貼り付け"
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Size = New System.Drawing.Size(124, 22)
        Me.tsmClear.Text = "クリア"
        '
        'cmsMenuCells
        '
        Me.cmsMenuCells.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmRowIns, Me.tsmRowAdd, Me.tsmRowDel, Me.ToolStripSeparator9, Me.tsmColIns, Me.tsmColAdd, Me.tsmColDel})
        Me.cmsMenuCells.Name = "cmsSyuuan"
        Me.cmsMenuCells.Size = New System.Drawing.Size(113, 142)
        '
        'tsmRowIns
        '
        Me.tsmRowIns.Name = "tsmRowIns"
        Me.tsmRowIns.Size = New System.Drawing.Size(112, 22)
        Me.tsmRowIns.Text = "行挿入"
        '
        'tsmRowAdd
        '
        Me.tsmRowAdd.Name = "tsmRowAdd"
        Me.tsmRowAdd.Size = New System.Drawing.Size(112, 22)
        Me.tsmRowAdd.Text = "行追加"
        '
        'tsmRowDel
        '
        Me.tsmRowDel.Name = "tsmRowDel"
        Me.tsmRowDel.Size = New System.Drawing.Size(112, 22)
        Me.tsmRowDel.Text = "行削除"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(109, 6)
        '
        'tsmColIns
        '
        Me.tsmColIns.Name = "tsmColIns"
        Me.tsmColIns.Size = New System.Drawing.Size(112, 22)
        Me.tsmColIns.Text = "列挿入"
        '
        'tsmColAdd
        '
        Me.tsmColAdd.Name = "tsmColAdd"
        Me.tsmColAdd.Size = New System.Drawing.Size(112, 22)
        Me.tsmColAdd.Text = "列追加"
        '
        'tsmColDel
        '
        Me.tsmColDel.Name = "tsmColDel"
        Me.tsmColDel.Size = New System.Drawing.Size(112, 22)
        Me.tsmColDel.Text = "列削除"
        '
        'gpbKomoku1
        '
        Me.gpbKomoku1.Controls.Add(Me.sprYobi2)
        Me.gpbKomoku1.Controls.Add(Me.sprYobi1)
        Me.gpbKomoku1.Controls.Add(Me.Label2)
        Me.gpbKomoku1.Controls.Add(Me.Label4)
        Me.gpbKomoku1.Controls.Add(Me.Label5)
        Me.gpbKomoku1.Controls.Add(Me.Label1)
        Me.gpbKomoku1.Controls.Add(Me.Label3)
        Me.gpbKomoku1.Controls.Add(Me.Label7)
        Me.gpbKomoku1.Controls.Add(Me.btnSeiNenkan)
        Me.gpbKomoku1.Controls.Add(Me.cmbYobGaki)
        Me.gpbKomoku1.Controls.Add(Me.cmbYobNen)
        Me.gpbKomoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbKomoku1.Location = New System.Drawing.Point(8, 8)
        Me.gpbKomoku1.Name = "gpbKomoku1"
        Me.gpbKomoku1.Size = New System.Drawing.Size(826, 440)
        Me.gpbKomoku1.TabIndex = 0
        Me.gpbKomoku1.TabStop = False
        Me.gpbKomoku1.Text = "予備項目名設定"
        '
        'sprYobi2
        '
        Me.sprYobi2.AccessibleDescription = "sprSettei, Sheet1, Row 0, Column 0, 表示"
        Me.sprYobi2.AllowUserToTouchZoom = False
        Me.sprYobi2.AllowUserZoom = False
        Me.sprYobi2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sprYobi2.BackColor = System.Drawing.Color.LightYellow
        Me.sprYobi2.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprYobi2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprYobi2.CellModified = False
        Me.sprYobi2.ClipboardPasteFlg = True
        Me.sprYobi2.ColumnsFromExcel = 2
        Me.sprYobi2.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprYobi2.DownKeyAction = ComSpread.ComSpread.移動方向.Next
        Me.sprYobi2.EditCell = Nothing
        Me.sprYobi2.EditModePermanent = True
        Me.sprYobi2.EditModeReplace = True
        Me.sprYobi2.EnterKeyAction = ComSpread.ComSpread.移動方向.Down
        Me.sprYobi2.EnterMove = True
        Me.sprYobi2.ExcelPaste = False
        Me.sprYobi2.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.Top
        Me.sprYobi2.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.Top
        Me.sprYobi2.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprYobi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprYobi2.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYobi2.HorizontalScrollBar.Name = ""
        Me.sprYobi2.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer33
        Me.sprYobi2.HorizontalScrollBar.TabIndex = 0
        Me.sprYobi2.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprYobi2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi2.LastExecActionH = ComSpread.ComSpread.最終セルアクション.Bottom
        Me.sprYobi2.LastExecActionV = ComSpread.ComSpread.最終セルアクション.Bottom
        Me.sprYobi2.Location = New System.Drawing.Point(384, 56)
        Me.sprYobi2.MoveCellAction = ComSpread.ComSpread.カーソル方向.Right
        Me.sprYobi2.Name = "sprYobi2"
        Me.sprYobi2.PairSpread = Nothing
        Me.sprYobi2.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Both
        Me.sprYobi2.PasteFromExcel = True
        Me.sprYobi2.PasteNextSpread = Nothing
        Me.sprYobi2.RetainSelectionBlock = False
        Me.sprYobi2.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprYobi2.ScrollBarControl = True
        Me.sprYobi2.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprYobi2.SetContextMenu = True
        Me.sprYobi2.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprYobi2_Sheet1})
        Me.sprYobi2.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.Left
        Me.sprYobi2.ShowGrippersInEditingStatus = False
        Me.sprYobi2.Size = New System.Drawing.Size(416, 273)
        Me.sprYobi2.SubjectWordWrapEndRow = Nothing
        Me.sprYobi2.SubjectWordWrapPairMoveRow = -1
        Me.sprYobi2.SubjectWordWrapStaRow = Nothing
        Me.sprYobi2.TabIndex = 4
        Me.sprYobi2.TabKeyAction = ComSpread.ComSpread.移動方向.Right
        Me.sprYobi2.TangenWordWrapEndColumn = Nothing
        Me.sprYobi2.TangenWordWrapStaColumn = Nothing
        Me.sprYobi2.UpKeyAction = ComSpread.ComSpread.移動方向.Previous
        Me.sprYobi2.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYobi2.VerticalScrollBar.Name = ""
        Me.sprYobi2.VerticalScrollBar.Renderer = DefaultScrollBarRenderer34
        Me.sprYobi2.VerticalScrollBar.TabIndex = 1
        Me.sprYobi2.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        InputMap23.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprYobi2.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap23)
        InputMap22.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap22.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap22.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap22.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap22.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprYobi2.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap22)
        Me.sprYobi2.SetViewportLeftColumn(0, 0, 2)
        Me.sprYobi2.SetViewportTopRow(0, 0, 1)
        Me.sprYobi2.SetActiveViewport(0, -1, -1)
        '
        'sprYobi2_Sheet1
        '
        Me.sprYobi2_Sheet1.Reset()
        Me.sprYobi2_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprYobi2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprYobi2_Sheet1.ColumnCount = 4
        Me.sprYobi2_Sheet1.ColumnFooter.RowCount = 0
        Me.sprYobi2_Sheet1.RowCount = 1
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).Border = LineBorder58
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).CellType = TextCellType25
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).TabStop = False
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).Value = "表示"
        Me.sprYobi2_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).Border = LineBorder1
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).CellType = TextCellType26
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).Value = "番号"
        Me.sprYobi2_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).Border = LineBorder16
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).CellType = TextCellType27
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).Value = "予備項目名"
        Me.sprYobi2_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).Border = LineBorder17
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).CellType = TextCellType28
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).Value = "目安の文字数"
        Me.sprYobi2_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi2_Sheet1.ColumnFooter.RowCount = 0
        Me.sprYobi2_Sheet1.ColumnHeader.Visible = False
        Me.sprYobi2_Sheet1.Columns.Get(0).Width = 40.0!
        Me.sprYobi2_Sheet1.Columns.Get(1).Width = 40.0!
        Me.sprYobi2_Sheet1.Columns.Get(2).Width = 240.0!
        Me.sprYobi2_Sheet1.Columns.Get(3).Width = 96.0!
        Me.sprYobi2_Sheet1.FrozenColumnCount = 2
        Me.sprYobi2_Sheet1.FrozenRowCount = 1
        Me.sprYobi2_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprYobi2_Sheet1.RowHeader.Visible = False
        Me.sprYobi2_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprYobi2_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'sprYobi1
        '
        Me.sprYobi1.AccessibleDescription = "sprSettei, Sheet1, Row 0, Column 0, 表示"
        Me.sprYobi1.AllowUserToTouchZoom = False
        Me.sprYobi1.AllowUserZoom = False
        Me.sprYobi1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sprYobi1.BackColor = System.Drawing.Color.LightYellow
        Me.sprYobi1.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprYobi1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprYobi1.CellModified = False
        Me.sprYobi1.ClipboardPasteFlg = True
        Me.sprYobi1.ColumnsFromExcel = 1
        Me.sprYobi1.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprYobi1.DownKeyAction = ComSpread.ComSpread.移動方向.Next
        Me.sprYobi1.EditCell = Nothing
        Me.sprYobi1.EditModePermanent = True
        Me.sprYobi1.EditModeReplace = True
        Me.sprYobi1.EnterKeyAction = ComSpread.ComSpread.移動方向.Down
        Me.sprYobi1.EnterMove = True
        Me.sprYobi1.ExcelPaste = False
        Me.sprYobi1.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.Top
        Me.sprYobi1.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.Top
        Me.sprYobi1.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprYobi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprYobi1.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYobi1.HorizontalScrollBar.Name = ""
        Me.sprYobi1.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer28
        Me.sprYobi1.HorizontalScrollBar.TabIndex = 0
        Me.sprYobi1.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        Me.sprYobi1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi1.LastExecActionH = ComSpread.ComSpread.最終セルアクション.Bottom
        Me.sprYobi1.LastExecActionV = ComSpread.ComSpread.最終セルアクション.Bottom
        Me.sprYobi1.Location = New System.Drawing.Point(32, 56)
        Me.sprYobi1.MoveCellAction = ComSpread.ComSpread.カーソル方向.Right
        Me.sprYobi1.Name = "sprYobi1"
        Me.sprYobi1.PairSpread = Nothing
        Me.sprYobi1.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Both
        Me.sprYobi1.PasteFromExcel = True
        Me.sprYobi1.PasteNextSpread = Nothing
        Me.sprYobi1.RetainSelectionBlock = False
        Me.sprYobi1.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprYobi1.ScrollBarControl = True
        Me.sprYobi1.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprYobi1.SetContextMenu = True
        Me.sprYobi1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprYobi1_Sheet1})
        Me.sprYobi1.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.Left
        Me.sprYobi1.ShowGrippersInEditingStatus = False
        Me.sprYobi1.Size = New System.Drawing.Size(320, 273)
        Me.sprYobi1.SubjectWordWrapEndRow = Nothing
        Me.sprYobi1.SubjectWordWrapPairMoveRow = -1
        Me.sprYobi1.SubjectWordWrapStaRow = Nothing
        Me.sprYobi1.TabIndex = 3
        Me.sprYobi1.TabKeyAction = ComSpread.ComSpread.移動方向.Right
        Me.sprYobi1.TangenWordWrapEndColumn = Nothing
        Me.sprYobi1.TangenWordWrapStaColumn = Nothing
        Me.sprYobi1.UpKeyAction = ComSpread.ComSpread.移動方向.Previous
        Me.sprYobi1.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprYobi1.VerticalScrollBar.Name = ""
        Me.sprYobi1.VerticalScrollBar.Renderer = DefaultScrollBarRenderer29
        Me.sprYobi1.VerticalScrollBar.TabIndex = 1
        Me.sprYobi1.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
        InputMap21.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprYobi1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap21)
        InputMap24.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap24.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap24.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap24.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap24.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprYobi1.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap24)
        Me.sprYobi1.SetViewportLeftColumn(0, 0, 2)
        Me.sprYobi1.SetViewportTopRow(0, 0, 1)
        Me.sprYobi1.SetActiveViewport(0, -1, -1)
        '
        'sprYobi1_Sheet1
        '
        Me.sprYobi1_Sheet1.Reset()
        Me.sprYobi1_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprYobi1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprYobi1_Sheet1.ColumnCount = 4
        Me.sprYobi1_Sheet1.ColumnFooter.RowCount = 0
        Me.sprYobi1_Sheet1.RowCount = 1
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).Border = LineBorder18
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).CellType = TextCellType29
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).TabStop = False
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).Value = "表示"
        Me.sprYobi1_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).Border = LineBorder19
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).CellType = TextCellType30
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).Value = "番号"
        Me.sprYobi1_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).Border = LineBorder20
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).CellType = TextCellType31
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).Value = "予備項目名"
        Me.sprYobi1_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).Border = LineBorder21
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).CellType = TextCellType32
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).Value = "目安の文字数"
        Me.sprYobi1_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprYobi1_Sheet1.ColumnFooter.RowCount = 0
        Me.sprYobi1_Sheet1.ColumnHeader.Visible = False
        Me.sprYobi1_Sheet1.Columns.Get(0).Width = 40.0!
        Me.sprYobi1_Sheet1.Columns.Get(1).Width = 40.0!
        Me.sprYobi1_Sheet1.Columns.Get(2).Width = 240.0!
        Me.sprYobi1_Sheet1.Columns.Get(3).Width = 96.0!
        Me.sprYobi1_Sheet1.FrozenColumnCount = 2
        Me.sprYobi1_Sheet1.FrozenRowCount = 1
        Me.sprYobi1_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprYobi1_Sheet1.RowHeader.Visible = False
        Me.sprYobi1_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprYobi1_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(56, 400)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(665, 12)
        Me.Label2.TabIndex = 1571
        Me.Label2.Text = "・「通知表の作成」時に入力するデータが全角10文字までの場合は１～１０、記述式の場" & _
            "合は１１～２０をご利用下さい。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(256, 352)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 1570
        Me.Label4.Text = "手順③"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(304, 352)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(101, 12)
        Me.Label5.TabIndex = 1569
        Me.Label5.Text = "に表示されます。"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(56, 352)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(197, 12)
        Me.Label1.TabIndex = 1568
        Me.Label1.Text = "・[表示]にチェックを入れたものが"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(56, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(545, 12)
        Me.Label3.TabIndex = 1567
        Me.Label3.Text = "・予備項目名とは、ひまわり先生XXXX本体の「通知表の作成」で使用する際の項目名称となりま" & _
            "す。"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(400, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 20)
        Me.Label7.TabIndex = 1566
        Me.Label7.Text = "右クリックメニューで「Excelから貼り付け」ができます。"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSeiNenkan
        '
        Me.btnSeiNenkan.BackColor = System.Drawing.SystemColors.Control
        Me.btnSeiNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSeiNenkan.Location = New System.Drawing.Point(271, 12)
        Me.btnSeiNenkan.Name = "btnSeiNenkan"
        Me.btnSeiNenkan.Size = New System.Drawing.Size(89, 40)
        Me.btnSeiNenkan.TabIndex = 2
        Me.btnSeiNenkan.Text = "年間に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貼り付け"
        Me.btnSeiNenkan.UseVisualStyleBackColor = False
        '
        'cmbYobGaki
        '
        Me.cmbYobGaki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYobGaki.FirstBrank = False
        Me.cmbYobGaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYobGaki.FormattingEnabled = True
        Me.cmbYobGaki.IntegralHeight = False
        Me.cmbYobGaki.Location = New System.Drawing.Point(104, 32)
        Me.cmbYobGaki.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Horizontal
        Me.cmbYobGaki.Name = "cmbYobGaki"
        Me.cmbYobGaki.Size = New System.Drawing.Size(80, 20)
        Me.cmbYobGaki.TabIndex = 1
        Me.cmbYobGaki.Value = ""
        '
        'cmbYobNen
        '
        Me.cmbYobNen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYobNen.FirstBrank = False
        Me.cmbYobNen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYobNen.FormattingEnabled = True
        Me.cmbYobNen.IntegralHeight = False
        Me.cmbYobNen.Location = New System.Drawing.Point(32, 32)
        Me.cmbYobNen.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Horizontal
        Me.cmbYobNen.Name = "cmbYobNen"
        Me.cmbYobNen.Size = New System.Drawing.Size(64, 20)
        Me.cmbYobNen.TabIndex = 0
        Me.cmbYobNen.Value = ""
        '
        'F_Tsuika3
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(842, 701)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbKomoku1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_Tsuika3"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "予備項目名設定"
        Me.cmsMenu.ResumeLayout(False)
        Me.cmsMenuCells.ResumeLayout(False)
        Me.gpbKomoku1.ResumeLayout(False)
        Me.gpbKomoku1.PerformLayout()
        CType(Me.sprYobi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprYobi2_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprYobi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprYobi1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents cmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsMenuCells As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmRowIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRowAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRowDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmColIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmColAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmColDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpbKomoku1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbYobGaki As ComControl.ComClassicComboBox
    Friend WithEvents cmbYobNen As ComControl.ComClassicComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnSeiNenkan As ComControl.ComButtonStandard
    Friend WithEvents sprYobi1 As ComSpread.ComSpread
    Friend WithEvents sprYobi1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents sprYobi2 As ComSpread.ComSpread
    Friend WithEvents sprYobi2_Sheet1 As FarPoint.Win.Spread.SheetView
End Class
