<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuSyu4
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
        Me.components = New System.ComponentModel.Container()
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim ScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim ScrollBarRenderer2 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder2 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder3 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim LineBorder4 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim Spin3 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuSyu4))
        Dim InputMap2 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim InputMap1 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Me.gpbHensyuSyu4 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSyuFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sprSettei = New ComSpread.ComSpread()
        Me.sprSettei_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.gpbSample = New System.Windows.Forms.GroupBox()
        Me.pnlSample = New System.Windows.Forms.Panel()
        Me.pnlBackGround = New System.Windows.Forms.Panel()
        Me.pnlPreview = New PRJ_TsutiSakusei.TsutiPanel()
        Me.gpbSyuHyojiKomoku = New System.Windows.Forms.GroupBox()
        Me.txtSyuTitle3 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSyuTitle2 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.txtSyuTitle1 = New PRJ_TsutiSakusei.TsutiTextString()
        Me.cmbSyuGakki3 = New ComControl.ComClassicComboBox()
        Me.cmbSyuGakki2 = New ComControl.ComClassicComboBox()
        Me.chkSyuHyoji3 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.chkSyuHyoji2 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.lblSyu3 = New System.Windows.Forms.Label()
        Me.lblSyu2 = New System.Windows.Forms.Label()
        Me.lblSyu1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbSyuGakki1 = New ComControl.ComClassicComboBox()
        Me.ComButton2 = New ComControl.ComButtonStandard()
        Me.ComButton5 = New ComControl.ComButtonStandard()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkSyuHyoji1 = New PRJ_TsutiSakusei.TsutiCheckBox()
        Me.lblHyoGakunenKumiTitle = New System.Windows.Forms.Label()
        Me.lblHyoGakunenKumiTitleFontSizeUnit = New System.Windows.Forms.Label()
        Me.txtSyuTitleFontSize = New PRJ_TsutiSakusei.TsutiFontSize()
        Me.lblHyoGakunenKumiTitleFontSize = New System.Windows.Forms.Label()
        Me.txtSyuTitle = New PRJ_TsutiSakusei.TsutiTextString()
        Me.gpbHensyuSyu4.SuspendLayout()
        CType(Me.txtSyuFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.gpbSyuHyojiKomoku.SuspendLayout()
        CType(Me.txtSyuTitle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuTitle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyuTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbHensyuSyu4
        '
        Me.gpbHensyuSyu4.Controls.Add(Me.Label1)
        Me.gpbHensyuSyu4.Controls.Add(Me.txtSyuFontSize)
        Me.gpbHensyuSyu4.Controls.Add(Me.Label2)
        Me.gpbHensyuSyu4.Controls.Add(Me.sprSettei)
        Me.gpbHensyuSyu4.Controls.Add(Me.btnClose)
        Me.gpbHensyuSyu4.Controls.Add(Me.gpbSample)
        Me.gpbHensyuSyu4.Controls.Add(Me.gpbSyuHyojiKomoku)
        Me.gpbHensyuSyu4.Controls.Add(Me.lblHyoGakunenKumiTitle)
        Me.gpbHensyuSyu4.Controls.Add(Me.lblHyoGakunenKumiTitleFontSizeUnit)
        Me.gpbHensyuSyu4.Controls.Add(Me.txtSyuTitleFontSize)
        Me.gpbHensyuSyu4.Controls.Add(Me.lblHyoGakunenKumiTitleFontSize)
        Me.gpbHensyuSyu4.Controls.Add(Me.txtSyuTitle)
        Me.gpbHensyuSyu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuSyu4.Location = New System.Drawing.Point(8, 8)
        Me.gpbHensyuSyu4.Name = "gpbHensyuSyu4"
        Me.gpbHensyuSyu4.Size = New System.Drawing.Size(504, 592)
        Me.gpbHensyuSyu4.TabIndex = 0
        Me.gpbHensyuSyu4.TabStop = False
        Me.gpbHensyuSyu4.Text = "項目別設定"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(232, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "pt"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuFontSize
        '
        Me.txtSyuFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).HighlightText = True
        Me.txtSyuFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuFontSize.Location = New System.Drawing.Point(200, 48)
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSyuFontSize.Name = "txtSyuFontSize"
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).Spin = Spin2
        Me.txtSyuFontSize.TabIndex = 2
        Me.txtSyuFontSize.TagSave = True
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).Value = New Decimal(New Integer() {1, 0, 0, 0})
        CType(Me.txtSyuFontSize, GrapeCity.Win.Input.Interop.Number).ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuFontSize.ページ番号 = 4
        Me.txtSyuFontSize.リアルタイム再描画 = False
        Me.txtSyuFontSize.図形プロパティ = "ShintaiSokutei.FontSize"
        Me.txtSyuFontSize.図形名 = "修了証_身体測定の記録"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(136, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "内容ﾌｫﾝﾄ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sprSettei
        '
        Me.sprSettei.AccessibleDescription = "sprSettei, Sheet1, Row 0, Column 0, 表示"
        Me.sprSettei.AllowUserToTouchZoom = False
        Me.sprSettei.AllowUserZoom = False
        Me.sprSettei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sprSettei.BackColor = System.Drawing.Color.LightYellow
        Me.sprSettei.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        Me.sprSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprSettei.CellModified = False
        Me.sprSettei.ClipboardPasteFlg = True
        Me.sprSettei.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSettei.DownKeyAction = ComSpread.ComSpread.移動方向.active
        Me.sprSettei.EditCell = Nothing
        Me.sprSettei.EditModePermanent = True
        Me.sprSettei.EditModeReplace = True
        Me.sprSettei.EnterKeyAction = ComSpread.ComSpread.移動方向.down
        Me.sprSettei.EnterMove = True
        Me.sprSettei.ExcelPaste = False
        Me.sprSettei.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.initial
        Me.sprSettei.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.initial
        Me.sprSettei.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprSettei.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.HorizontalScrollBar.Name = ""
        Me.sprSettei.HorizontalScrollBar.Renderer = ScrollBarRenderer1
        Me.sprSettei.HorizontalScrollBar.TabIndex = 0
        Me.sprSettei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        Me.sprSettei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei.LastExecActionH = ComSpread.ComSpread.最終セルアクション.non
        Me.sprSettei.LastExecActionV = ComSpread.ComSpread.最終セルアクション.non
        Me.sprSettei.Location = New System.Drawing.Point(17, 80)
        Me.sprSettei.MoveCellAction = ComSpread.ComSpread.カーソル方向.Down
        Me.sprSettei.Name = "sprSettei"
        Me.sprSettei.PairSpread = Nothing
        Me.sprSettei.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Horizontal
        Me.sprSettei.PasteFromExcel = False
        Me.sprSettei.PasteNextSpread = Nothing
        Me.sprSettei.RetainSelectionBlock = False
        Me.sprSettei.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSettei.ScrollBarControl = True
        Me.sprSettei.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprSettei.SetContextMenu = True
        Me.sprSettei.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSettei_Sheet1})
        Me.sprSettei.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.left
        Me.sprSettei.ShowGrippersInEditingStatus = False
        Me.sprSettei.Size = New System.Drawing.Size(418, 124)
        Me.sprSettei.SubjectWordWrapEndRow = Nothing
        Me.sprSettei.SubjectWordWrapPairMoveRow = -1
        Me.sprSettei.SubjectWordWrapStaRow = Nothing
        Me.sprSettei.TabIndex = 3
        Me.sprSettei.TabKeyAction = ComSpread.ComSpread.移動方向.right
        Me.sprSettei.TangenWordWrapEndColumn = Nothing
        Me.sprSettei.TangenWordWrapStaColumn = Nothing
        Me.sprSettei.UpKeyAction = ComSpread.ComSpread.移動方向.positionUp
        Me.sprSettei.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.VerticalScrollBar.Name = ""
        Me.sprSettei.VerticalScrollBar.Renderer = ScrollBarRenderer2
        Me.sprSettei.VerticalScrollBar.TabIndex = 1
        Me.sprSettei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap2)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        Me.sprSettei.SetViewportTopRow(0, 0, 1)
        Me.sprSettei.SetActiveViewport(0, -1, 0)
        '
        'sprSettei_Sheet1
        '
        Me.sprSettei_Sheet1.Reset()
        Me.sprSettei_Sheet1.SheetName = "Sheet1"
        '  Formulas and custom names must be loaded with R1C1 reference style
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSettei_Sheet1.ColumnCount = 4
        Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSettei_Sheet1.RowCount = 1
        Me.sprSettei_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Border = LineBorder1
        Me.sprSettei_Sheet1.Cells.Get(0, 0).CellType = TextCellType1
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 0).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 0).Value = "表示"
        Me.sprSettei_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Border = LineBorder2
        Me.sprSettei_Sheet1.Cells.Get(0, 1).CellType = TextCellType2
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 1).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 1).Value = "項目"
        Me.sprSettei_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Border = LineBorder3
        Me.sprSettei_Sheet1.Cells.Get(0, 2).CellType = TextCellType3
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 2).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 2).Value = "タイトル"
        Me.sprSettei_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Border = LineBorder4
        Me.sprSettei_Sheet1.Cells.Get(0, 3).CellType = TextCellType4
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 3).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Value = "単位"
        Me.sprSettei_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSettei_Sheet1.ColumnHeader.Visible = False
        Me.sprSettei_Sheet1.Columns.Get(0).Width = 48.0!
        Me.sprSettei_Sheet1.Columns.Get(1).Width = 96.0!
        Me.sprSettei_Sheet1.Columns.Get(2).Width = 192.0!
        Me.sprSettei_Sheet1.Columns.Get(3).Width = 80.0!
        Me.sprSettei_Sheet1.FrozenRowCount = 1
        Me.sprSettei_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSettei_Sheet1.RowHeader.Visible = False
        Me.sprSettei_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(400, 560)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 376)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 176)
        Me.gpbSample.TabIndex = 5
        Me.gpbSample.TabStop = False
        Me.gpbSample.Text = "サンプルイメージ"
        '
        'pnlSample
        '
        Me.pnlSample.AutoScroll = True
        Me.pnlSample.BackColor = System.Drawing.Color.Gray
        Me.pnlSample.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSample.Controls.Add(Me.pnlBackGround)
        Me.pnlSample.Location = New System.Drawing.Point(8, 16)
        Me.pnlSample.Name = "pnlSample"
        Me.pnlSample.Size = New System.Drawing.Size(476, 152)
        Me.pnlSample.TabIndex = 0
        '
        'pnlBackGround
        '
        Me.pnlBackGround.Controls.Add(Me.pnlPreview)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(472, 148)
        Me.pnlBackGround.TabIndex = 0
        '
        'pnlPreview
        '
        Me.pnlPreview.BackColor = System.Drawing.Color.White
        Me.pnlPreview.BackgroundPanel = Me.pnlBackGround
        Me.pnlPreview.DisplayPosition = New System.Drawing.Point(20, 20)
        Me.pnlPreview.Entity1 = Nothing
        Me.pnlPreview.Entity2 = Nothing
        Me.pnlPreview.Entity3 = Nothing
        Me.pnlPreview.Entity4 = Nothing
        Me.pnlPreview.Location = New System.Drawing.Point(30, 10)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(412, 128)
        Me.pnlPreview.TabIndex = 0
        '
        'gpbSyuHyojiKomoku
        '
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.txtSyuTitle3)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.txtSyuTitle2)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.txtSyuTitle1)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.cmbSyuGakki3)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.cmbSyuGakki2)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.chkSyuHyoji3)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.chkSyuHyoji2)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.lblSyu3)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.lblSyu2)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.lblSyu1)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.Label3)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.cmbSyuGakki1)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.ComButton2)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.ComButton5)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.Label8)
        Me.gpbSyuHyojiKomoku.Controls.Add(Me.chkSyuHyoji1)
        Me.gpbSyuHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbSyuHyojiKomoku.Location = New System.Drawing.Point(16, 224)
        Me.gpbSyuHyojiKomoku.Name = "gpbSyuHyojiKomoku"
        Me.gpbSyuHyojiKomoku.Size = New System.Drawing.Size(320, 144)
        Me.gpbSyuHyojiKomoku.TabIndex = 4
        Me.gpbSyuHyojiKomoku.TabStop = False
        Me.gpbSyuHyojiKomoku.Text = "表示項目の設定"
        '
        'txtSyuTitle3
        '
        Me.txtSyuTitle3.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuTitle3.HighlightText = True
        Me.txtSyuTitle3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuTitle3.Location = New System.Drawing.Point(192, 112)
        Me.txtSyuTitle3.MaxLength = 100
        Me.txtSyuTitle3.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSyuTitle3.Name = "txtSyuTitle3"
        Me.txtSyuTitle3.NoChangeBackColor = False
        Me.txtSyuTitle3.ScrollBarControl = True
        Me.txtSyuTitle3.Size = New System.Drawing.Size(112, 20)
        Me.txtSyuTitle3.TabIndex = 8
        Me.txtSyuTitle3.TagSave = True
        Me.txtSyuTitle3.ページ番号 = 4
        Me.txtSyuTitle3.リアルタイム再描画 = False
        Me.txtSyuTitle3.図形プロパティ = "ShintaiSokuteiGaki2.Title"
        Me.txtSyuTitle3.図形名 = "修了証_身体測定の記録"
        '
        'txtSyuTitle2
        '
        Me.txtSyuTitle2.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuTitle2.HighlightText = True
        Me.txtSyuTitle2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuTitle2.Location = New System.Drawing.Point(192, 80)
        Me.txtSyuTitle2.MaxLength = 100
        Me.txtSyuTitle2.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSyuTitle2.Name = "txtSyuTitle2"
        Me.txtSyuTitle2.NoChangeBackColor = False
        Me.txtSyuTitle2.ScrollBarControl = True
        Me.txtSyuTitle2.Size = New System.Drawing.Size(112, 20)
        Me.txtSyuTitle2.TabIndex = 5
        Me.txtSyuTitle2.TagSave = True
        Me.txtSyuTitle2.ページ番号 = 4
        Me.txtSyuTitle2.リアルタイム再描画 = False
        Me.txtSyuTitle2.図形プロパティ = "ShintaiSokuteiGaki1.Title"
        Me.txtSyuTitle2.図形名 = "修了証_身体測定の記録"
        '
        'txtSyuTitle1
        '
        Me.txtSyuTitle1.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuTitle1.HighlightText = True
        Me.txtSyuTitle1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuTitle1.Location = New System.Drawing.Point(192, 48)
        Me.txtSyuTitle1.MaxLength = 100
        Me.txtSyuTitle1.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSyuTitle1.Name = "txtSyuTitle1"
        Me.txtSyuTitle1.NoChangeBackColor = False
        Me.txtSyuTitle1.ScrollBarControl = True
        Me.txtSyuTitle1.Size = New System.Drawing.Size(112, 20)
        Me.txtSyuTitle1.TabIndex = 2
        Me.txtSyuTitle1.TagSave = True
        Me.txtSyuTitle1.ページ番号 = 4
        Me.txtSyuTitle1.リアルタイム再描画 = False
        Me.txtSyuTitle1.図形プロパティ = "ShintaiSokuteiGaki0.Title"
        Me.txtSyuTitle1.図形名 = "修了証_身体測定の記録"
        '
        'cmbSyuGakki3
        '
        Me.cmbSyuGakki3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyuGakki3.FirstBrank = False
        Me.cmbSyuGakki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbSyuGakki3.FormattingEnabled = True
        Me.cmbSyuGakki3.IntegralHeight = False
        Me.cmbSyuGakki3.Location = New System.Drawing.Point(104, 112)
        Me.cmbSyuGakki3.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbSyuGakki3.Name = "cmbSyuGakki3"
        Me.cmbSyuGakki3.Size = New System.Drawing.Size(80, 21)
        Me.cmbSyuGakki3.TabIndex = 7
        Me.cmbSyuGakki3.Value = ""
        '
        'cmbSyuGakki2
        '
        Me.cmbSyuGakki2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyuGakki2.FirstBrank = False
        Me.cmbSyuGakki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbSyuGakki2.FormattingEnabled = True
        Me.cmbSyuGakki2.IntegralHeight = False
        Me.cmbSyuGakki2.Location = New System.Drawing.Point(104, 80)
        Me.cmbSyuGakki2.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbSyuGakki2.Name = "cmbSyuGakki2"
        Me.cmbSyuGakki2.Size = New System.Drawing.Size(80, 21)
        Me.cmbSyuGakki2.TabIndex = 4
        Me.cmbSyuGakki2.Value = ""
        '
        'chkSyuHyoji3
        '
        Me.chkSyuHyoji3.Checked = True
        Me.chkSyuHyoji3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuHyoji3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuHyoji3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuHyoji3.Location = New System.Drawing.Point(72, 112)
        Me.chkSyuHyoji3.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSyuHyoji3.Name = "chkSyuHyoji3"
        Me.chkSyuHyoji3.Size = New System.Drawing.Size(24, 20)
        Me.chkSyuHyoji3.TabIndex = 6
        Me.chkSyuHyoji3.UseVisualStyleBackColor = True
        Me.chkSyuHyoji3.ページ番号 = 4
        Me.chkSyuHyoji3.リアルタイム再描画 = False
        Me.chkSyuHyoji3.図形プロパティ = "ShintaiSokuteiGaki2.Hyoji"
        Me.chkSyuHyoji3.図形名 = "修了証_身体測定の記録"
        Me.chkSyuHyoji3.関連コントロール1 = Me.cmbSyuGakki3
        Me.chkSyuHyoji3.関連コントロール2 = Me.txtSyuTitle3
        '
        'chkSyuHyoji2
        '
        Me.chkSyuHyoji2.Checked = True
        Me.chkSyuHyoji2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuHyoji2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuHyoji2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuHyoji2.Location = New System.Drawing.Point(72, 80)
        Me.chkSyuHyoji2.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSyuHyoji2.Name = "chkSyuHyoji2"
        Me.chkSyuHyoji2.Size = New System.Drawing.Size(24, 20)
        Me.chkSyuHyoji2.TabIndex = 3
        Me.chkSyuHyoji2.UseVisualStyleBackColor = True
        Me.chkSyuHyoji2.ページ番号 = 4
        Me.chkSyuHyoji2.リアルタイム再描画 = False
        Me.chkSyuHyoji2.図形プロパティ = "ShintaiSokuteiGaki1.Hyoji"
        Me.chkSyuHyoji2.図形名 = "修了証_身体測定の記録"
        Me.chkSyuHyoji2.関連コントロール1 = Me.cmbSyuGakki2
        Me.chkSyuHyoji2.関連コントロール2 = Me.txtSyuTitle2
        '
        'lblSyu3
        '
        Me.lblSyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSyu3.Location = New System.Drawing.Point(16, 112)
        Me.lblSyu3.Name = "lblSyu3"
        Me.lblSyu3.Size = New System.Drawing.Size(48, 20)
        Me.lblSyu3.TabIndex = 20
        Me.lblSyu3.Text = "３回"
        Me.lblSyu3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSyu2
        '
        Me.lblSyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSyu2.Location = New System.Drawing.Point(16, 80)
        Me.lblSyu2.Name = "lblSyu2"
        Me.lblSyu2.Size = New System.Drawing.Size(48, 20)
        Me.lblSyu2.TabIndex = 19
        Me.lblSyu2.Text = "２回"
        Me.lblSyu2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSyu1
        '
        Me.lblSyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSyu1.Location = New System.Drawing.Point(16, 48)
        Me.lblSyu1.Name = "lblSyu1"
        Me.lblSyu1.Size = New System.Drawing.Size(48, 20)
        Me.lblSyu1.TabIndex = 18
        Me.lblSyu1.Text = "１回"
        Me.lblSyu1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(104, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "学期"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSyuGakki1
        '
        Me.cmbSyuGakki1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSyuGakki1.FirstBrank = False
        Me.cmbSyuGakki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbSyuGakki1.FormattingEnabled = True
        Me.cmbSyuGakki1.IntegralHeight = False
        Me.cmbSyuGakki1.Location = New System.Drawing.Point(104, 48)
        Me.cmbSyuGakki1.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbSyuGakki1.Name = "cmbSyuGakki1"
        Me.cmbSyuGakki1.Size = New System.Drawing.Size(80, 21)
        Me.cmbSyuGakki1.TabIndex = 1
        Me.cmbSyuGakki1.Value = ""
        '
        'ComButton2
        '
        Me.ComButton2.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton2.Location = New System.Drawing.Point(447, 650)
        Me.ComButton2.Name = "ComButton2"
        Me.ComButton2.Size = New System.Drawing.Size(96, 24)
        Me.ComButton2.TabIndex = 1
        Me.ComButton2.Text = "OK"
        Me.ComButton2.UseVisualStyleBackColor = False
        '
        'ComButton5
        '
        Me.ComButton5.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton5.Location = New System.Drawing.Point(551, 650)
        Me.ComButton5.Name = "ComButton5"
        Me.ComButton5.Size = New System.Drawing.Size(96, 24)
        Me.ComButton5.TabIndex = 2
        Me.ComButton5.Text = "キャンセル"
        Me.ComButton5.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(64, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "表示"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSyuHyoji1
        '
        Me.chkSyuHyoji1.Checked = True
        Me.chkSyuHyoji1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSyuHyoji1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkSyuHyoji1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSyuHyoji1.Location = New System.Drawing.Point(72, 48)
        Me.chkSyuHyoji1.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkSyuHyoji1.Name = "chkSyuHyoji1"
        Me.chkSyuHyoji1.Size = New System.Drawing.Size(24, 20)
        Me.chkSyuHyoji1.TabIndex = 0
        Me.chkSyuHyoji1.UseVisualStyleBackColor = True
        Me.chkSyuHyoji1.ページ番号 = 4
        Me.chkSyuHyoji1.リアルタイム再描画 = False
        Me.chkSyuHyoji1.図形プロパティ = "ShintaiSokuteiGaki0.Hyoji"
        Me.chkSyuHyoji1.図形名 = "修了証_身体測定の記録"
        Me.chkSyuHyoji1.関連コントロール1 = Me.cmbSyuGakki1
        Me.chkSyuHyoji1.関連コントロール2 = Me.txtSyuTitle1
        '
        'lblHyoGakunenKumiTitle
        '
        Me.lblHyoGakunenKumiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitle.Location = New System.Drawing.Point(16, 24)
        Me.lblHyoGakunenKumiTitle.Name = "lblHyoGakunenKumiTitle"
        Me.lblHyoGakunenKumiTitle.Size = New System.Drawing.Size(56, 20)
        Me.lblHyoGakunenKumiTitle.TabIndex = 15
        Me.lblHyoGakunenKumiTitle.Text = "ﾀｲﾄﾙ名"
        Me.lblHyoGakunenKumiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHyoGakunenKumiTitleFontSizeUnit
        '
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Location = New System.Drawing.Point(104, 48)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Name = "lblHyoGakunenKumiTitleFontSizeUnit"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Size = New System.Drawing.Size(24, 20)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TabIndex = 8
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Text = "pt"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitleFontSize
        '
        Me.txtSyuTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).DropDown = New GrapeCity.Win.Input.Interop.DropDown(CType(0, GrapeCity.Win.Input.Interop.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Interop.Visibility))
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).HighlightText = True
        Me.txtSyuTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuTitleFontSize.Location = New System.Drawing.Point(72, 48)
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSyuTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtSyuTitleFontSize.Name = "txtSyuTitleFontSize"
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSyuTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin3.Enabled = False
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).Spin = Spin3
        Me.txtSyuTitleFontSize.TabIndex = 1
        Me.txtSyuTitleFontSize.TagSave = True
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).Value = New Decimal(New Integer() {1, 0, 0, 0})
        CType(Me.txtSyuTitleFontSize, GrapeCity.Win.Input.Interop.Number).ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtSyuTitleFontSize.ページ番号 = 4
        Me.txtSyuTitleFontSize.リアルタイム再描画 = False
        Me.txtSyuTitleFontSize.図形プロパティ = "ShintaiSokutei.TitleFontSize"
        Me.txtSyuTitleFontSize.図形名 = "修了証_身体測定の記録"
        '
        'lblHyoGakunenKumiTitleFontSize
        '
        Me.lblHyoGakunenKumiTitleFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitleFontSize.Location = New System.Drawing.Point(8, 48)
        Me.lblHyoGakunenKumiTitleFontSize.Name = "lblHyoGakunenKumiTitleFontSize"
        Me.lblHyoGakunenKumiTitleFontSize.Size = New System.Drawing.Size(64, 20)
        Me.lblHyoGakunenKumiTitleFontSize.TabIndex = 6
        Me.lblHyoGakunenKumiTitleFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblHyoGakunenKumiTitleFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSyuTitle
        '
        Me.txtSyuTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSyuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtSyuTitle.HighlightText = True
        Me.txtSyuTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSyuTitle.Location = New System.Drawing.Point(72, 24)
        Me.txtSyuTitle.MaxLength = 100
        Me.txtSyuTitle.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtSyuTitle.Name = "txtSyuTitle"
        Me.txtSyuTitle.NoChangeBackColor = False
        Me.txtSyuTitle.ScrollBarControl = True
        Me.txtSyuTitle.Size = New System.Drawing.Size(224, 20)
        Me.txtSyuTitle.TabIndex = 0
        Me.txtSyuTitle.TagSave = True
        Me.txtSyuTitle.ページ番号 = 4
        Me.txtSyuTitle.リアルタイム再描画 = False
        Me.txtSyuTitle.図形プロパティ = "ShintaiSokutei.Title"
        Me.txtSyuTitle.図形名 = "修了証_身体測定の記録"
        '
        'F_HensyuSyu4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 616)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbHensyuSyu4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuSyu4"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "身体測定の記録の編集"
        Me.gpbHensyuSyu4.ResumeLayout(False)
        CType(Me.txtSyuFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.gpbSyuHyojiKomoku.ResumeLayout(False)
        CType(Me.txtSyuTitle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuTitle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSyuTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbHensyuSyu4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHyoGakunenKumiTitleFontSizeUnit As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitleFontSize As PRJ_TsutiSakusei.TsutiFontSize
    Friend WithEvents lblHyoGakunenKumiTitleFontSize As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitle As PRJ_TsutiSakusei.TsutiTextString
    Friend WithEvents lblHyoGakunenKumiTitle As System.Windows.Forms.Label
    Friend WithEvents gpbSyuHyojiKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton2 As ComControl.ComButtonStandard
    Friend WithEvents ComButton5 As ComControl.ComButtonStandard
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkSyuHyoji1 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents cmbSyuGakki1 As ComControl.ComClassicComboBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As PRJ_TsutiSakusei.TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents sprSettei As ComSpread.ComSpread
    Friend WithEvents sprSettei_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSyuFontSize As TsutiFontSize
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSyuTitle3 As TsutiTextString
    Friend WithEvents txtSyuTitle2 As TsutiTextString
    Friend WithEvents txtSyuTitle1 As TsutiTextString
    Friend WithEvents cmbSyuGakki3 As ComControl.ComClassicComboBox
    Friend WithEvents cmbSyuGakki2 As ComControl.ComClassicComboBox
    Friend WithEvents chkSyuHyoji3 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents chkSyuHyoji2 As PRJ_TsutiSakusei.TsutiCheckBox
    Friend WithEvents lblSyu3 As System.Windows.Forms.Label
    Friend WithEvents lblSyu2 As System.Windows.Forms.Label
    Friend WithEvents lblSyu1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
