Partial Class F_HensyuCom2
    Inherits TsutiSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim ScrollBarRenderer2 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
        Dim LineBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim LineBorder2 As FarPoint.Win.LineBorder
        Dim LineBorder3 As FarPoint.Win.LineBorder
        Dim LineBorder4 As FarPoint.Win.LineBorder
        Dim LineBorder5 As FarPoint.Win.LineBorder
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim Spin4 As GrapeCity.Win.Input.Interop.Spin
        Dim Spin7 As GrapeCity.Win.Input.Interop.Spin
        Dim Spin2 As GrapeCity.Win.Input.Interop.Spin
        Dim InputMap11 As FarPoint.Win.Spread.InputMap
        Dim InputMap1 As FarPoint.Win.Spread.InputMap
        Dim TextCellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        LineBorder2 = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        LineBorder3 = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        LineBorder4 = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        LineBorder5 = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
        Dim TextCellType5 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
        Spin4 = New GrapeCity.Win.Input.Interop.Spin
        Spin7 = New GrapeCity.Win.Input.Interop.Spin
        Spin2 = New GrapeCity.Win.Input.Interop.Spin
        resources = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuCom2))
        Me.gpbHensyuCom2 = New System.Windows.Forms.GroupBox
        Me.sprSettei = New ComSpread.ComSpread
        Me.sprSettei_Sheet1 = New FarPoint.Win.Spread.SheetView
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnClose = New ComControl.ComButtonStandard
        Me.gpbSample = New System.Windows.Forms.GroupBox
        Me.pnlSample = New System.Windows.Forms.Panel
        Me.pnlBackGround = New System.Windows.Forms.Panel
        Me.pnlPreview = New TsutiPanel
        Me.gpbComAugust = New System.Windows.Forms.GroupBox
        Me.rdbComAugustHyoki5 = New TsutiRadioButtonInt
        Me.rdbComAugustHyoki4 = New TsutiRadioButtonInt
        Me.rdbComAugustHyoki2 = New TsutiRadioButtonInt
        Me.rdbComAugustHyoki1 = New TsutiRadioButtonInt
        Me.ComButton10 = New ComControl.ComButtonStandard
        Me.ComButton11 = New ComControl.ComButtonStandard
        Me.cmbComHanniGakki = New ComControl.ComClassicComboBox
        Me.gpbComHanni = New System.Windows.Forms.GroupBox
        Me.chkComGakkiSumNissuHyoji = New TsutiCheckBox
        Me.chkComGakkiSumHyoji = New TsutiCheckBox
        Me.cmbComHanniBiko2 = New ComControl.ComClassicComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbComHanniBiko1 = New ComControl.ComClassicComboBox
        Me.cmbComHanniSyukketsu2 = New ComControl.ComClassicComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.cmbComHanniSyukketsu1 = New ComControl.ComClassicComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComButton8 = New ComControl.ComButtonStandard
        Me.ComButton9 = New ComControl.ComButtonStandard
        Me.Label6 = New System.Windows.Forms.Label
        Me.gpbComNenkan = New System.Windows.Forms.GroupBox
        Me.chkComNenkanSumNissuHyoji = New TsutiCheckBox
        Me.chkComNenkanSumHyoji = New TsutiCheckBox
        Me.ComButton6 = New ComControl.ComButtonStandard
        Me.ComButton7 = New ComControl.ComButtonStandard
        Me.chkComAugustHyoki = New TsutiCheckBox
        Me.chkComMonthHyoji = New TsutiCheckBox
        Me.chkComTenkaiHoko = New TsutiCheckBox
        Me.gpbComTenkaiHoko = New System.Windows.Forms.GroupBox
        Me.rdbComTenkaiHoko2 = New TsutiRadioButtonInt
        Me.rdbComTenkaiHoko1 = New TsutiRadioButtonInt
        Me.ComButton2 = New ComControl.ComButtonStandard
        Me.ComButton5 = New ComControl.ComButtonStandard
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnDefault = New ComControl.ComButtonStandard
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtComGakkiFontSize = New TsutiFontSize
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblComGakkiFontSize = New System.Windows.Forms.Label
        Me.gpbComSyukeiType = New System.Windows.Forms.GroupBox
        Me.rdbComSyukeiType1 = New TsutiRadioButtonInt
        Me.rdbComSyukeiType2 = New TsutiRadioButtonInt
        Me.lblHyoGakunenKumiTitle = New System.Windows.Forms.Label
        Me.lblHyoGakunenKumiTitleFontSizeUnit = New System.Windows.Forms.Label
        Me.txtComTitleFontSize = New TsutiFontSize
        Me.lblHyoGakunenKumiTitleFontSize = New System.Windows.Forms.Label
        Me.txtComTitle = New TsutiTextString
        Me.chkComBikoUmu = New TsutiCheckBox
        Me.gpbComBiko = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkComBikoGakkiHyoji = New TsutiCheckBox
        Me.txtComBikoFontSize = New TsutiFontSize
        Me.txtComBikoTitle = New TsutiTextString
        Me.ComButton3 = New ComControl.ComButtonStandard
        Me.ComButton4 = New ComControl.ComButtonStandard
        Me.Label1 = New System.Windows.Forms.Label
        Me.rdbGakiNenkan1 = New TsutiRadioButtonInt
        Me.rdbGakiNenkan2 = New TsutiRadioButtonInt
        Me.rdbGakiNenkan3 = New TsutiRadioButtonInt
        InputMap11 = New FarPoint.Win.Spread.InputMap
        InputMap1 = New FarPoint.Win.Spread.InputMap
        Me.gpbHensyuCom2.SuspendLayout()
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSample.SuspendLayout()
        Me.pnlSample.SuspendLayout()
        Me.pnlBackGround.SuspendLayout()
        Me.gpbComAugust.SuspendLayout()
        Me.gpbComHanni.SuspendLayout()
        Me.gpbComNenkan.SuspendLayout()
        Me.gpbComTenkaiHoko.SuspendLayout()
        CType(Me.txtComGakkiFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbComSyukeiType.SuspendLayout()
        CType(Me.txtComTitleFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbComBiko.SuspendLayout()
        CType(Me.txtComBikoFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComBikoTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbHensyuCom2
        '
        Me.gpbHensyuCom2.Controls.Add(Me.sprSettei)
        Me.gpbHensyuCom2.Controls.Add(Me.Label10)
        Me.gpbHensyuCom2.Controls.Add(Me.btnClose)
        Me.gpbHensyuCom2.Controls.Add(Me.gpbSample)
        Me.gpbHensyuCom2.Controls.Add(Me.gpbComAugust)
        Me.gpbHensyuCom2.Controls.Add(Me.cmbComHanniGakki)
        Me.gpbHensyuCom2.Controls.Add(Me.gpbComHanni)
        Me.gpbHensyuCom2.Controls.Add(Me.gpbComNenkan)
        Me.gpbHensyuCom2.Controls.Add(Me.chkComAugustHyoki)
        Me.gpbHensyuCom2.Controls.Add(Me.chkComMonthHyoji)
        Me.gpbHensyuCom2.Controls.Add(Me.chkComTenkaiHoko)
        Me.gpbHensyuCom2.Controls.Add(Me.gpbComTenkaiHoko)
        Me.gpbHensyuCom2.Controls.Add(Me.btnDefault)
        Me.gpbHensyuCom2.Controls.Add(Me.Label5)
        Me.gpbHensyuCom2.Controls.Add(Me.txtComGakkiFontSize)
        Me.gpbHensyuCom2.Controls.Add(Me.Label4)
        Me.gpbHensyuCom2.Controls.Add(Me.lblComGakkiFontSize)
        Me.gpbHensyuCom2.Controls.Add(Me.gpbComSyukeiType)
        Me.gpbHensyuCom2.Controls.Add(Me.lblHyoGakunenKumiTitle)
        Me.gpbHensyuCom2.Controls.Add(Me.lblHyoGakunenKumiTitleFontSizeUnit)
        Me.gpbHensyuCom2.Controls.Add(Me.txtComTitleFontSize)
        Me.gpbHensyuCom2.Controls.Add(Me.lblHyoGakunenKumiTitleFontSize)
        Me.gpbHensyuCom2.Controls.Add(Me.txtComTitle)
        Me.gpbHensyuCom2.Controls.Add(Me.chkComBikoUmu)
        Me.gpbHensyuCom2.Controls.Add(Me.gpbComBiko)
        Me.gpbHensyuCom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbHensyuCom2.Location = New System.Drawing.Point(8, 25)
        Me.gpbHensyuCom2.Name = "gpbHensyuCom2"
        Me.gpbHensyuCom2.Size = New System.Drawing.Size(504, 670)
        Me.gpbHensyuCom2.TabIndex = 3
        Me.gpbHensyuCom2.TabStop = False
        Me.gpbHensyuCom2.Text = "項目別設定"
        '
        'sprSettei
        '
        Me.sprSettei.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, 名簿" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番号"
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
        Me.sprSettei.DownKeyAction = ComSpread.ComSpread.移動方向.Tab
        Me.sprSettei.EditCell = Nothing
        Me.sprSettei.EditModePermanent = True
        Me.sprSettei.EditModeReplace = True
        Me.sprSettei.EnterKeyAction = ComSpread.ComSpread.移動方向.右
        Me.sprSettei.EnterMove = True
        Me.sprSettei.ExcelPaste = False
        Me.sprSettei.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.先頭セルへ
        Me.sprSettei.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.先頭セルへ
        Me.sprSettei.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprSettei.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.HorizontalScrollBar.Name = ""
        Me.sprSettei.HorizontalScrollBar.Renderer = ScrollBarRenderer1
        Me.sprSettei.HorizontalScrollBar.TabIndex = 0
        Me.sprSettei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        Me.sprSettei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei.LastExecActionH = ComSpread.ComSpread.最終セルアクション.最終操作セルへ
        Me.sprSettei.LastExecActionV = ComSpread.ComSpread.最終セルアクション.最終操作セルへ
        Me.sprSettei.Location = New System.Drawing.Point(15, 48)
        Me.sprSettei.MoveCellAction = ComSpread.ComSpread.カーソル方向.なし
        Me.sprSettei.Name = "sprSettei"
        Me.sprSettei.PairSpread = Nothing
        Me.sprSettei.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Never
        Me.sprSettei.PasteFromExcel = False
        Me.sprSettei.PasteNextSpread = Nothing
        Me.sprSettei.RetainSelectionBlock = False
        Me.sprSettei.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSettei.ScrollBarControl = True
        Me.sprSettei.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprSettei.SetContextMenu = True
        Me.sprSettei.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSettei_Sheet1})
        Me.sprSettei.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.Down
        Me.sprSettei.ShowGrippersInEditingStatus = False
        Me.sprSettei.Size = New System.Drawing.Size(418, 171)
        Me.sprSettei.SubjectWordWrapEndRow = Nothing
        Me.sprSettei.SubjectWordWrapPairMoveRow = -1
        Me.sprSettei.SubjectWordWrapStaRow = Nothing
        Me.sprSettei.TabIndex = 3
        Me.sprSettei.TabKeyAction = ComSpread.ComSpread.移動方向.左
        Me.sprSettei.TangenWordWrapEndColumn = Nothing
        Me.sprSettei.TangenWordWrapStaColumn = Nothing
        Me.sprSettei.UpKeyAction = ComSpread.ComSpread.移動方向.Left
        Me.sprSettei.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.VerticalScrollBar.Name = ""
        Me.sprSettei.VerticalScrollBar.Renderer = ScrollBarRenderer2
        Me.sprSettei.VerticalScrollBar.TabIndex = 1
        Me.sprSettei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        InputMap11.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap11)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        Me.sprSettei.SetViewportTopRow(0, 0, 1)
        Me.sprSettei.SetActiveViewport(0, -1, 0)
        '
        'sprSettei_Sheet1
        '
        Me.sprSettei_Sheet1.Reset()
        Me.sprSettei_Sheet1.SheetName = "Sheet1"
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSettei_Sheet1.ColumnCount = 5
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
        Me.sprSettei_Sheet1.Cells.Get(0, 3).Value = "ﾀｲﾄﾙﾌｫﾝﾄ pt"
        Me.sprSettei_Sheet1.Cells.Get(0, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 4).BackColor = System.Drawing.Color.Lavender
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Border = LineBorder5
        Me.sprSettei_Sheet1.Cells.Get(0, 4).CellType = TextCellType5
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.sprSettei_Sheet1.Cells.Get(0, 4).ForeColor = System.Drawing.SystemColors.ControlText
        Me.sprSettei_Sheet1.Cells.Get(0, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprSettei_Sheet1.Cells.Get(0, 4).ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Locked = True
        Me.sprSettei_Sheet1.Cells.Get(0, 4).TabStop = False
        Me.sprSettei_Sheet1.Cells.Get(0, 4).Value = "内容ﾌｫﾝﾄ pt"
        Me.sprSettei_Sheet1.Cells.Get(0, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSettei_Sheet1.ColumnHeader.Visible = False
        Me.sprSettei_Sheet1.Columns.Get(0).Width = 48.0!
        Me.sprSettei_Sheet1.Columns.Get(1).Width = 96.0!
        Me.sprSettei_Sheet1.Columns.Get(2).Width = 112.0!
        Me.sprSettei_Sheet1.Columns.Get(3).Width = 80.0!
        Me.sprSettei_Sheet1.Columns.Get(4).Width = 80.0!
        Me.sprSettei_Sheet1.FrozenRowCount = 1
        Me.sprSettei_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSettei_Sheet1.RowHeader.Visible = False
        Me.sprSettei_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(469, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 20)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "の"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(400, 644)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'gpbSample
        '
        Me.gpbSample.Controls.Add(Me.pnlSample)
        Me.gpbSample.Location = New System.Drawing.Point(8, 477)
        Me.gpbSample.Name = "gpbSample"
        Me.gpbSample.Size = New System.Drawing.Size(488, 164)
        Me.gpbSample.TabIndex = 16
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
        Me.pnlSample.Size = New System.Drawing.Size(476, 144)
        Me.pnlSample.TabIndex = 0
        '
        'pnlBackGround
        '
        Me.pnlBackGround.Controls.Add(Me.pnlPreview)
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.Size = New System.Drawing.Size(472, 140)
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
        Me.pnlPreview.Size = New System.Drawing.Size(412, 120)
        Me.pnlPreview.TabIndex = 0
        '
        'gpbComAugust
        '
        Me.gpbComAugust.Controls.Add(Me.rdbComAugustHyoki5)
        Me.gpbComAugust.Controls.Add(Me.rdbComAugustHyoki4)
        Me.gpbComAugust.Controls.Add(Me.rdbComAugustHyoki2)
        Me.gpbComAugust.Controls.Add(Me.rdbComAugustHyoki1)
        Me.gpbComAugust.Controls.Add(Me.ComButton10)
        Me.gpbComAugust.Controls.Add(Me.ComButton11)
        Me.gpbComAugust.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComAugust.Location = New System.Drawing.Point(8, 423)
        Me.gpbComAugust.Name = "gpbComAugust"
        Me.gpbComAugust.Size = New System.Drawing.Size(488, 48)
        Me.gpbComAugust.TabIndex = 15
        Me.gpbComAugust.TabStop = False
        Me.gpbComAugust.Text = "未入力月の設定"
        '
        'rdbComAugustHyoki5
        '
        Me.rdbComAugustHyoki5.AutoSize = True
        Me.rdbComAugustHyoki5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComAugustHyoki5.Location = New System.Drawing.Point(304, 20)
        Me.rdbComAugustHyoki5.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComAugustHyoki5.Name = "rdbComAugustHyoki5"
        Me.rdbComAugustHyoki5.Size = New System.Drawing.Size(95, 18)
        Me.rdbComAugustHyoki5.TabIndex = 3
        Me.rdbComAugustHyoki5.Text = "０（ゼロ）"
        Me.rdbComAugustHyoki5.TRUE値 = 1
        Me.rdbComAugustHyoki5.UseVisualStyleBackColor = True
        Me.rdbComAugustHyoki5.全ページ更新対象 = True
        Me.rdbComAugustHyoki5.図形プロパティ = "Syukketsu.BlankHyoki"
        Me.rdbComAugustHyoki5.図形名 = "{P}_出欠の記録"
        '
        'rdbComAugustHyoki4
        '
        Me.rdbComAugustHyoki4.AutoSize = True
        Me.rdbComAugustHyoki4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComAugustHyoki4.Location = New System.Drawing.Point(184, 20)
        Me.rdbComAugustHyoki4.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComAugustHyoki4.Name = "rdbComAugustHyoki4"
        Me.rdbComAugustHyoki4.Size = New System.Drawing.Size(109, 18)
        Me.rdbComAugustHyoki4.TabIndex = 2
        Me.rdbComAugustHyoki4.Text = "－(ハイフン)"
        Me.rdbComAugustHyoki4.TRUE値 = 4
        Me.rdbComAugustHyoki4.UseVisualStyleBackColor = True
        Me.rdbComAugustHyoki4.全ページ更新対象 = True
        Me.rdbComAugustHyoki4.図形プロパティ = "Syukketsu.BlankHyoki"
        Me.rdbComAugustHyoki4.図形名 = "{P}_出欠の記録"
        '
        'rdbComAugustHyoki2
        '
        Me.rdbComAugustHyoki2.AutoSize = True
        Me.rdbComAugustHyoki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComAugustHyoki2.Location = New System.Drawing.Point(88, 20)
        Me.rdbComAugustHyoki2.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComAugustHyoki2.Name = "rdbComAugustHyoki2"
        Me.rdbComAugustHyoki2.Size = New System.Drawing.Size(81, 18)
        Me.rdbComAugustHyoki2.TabIndex = 1
        Me.rdbComAugustHyoki2.Text = "／(斜線)"
        Me.rdbComAugustHyoki2.TRUE値 = 3
        Me.rdbComAugustHyoki2.UseVisualStyleBackColor = True
        Me.rdbComAugustHyoki2.全ページ更新対象 = True
        Me.rdbComAugustHyoki2.図形プロパティ = "Syukketsu.BlankHyoki"
        Me.rdbComAugustHyoki2.図形名 = "{P}_出欠の記録"
        '
        'rdbComAugustHyoki1
        '
        Me.rdbComAugustHyoki1.AutoSize = True
        Me.rdbComAugustHyoki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComAugustHyoki1.Location = New System.Drawing.Point(16, 20)
        Me.rdbComAugustHyoki1.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComAugustHyoki1.Name = "rdbComAugustHyoki1"
        Me.rdbComAugustHyoki1.Size = New System.Drawing.Size(53, 18)
        Me.rdbComAugustHyoki1.TabIndex = 0
        Me.rdbComAugustHyoki1.Text = "空欄"
        Me.rdbComAugustHyoki1.TRUE値 = 2
        Me.rdbComAugustHyoki1.UseVisualStyleBackColor = True
        Me.rdbComAugustHyoki1.全ページ更新対象 = True
        Me.rdbComAugustHyoki1.図形プロパティ = "Syukketsu.BlankHyoki"
        Me.rdbComAugustHyoki1.図形名 = "{P}_出欠の記録"
        '
        'ComButton10
        '
        Me.ComButton10.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton10.Location = New System.Drawing.Point(447, 650)
        Me.ComButton10.Name = "ComButton10"
        Me.ComButton10.Size = New System.Drawing.Size(96, 24)
        Me.ComButton10.TabIndex = 1
        Me.ComButton10.Text = "OK"
        Me.ComButton10.UseVisualStyleBackColor = False
        '
        'ComButton11
        '
        Me.ComButton11.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton11.Location = New System.Drawing.Point(551, 650)
        Me.ComButton11.Name = "ComButton11"
        Me.ComButton11.Size = New System.Drawing.Size(96, 24)
        Me.ComButton11.TabIndex = 2
        Me.ComButton11.Text = "キャンセル"
        Me.ComButton11.UseVisualStyleBackColor = False
        '
        'cmbComHanniGakki
        '
        Me.cmbComHanniGakki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComHanniGakki.FirstBrank = False
        Me.cmbComHanniGakki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbComHanniGakki.FormattingEnabled = True
        Me.cmbComHanniGakki.IntegralHeight = False
        Me.cmbComHanniGakki.Location = New System.Drawing.Point(408, 305)
        Me.cmbComHanniGakki.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbComHanniGakki.Name = "cmbComHanniGakki"
        Me.cmbComHanniGakki.Size = New System.Drawing.Size(80, 21)
        Me.cmbComHanniGakki.TabIndex = 13
        Me.cmbComHanniGakki.Value = ""
        '
        'gpbComHanni
        '
        Me.gpbComHanni.Controls.Add(Me.chkComGakkiSumNissuHyoji)
        Me.gpbComHanni.Controls.Add(Me.chkComGakkiSumHyoji)
        Me.gpbComHanni.Controls.Add(Me.cmbComHanniBiko2)
        Me.gpbComHanni.Controls.Add(Me.Label9)
        Me.gpbComHanni.Controls.Add(Me.cmbComHanniBiko1)
        Me.gpbComHanni.Controls.Add(Me.cmbComHanniSyukketsu2)
        Me.gpbComHanni.Controls.Add(Me.Label46)
        Me.gpbComHanni.Controls.Add(Me.cmbComHanniSyukketsu1)
        Me.gpbComHanni.Controls.Add(Me.Label7)
        Me.gpbComHanni.Controls.Add(Me.ComButton8)
        Me.gpbComHanni.Controls.Add(Me.ComButton9)
        Me.gpbComHanni.Controls.Add(Me.Label6)
        Me.gpbComHanni.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComHanni.Location = New System.Drawing.Point(208, 307)
        Me.gpbComHanni.Name = "gpbComHanni"
        Me.gpbComHanni.Size = New System.Drawing.Size(288, 112)
        Me.gpbComHanni.TabIndex = 14
        Me.gpbComHanni.TabStop = False
        Me.gpbComHanni.Text = "表示項目の設定"
        '
        'chkComGakkiSumNissuHyoji
        '
        Me.chkComGakkiSumNissuHyoji.AutoSize = True
        Me.chkComGakkiSumNissuHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComGakkiSumNissuHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComGakkiSumNissuHyoji.Location = New System.Drawing.Point(99, 89)
        Me.chkComGakkiSumNissuHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComGakkiSumNissuHyoji.Name = "chkComGakkiSumNissuHyoji"
        Me.chkComGakkiSumNissuHyoji.Size = New System.Drawing.Size(96, 18)
        Me.chkComGakkiSumNissuHyoji.TabIndex = 5
        Me.chkComGakkiSumNissuHyoji.Text = "日数の表示"
        Me.chkComGakkiSumNissuHyoji.UseVisualStyleBackColor = True
        Me.chkComGakkiSumNissuHyoji.全ページ更新対象 = True
        Me.chkComGakkiSumNissuHyoji.図形プロパティ = "Syukketsu.GakkiSumNissuHyojiEx"
        Me.chkComGakkiSumNissuHyoji.図形名 = "{P}_出欠の記録"
        '
        'chkComGakkiSumHyoji
        '
        Me.chkComGakkiSumHyoji.AutoSize = True
        Me.chkComGakkiSumHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComGakkiSumHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComGakkiSumHyoji.Location = New System.Drawing.Point(11, 89)
        Me.chkComGakkiSumHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComGakkiSumHyoji.Name = "chkComGakkiSumHyoji"
        Me.chkComGakkiSumHyoji.Size = New System.Drawing.Size(82, 18)
        Me.chkComGakkiSumHyoji.TabIndex = 4
        Me.chkComGakkiSumHyoji.Text = "学期合計"
        Me.chkComGakkiSumHyoji.UseVisualStyleBackColor = True
        Me.chkComGakkiSumHyoji.全ページ更新対象 = True
        Me.chkComGakkiSumHyoji.図形プロパティ = "Syukketsu.GakkiSumHyojiEx"
        Me.chkComGakkiSumHyoji.図形名 = "{P}_出欠の記録"
        Me.chkComGakkiSumHyoji.関連コントロール1 = Me.chkComGakkiSumNissuHyoji
        '
        'cmbComHanniBiko2
        '
        Me.cmbComHanniBiko2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComHanniBiko2.FirstBrank = False
        Me.cmbComHanniBiko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbComHanniBiko2.FormattingEnabled = True
        Me.cmbComHanniBiko2.IntegralHeight = False
        Me.cmbComHanniBiko2.Location = New System.Drawing.Point(200, 56)
        Me.cmbComHanniBiko2.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbComHanniBiko2.Name = "cmbComHanniBiko2"
        Me.cmbComHanniBiko2.Size = New System.Drawing.Size(80, 21)
        Me.cmbComHanniBiko2.TabIndex = 3
        Me.cmbComHanniBiko2.Value = ""
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(168, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 20)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "～"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbComHanniBiko1
        '
        Me.cmbComHanniBiko1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComHanniBiko1.FirstBrank = False
        Me.cmbComHanniBiko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbComHanniBiko1.FormattingEnabled = True
        Me.cmbComHanniBiko1.IntegralHeight = False
        Me.cmbComHanniBiko1.Location = New System.Drawing.Point(88, 56)
        Me.cmbComHanniBiko1.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbComHanniBiko1.Name = "cmbComHanniBiko1"
        Me.cmbComHanniBiko1.Size = New System.Drawing.Size(80, 21)
        Me.cmbComHanniBiko1.TabIndex = 2
        Me.cmbComHanniBiko1.Value = ""
        '
        'cmbComHanniSyukketsu2
        '
        Me.cmbComHanniSyukketsu2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComHanniSyukketsu2.FirstBrank = False
        Me.cmbComHanniSyukketsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbComHanniSyukketsu2.FormattingEnabled = True
        Me.cmbComHanniSyukketsu2.IntegralHeight = False
        Me.cmbComHanniSyukketsu2.Location = New System.Drawing.Point(200, 24)
        Me.cmbComHanniSyukketsu2.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbComHanniSyukketsu2.Name = "cmbComHanniSyukketsu2"
        Me.cmbComHanniSyukketsu2.Size = New System.Drawing.Size(80, 21)
        Me.cmbComHanniSyukketsu2.TabIndex = 1
        Me.cmbComHanniSyukketsu2.Value = ""
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label46.Location = New System.Drawing.Point(168, 24)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(32, 20)
        Me.Label46.TabIndex = 19
        Me.Label46.Text = "～"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbComHanniSyukketsu1
        '
        Me.cmbComHanniSyukketsu1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbComHanniSyukketsu1.FirstBrank = False
        Me.cmbComHanniSyukketsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmbComHanniSyukketsu1.FormattingEnabled = True
        Me.cmbComHanniSyukketsu1.IntegralHeight = False
        Me.cmbComHanniSyukketsu1.Location = New System.Drawing.Point(88, 24)
        Me.cmbComHanniSyukketsu1.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Enter
        Me.cmbComHanniSyukketsu1.Name = "cmbComHanniSyukketsu1"
        Me.cmbComHanniSyukketsu1.Size = New System.Drawing.Size(80, 21)
        Me.cmbComHanniSyukketsu1.TabIndex = 0
        Me.cmbComHanniSyukketsu1.Value = ""
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(8, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 20)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "備考欄"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComButton8
        '
        Me.ComButton8.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton8.Location = New System.Drawing.Point(447, 650)
        Me.ComButton8.Name = "ComButton8"
        Me.ComButton8.Size = New System.Drawing.Size(96, 24)
        Me.ComButton8.TabIndex = 1
        Me.ComButton8.Text = "OK"
        Me.ComButton8.UseVisualStyleBackColor = False
        '
        'ComButton9
        '
        Me.ComButton9.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton9.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton9.Location = New System.Drawing.Point(551, 650)
        Me.ComButton9.Name = "ComButton9"
        Me.ComButton9.Size = New System.Drawing.Size(96, 24)
        Me.ComButton9.TabIndex = 2
        Me.ComButton9.Text = "キャンセル"
        Me.ComButton9.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "出欠の記録"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbComNenkan
        '
        Me.gpbComNenkan.Controls.Add(Me.chkComNenkanSumNissuHyoji)
        Me.gpbComNenkan.Controls.Add(Me.chkComNenkanSumHyoji)
        Me.gpbComNenkan.Controls.Add(Me.ComButton6)
        Me.gpbComNenkan.Controls.Add(Me.ComButton7)
        Me.gpbComNenkan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComNenkan.Location = New System.Drawing.Point(11, 385)
        Me.gpbComNenkan.Name = "gpbComNenkan"
        Me.gpbComNenkan.Size = New System.Drawing.Size(192, 34)
        Me.gpbComNenkan.TabIndex = 12
        Me.gpbComNenkan.TabStop = False
        '
        'chkComNenkanSumNissuHyoji
        '
        Me.chkComNenkanSumNissuHyoji.AutoSize = True
        Me.chkComNenkanSumNissuHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComNenkanSumNissuHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComNenkanSumNissuHyoji.Location = New System.Drawing.Point(91, 11)
        Me.chkComNenkanSumNissuHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComNenkanSumNissuHyoji.Name = "chkComNenkanSumNissuHyoji"
        Me.chkComNenkanSumNissuHyoji.Size = New System.Drawing.Size(96, 18)
        Me.chkComNenkanSumNissuHyoji.TabIndex = 1
        Me.chkComNenkanSumNissuHyoji.Text = "日数の表示"
        Me.chkComNenkanSumNissuHyoji.UseVisualStyleBackColor = True
        Me.chkComNenkanSumNissuHyoji.全ページ更新対象 = True
        Me.chkComNenkanSumNissuHyoji.図形プロパティ = "Syukketsu.NenkanSumNissuHyoji"
        Me.chkComNenkanSumNissuHyoji.図形名 = "{P}_出欠の記録"
        '
        'chkComNenkanSumHyoji
        '
        Me.chkComNenkanSumHyoji.AutoSize = True
        Me.chkComNenkanSumHyoji.Checked = True
        Me.chkComNenkanSumHyoji.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComNenkanSumHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComNenkanSumHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComNenkanSumHyoji.Location = New System.Drawing.Point(6, 11)
        Me.chkComNenkanSumHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComNenkanSumHyoji.Name = "chkComNenkanSumHyoji"
        Me.chkComNenkanSumHyoji.Size = New System.Drawing.Size(82, 18)
        Me.chkComNenkanSumHyoji.TabIndex = 0
        Me.chkComNenkanSumHyoji.Text = "年間合計"
        Me.chkComNenkanSumHyoji.UseVisualStyleBackColor = True
        Me.chkComNenkanSumHyoji.全ページ更新対象 = True
        Me.chkComNenkanSumHyoji.図形プロパティ = "Syukketsu.NenkanSumHyoji"
        Me.chkComNenkanSumHyoji.図形名 = "{P}_出欠の記録"
        Me.chkComNenkanSumHyoji.関連コントロール1 = Me.chkComNenkanSumNissuHyoji
        '
        'ComButton6
        '
        Me.ComButton6.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton6.Location = New System.Drawing.Point(447, 650)
        Me.ComButton6.Name = "ComButton6"
        Me.ComButton6.Size = New System.Drawing.Size(96, 24)
        Me.ComButton6.TabIndex = 1
        Me.ComButton6.Text = "OK"
        Me.ComButton6.UseVisualStyleBackColor = False
        '
        'ComButton7
        '
        Me.ComButton7.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton7.Location = New System.Drawing.Point(551, 650)
        Me.ComButton7.Name = "ComButton7"
        Me.ComButton7.Size = New System.Drawing.Size(96, 24)
        Me.ComButton7.TabIndex = 2
        Me.ComButton7.Text = "キャンセル"
        Me.ComButton7.UseVisualStyleBackColor = False
        '
        'chkComAugustHyoki
        '
        Me.chkComAugustHyoki.AutoSize = True
        Me.chkComAugustHyoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComAugustHyoki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComAugustHyoki.Location = New System.Drawing.Point(102, 363)
        Me.chkComAugustHyoki.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComAugustHyoki.Name = "chkComAugustHyoki"
        Me.chkComAugustHyoki.Size = New System.Drawing.Size(89, 18)
        Me.chkComAugustHyoki.TabIndex = 11
        Me.chkComAugustHyoki.Text = "8月の表示"
        Me.chkComAugustHyoki.UseVisualStyleBackColor = True
        '
        'chkComMonthHyoji
        '
        Me.chkComMonthHyoji.AutoSize = True
        Me.chkComMonthHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComMonthHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComMonthHyoji.Location = New System.Drawing.Point(17, 363)
        Me.chkComMonthHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComMonthHyoji.Name = "chkComMonthHyoji"
        Me.chkComMonthHyoji.Size = New System.Drawing.Size(82, 18)
        Me.chkComMonthHyoji.TabIndex = 10
        Me.chkComMonthHyoji.Text = "月の表示"
        Me.chkComMonthHyoji.UseVisualStyleBackColor = True
        Me.chkComMonthHyoji.全ページ更新対象 = True
        Me.chkComMonthHyoji.図形プロパティ = "Syukketsu.MonthHyoji"
        Me.chkComMonthHyoji.図形名 = "{P}_出欠の記録"
        '
        'chkComTenkaiHoko
        '
        Me.chkComTenkaiHoko.AutoSize = True
        Me.chkComTenkaiHoko.Checked = True
        Me.chkComTenkaiHoko.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComTenkaiHoko.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComTenkaiHoko.Location = New System.Drawing.Point(16, 307)
        Me.chkComTenkaiHoko.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComTenkaiHoko.Name = "chkComTenkaiHoko"
        Me.chkComTenkaiHoko.Size = New System.Drawing.Size(96, 18)
        Me.chkComTenkaiHoko.TabIndex = 8
        Me.chkComTenkaiHoko.Text = "項目の表示"
        Me.chkComTenkaiHoko.UseVisualStyleBackColor = True
        Me.chkComTenkaiHoko.全ページ更新対象 = True
        Me.chkComTenkaiHoko.図形プロパティ = "Syukketsu.MidashiHyoji"
        Me.chkComTenkaiHoko.図形名 = "{P}_出欠の記録"
        Me.chkComTenkaiHoko.関連コントロール1 = Me.gpbComTenkaiHoko
        '
        'gpbComTenkaiHoko
        '
        Me.gpbComTenkaiHoko.Controls.Add(Me.rdbComTenkaiHoko2)
        Me.gpbComTenkaiHoko.Controls.Add(Me.rdbComTenkaiHoko1)
        Me.gpbComTenkaiHoko.Controls.Add(Me.ComButton2)
        Me.gpbComTenkaiHoko.Controls.Add(Me.ComButton5)
        Me.gpbComTenkaiHoko.Controls.Add(Me.Label8)
        Me.gpbComTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComTenkaiHoko.Location = New System.Drawing.Point(8, 307)
        Me.gpbComTenkaiHoko.Name = "gpbComTenkaiHoko"
        Me.gpbComTenkaiHoko.Size = New System.Drawing.Size(192, 48)
        Me.gpbComTenkaiHoko.TabIndex = 9
        Me.gpbComTenkaiHoko.TabStop = False
        '
        'rdbComTenkaiHoko2
        '
        Me.rdbComTenkaiHoko2.AutoSize = True
        Me.rdbComTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComTenkaiHoko2.Location = New System.Drawing.Point(136, 24)
        Me.rdbComTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComTenkaiHoko2.Name = "rdbComTenkaiHoko2"
        Me.rdbComTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
        Me.rdbComTenkaiHoko2.TabIndex = 1
        Me.rdbComTenkaiHoko2.Text = "↓"
        Me.rdbComTenkaiHoko2.UseVisualStyleBackColor = True
        Me.rdbComTenkaiHoko2.全ページ更新対象 = True
        Me.rdbComTenkaiHoko2.図形プロパティ = "Syukketsu.TenkaiHoko"
        Me.rdbComTenkaiHoko2.図形名 = "{P}_出欠の記録"
        '
        'rdbComTenkaiHoko1
        '
        Me.rdbComTenkaiHoko1.AutoSize = True
        Me.rdbComTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComTenkaiHoko1.Location = New System.Drawing.Point(80, 24)
        Me.rdbComTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComTenkaiHoko1.Name = "rdbComTenkaiHoko1"
        Me.rdbComTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
        Me.rdbComTenkaiHoko1.TabIndex = 0
        Me.rdbComTenkaiHoko1.Text = "→"
        Me.rdbComTenkaiHoko1.TRUE値 = 1
        Me.rdbComTenkaiHoko1.UseVisualStyleBackColor = True
        Me.rdbComTenkaiHoko1.全ページ更新対象 = True
        Me.rdbComTenkaiHoko1.図形プロパティ = "Syukketsu.TenkaiHoko"
        Me.rdbComTenkaiHoko1.図形名 = "{P}_出欠の記録"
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
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "並び方"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDefault
        '
        Me.btnDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnDefault.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDefault.Location = New System.Drawing.Point(336, 235)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(96, 24)
        Me.btnDefault.TabIndex = 5
        Me.btnDefault.Text = "標準に戻す"
        Me.btnDefault.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(473, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 20)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "pt"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComGakkiFontSize
        '
        Me.txtComGakkiFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComGakkiFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtComGakkiFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtComGakkiFontSize.HighlightText = True
        Me.txtComGakkiFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtComGakkiFontSize.Location = New System.Drawing.Point(441, 96)
        Me.txtComGakkiFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtComGakkiFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComGakkiFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtComGakkiFontSize.Name = "txtComGakkiFontSize"
        Me.txtComGakkiFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtComGakkiFontSize.Size = New System.Drawing.Size(32, 20)
        Spin4.Enabled = False
        Me.txtComGakkiFontSize.Spin = Spin4
        Me.txtComGakkiFontSize.TabIndex = 4
        Me.txtComGakkiFontSize.TagSave = True
        Me.txtComGakkiFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComGakkiFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtComGakkiFontSize.全ページ更新対象 = True
        Me.txtComGakkiFontSize.図形プロパティ = "Syukketsu.DtlGakkiFontSize"
        Me.txtComGakkiFontSize.図形名 = "{P}_出欠の記録"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(435, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblComGakkiFontSize
        '
        Me.lblComGakkiFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblComGakkiFontSize.Location = New System.Drawing.Point(433, 48)
        Me.lblComGakkiFontSize.Name = "lblComGakkiFontSize"
        Me.lblComGakkiFontSize.Size = New System.Drawing.Size(40, 20)
        Me.lblComGakkiFontSize.TabIndex = 31
        Me.lblComGakkiFontSize.Text = "○○"
        Me.lblComGakkiFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbComSyukeiType
        '
        Me.gpbComSyukeiType.Controls.Add(Me.rdbComSyukeiType1)
        Me.gpbComSyukeiType.Controls.Add(Me.rdbComSyukeiType2)
        Me.gpbComSyukeiType.Location = New System.Drawing.Point(320, 8)
        Me.gpbComSyukeiType.Name = "gpbComSyukeiType"
        Me.gpbComSyukeiType.Size = New System.Drawing.Size(168, 36)
        Me.gpbComSyukeiType.TabIndex = 2
        Me.gpbComSyukeiType.TabStop = False
        '
        'rdbComSyukeiType1
        '
        Me.rdbComSyukeiType1.AutoSize = True
        Me.rdbComSyukeiType1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComSyukeiType1.Location = New System.Drawing.Point(8, 12)
        Me.rdbComSyukeiType1.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComSyukeiType1.Name = "rdbComSyukeiType1"
        Me.rdbComSyukeiType1.Size = New System.Drawing.Size(53, 18)
        Me.rdbComSyukeiType1.TabIndex = 0
        Me.rdbComSyukeiType1.Text = "月別"
        Me.rdbComSyukeiType1.UseVisualStyleBackColor = True
        Me.rdbComSyukeiType1.全ページ更新対象 = True
        Me.rdbComSyukeiType1.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbComSyukeiType1.図形名 = "{P}_出欠の記録"
        '
        'rdbComSyukeiType2
        '
        Me.rdbComSyukeiType2.AutoSize = True
        Me.rdbComSyukeiType2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbComSyukeiType2.Location = New System.Drawing.Point(80, 12)
        Me.rdbComSyukeiType2.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbComSyukeiType2.Name = "rdbComSyukeiType2"
        Me.rdbComSyukeiType2.Size = New System.Drawing.Size(67, 18)
        Me.rdbComSyukeiType2.TabIndex = 1
        Me.rdbComSyukeiType2.Text = "学期別"
        Me.rdbComSyukeiType2.TRUE値 = 1
        Me.rdbComSyukeiType2.UseVisualStyleBackColor = True
        Me.rdbComSyukeiType2.全ページ更新対象 = True
        Me.rdbComSyukeiType2.図形プロパティ = "Syukketsu.SyukeiType"
        Me.rdbComSyukeiType2.図形名 = "{P}_出欠の記録"
        '
        'lblHyoGakunenKumiTitle
        '
        Me.lblHyoGakunenKumiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitle.Location = New System.Drawing.Point(8, 24)
        Me.lblHyoGakunenKumiTitle.Name = "lblHyoGakunenKumiTitle"
        Me.lblHyoGakunenKumiTitle.Size = New System.Drawing.Size(56, 20)
        Me.lblHyoGakunenKumiTitle.TabIndex = 15
        Me.lblHyoGakunenKumiTitle.Text = "ﾀｲﾄﾙ名"
        Me.lblHyoGakunenKumiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHyoGakunenKumiTitleFontSizeUnit
        '
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Location = New System.Drawing.Point(296, 24)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Name = "lblHyoGakunenKumiTitleFontSizeUnit"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Size = New System.Drawing.Size(24, 20)
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TabIndex = 8
        Me.lblHyoGakunenKumiTitleFontSizeUnit.Text = "pt"
        Me.lblHyoGakunenKumiTitleFontSizeUnit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComTitleFontSize
        '
        Me.txtComTitleFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComTitleFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtComTitleFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtComTitleFontSize.HighlightText = True
        Me.txtComTitleFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtComTitleFontSize.Location = New System.Drawing.Point(264, 24)
        Me.txtComTitleFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtComTitleFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComTitleFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtComTitleFontSize.Name = "txtComTitleFontSize"
        Me.txtComTitleFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtComTitleFontSize.Size = New System.Drawing.Size(32, 20)
        Spin7.Enabled = False
        Me.txtComTitleFontSize.Spin = Spin7
        Me.txtComTitleFontSize.TabIndex = 1
        Me.txtComTitleFontSize.TagSave = True
        Me.txtComTitleFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComTitleFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtComTitleFontSize.全ページ更新対象 = True
        Me.txtComTitleFontSize.図形プロパティ = "Syukketsu.TitleFontSize"
        Me.txtComTitleFontSize.図形名 = "{P}_出欠の記録"
        '
        'lblHyoGakunenKumiTitleFontSize
        '
        Me.lblHyoGakunenKumiTitleFontSize.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHyoGakunenKumiTitleFontSize.Location = New System.Drawing.Point(200, 24)
        Me.lblHyoGakunenKumiTitleFontSize.Name = "lblHyoGakunenKumiTitleFontSize"
        Me.lblHyoGakunenKumiTitleFontSize.Size = New System.Drawing.Size(64, 20)
        Me.lblHyoGakunenKumiTitleFontSize.TabIndex = 6
        Me.lblHyoGakunenKumiTitleFontSize.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.lblHyoGakunenKumiTitleFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComTitle
        '
        Me.txtComTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtComTitle.HighlightText = True
        Me.txtComTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtComTitle.Location = New System.Drawing.Point(64, 24)
        Me.txtComTitle.MaxLength = 100
        Me.txtComTitle.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtComTitle.Name = "txtComTitle"
        Me.txtComTitle.NoChangeBackColor = False
        Me.txtComTitle.ScrollBarControl = True
        Me.txtComTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtComTitle.TabIndex = 0
        Me.txtComTitle.TagSave = True
        Me.txtComTitle.全ページ更新対象 = True
        Me.txtComTitle.図形プロパティ = "Syukketsu.Title"
        Me.txtComTitle.図形名 = "{P}_出欠の記録"
        '
        'chkComBikoUmu
        '
        Me.chkComBikoUmu.AutoSize = True
        Me.chkComBikoUmu.Checked = True
        Me.chkComBikoUmu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkComBikoUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComBikoUmu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComBikoUmu.Location = New System.Drawing.Point(16, 255)
        Me.chkComBikoUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComBikoUmu.Name = "chkComBikoUmu"
        Me.chkComBikoUmu.Size = New System.Drawing.Size(68, 18)
        Me.chkComBikoUmu.TabIndex = 6
        Me.chkComBikoUmu.Text = "備考欄"
        Me.chkComBikoUmu.UseVisualStyleBackColor = True
        Me.chkComBikoUmu.全ページ更新対象 = True
        Me.chkComBikoUmu.図形プロパティ = "Syukketsu.BikoUmu"
        Me.chkComBikoUmu.図形名 = "{P}_出欠備考"
        Me.chkComBikoUmu.関連コントロール1 = Me.gpbComBiko
        '
        'gpbComBiko
        '
        Me.gpbComBiko.Controls.Add(Me.Label3)
        Me.gpbComBiko.Controls.Add(Me.Label2)
        Me.gpbComBiko.Controls.Add(Me.chkComBikoGakkiHyoji)
        Me.gpbComBiko.Controls.Add(Me.txtComBikoFontSize)
        Me.gpbComBiko.Controls.Add(Me.txtComBikoTitle)
        Me.gpbComBiko.Controls.Add(Me.ComButton3)
        Me.gpbComBiko.Controls.Add(Me.ComButton4)
        Me.gpbComBiko.Controls.Add(Me.Label1)
        Me.gpbComBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.gpbComBiko.Location = New System.Drawing.Point(8, 255)
        Me.gpbComBiko.Name = "gpbComBiko"
        Me.gpbComBiko.Size = New System.Drawing.Size(480, 48)
        Me.gpbComBiko.TabIndex = 7
        Me.gpbComBiko.TabStop = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(288, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 20)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "pt"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(192, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkComBikoGakkiHyoji
        '
        Me.chkComBikoGakkiHyoji.AutoSize = True
        Me.chkComBikoGakkiHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkComBikoGakkiHyoji.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkComBikoGakkiHyoji.Location = New System.Drawing.Point(320, 24)
        Me.chkComBikoGakkiHyoji.MoveType = ComControl.ComCheckBox.遷移タイプ.Enter
        Me.chkComBikoGakkiHyoji.Name = "chkComBikoGakkiHyoji"
        Me.chkComBikoGakkiHyoji.Size = New System.Drawing.Size(138, 18)
        Me.chkComBikoGakkiHyoji.TabIndex = 2
        Me.chkComBikoGakkiHyoji.Text = "備考の学期の表示"
        Me.chkComBikoGakkiHyoji.UseVisualStyleBackColor = True
        Me.chkComBikoGakkiHyoji.全ページ更新対象 = True
        Me.chkComBikoGakkiHyoji.図形プロパティ = "Syukketsu.GakkiHyoji"
        Me.chkComBikoGakkiHyoji.図形名 = "{P}_出欠備考"
        '
        'txtComBikoFontSize
        '
        Me.txtComBikoFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComBikoFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtComBikoFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtComBikoFontSize.HighlightText = True
        Me.txtComBikoFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtComBikoFontSize.Location = New System.Drawing.Point(256, 24)
        Me.txtComBikoFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtComBikoFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComBikoFontSize.MoveType = ComControl.ComNumber.遷移タイプ.Enter
        Me.txtComBikoFontSize.Name = "txtComBikoFontSize"
        Me.txtComBikoFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtComBikoFontSize.Size = New System.Drawing.Size(32, 20)
        Spin2.Enabled = False
        Me.txtComBikoFontSize.Spin = Spin2
        Me.txtComBikoFontSize.TabIndex = 1
        Me.txtComBikoFontSize.TagSave = True
        Me.txtComBikoFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtComBikoFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        Me.txtComBikoFontSize.全ページ更新対象 = True
        Me.txtComBikoFontSize.図形プロパティ = "Syukketsu.BikoFontSize"
        Me.txtComBikoFontSize.図形名 = "{P}_出欠備考"
        '
        'txtComBikoTitle
        '
        Me.txtComBikoTitle.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComBikoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtComBikoTitle.HighlightText = True
        Me.txtComBikoTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtComBikoTitle.Location = New System.Drawing.Point(56, 24)
        Me.txtComBikoTitle.MaxLength = 100
        Me.txtComBikoTitle.MoveType = ComControl.ComEdit.遷移タイプ.Enter
        Me.txtComBikoTitle.Name = "txtComBikoTitle"
        Me.txtComBikoTitle.NoChangeBackColor = False
        Me.txtComBikoTitle.ScrollBarControl = True
        Me.txtComBikoTitle.Size = New System.Drawing.Size(128, 20)
        Me.txtComBikoTitle.TabIndex = 0
        Me.txtComBikoTitle.TagSave = True
        Me.txtComBikoTitle.全ページ更新対象 = True
        Me.txtComBikoTitle.図形プロパティ = "Syukketsu.BikoTitle"
        Me.txtComBikoTitle.図形名 = "{P}_出欠備考"
        '
        'ComButton3
        '
        Me.ComButton3.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton3.Location = New System.Drawing.Point(447, 650)
        Me.ComButton3.Name = "ComButton3"
        Me.ComButton3.Size = New System.Drawing.Size(96, 24)
        Me.ComButton3.TabIndex = 1
        Me.ComButton3.Text = "OK"
        Me.ComButton3.UseVisualStyleBackColor = False
        '
        'ComButton4
        '
        Me.ComButton4.BackColor = System.Drawing.SystemColors.Control
        Me.ComButton4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComButton4.Location = New System.Drawing.Point(551, 650)
        Me.ComButton4.Name = "ComButton4"
        Me.ComButton4.Size = New System.Drawing.Size(96, 24)
        Me.ComButton4.TabIndex = 2
        Me.ComButton4.Text = "キャンセル"
        Me.ComButton4.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(4, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "ﾀｲﾄﾙ名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdbGakiNenkan1
        '
        Me.rdbGakiNenkan1.AutoSize = True
        Me.rdbGakiNenkan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakiNenkan1.Location = New System.Drawing.Point(160, 11)
        Me.rdbGakiNenkan1.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbGakiNenkan1.Name = "rdbGakiNenkan1"
        Me.rdbGakiNenkan1.Size = New System.Drawing.Size(81, 17)
        Me.rdbGakiNenkan1.TabIndex = 0
        Me.rdbGakiNenkan1.TabStop = True
        Me.rdbGakiNenkan1.Text = "学期表示"
        Me.rdbGakiNenkan1.TRUE値 = 1
        Me.rdbGakiNenkan1.UseVisualStyleBackColor = True
        Me.rdbGakiNenkan1.全ページ更新対象 = True
        Me.rdbGakiNenkan1.図形プロパティ = "Syukketsu.GakiNenkan"
        Me.rdbGakiNenkan1.図形名 = "{P}_出欠の記録,{P}_出欠備考"
        '
        'rdbGakiNenkan2
        '
        Me.rdbGakiNenkan2.AutoSize = True
        Me.rdbGakiNenkan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakiNenkan2.Location = New System.Drawing.Point(252, 11)
        Me.rdbGakiNenkan2.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbGakiNenkan2.Name = "rdbGakiNenkan2"
        Me.rdbGakiNenkan2.Size = New System.Drawing.Size(81, 17)
        Me.rdbGakiNenkan2.TabIndex = 1
        Me.rdbGakiNenkan2.TabStop = True
        Me.rdbGakiNenkan2.Text = "年間表示"
        Me.rdbGakiNenkan2.TRUE値 = 2
        Me.rdbGakiNenkan2.UseVisualStyleBackColor = True
        Me.rdbGakiNenkan2.全ページ更新対象 = True
        Me.rdbGakiNenkan2.図形プロパティ = "Syukketsu.GakiNenkan"
        Me.rdbGakiNenkan2.図形名 = "{P}_出欠の記録,{P}_出欠備考"
        '
        'rdbGakiNenkan3
        '
        Me.rdbGakiNenkan3.AutoSize = True
        Me.rdbGakiNenkan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbGakiNenkan3.Location = New System.Drawing.Point(340, 11)
        Me.rdbGakiNenkan3.MoveType = ComControl.ComRadioButton.遷移タイプ.Enter
        Me.rdbGakiNenkan3.Name = "rdbGakiNenkan3"
        Me.rdbGakiNenkan3.Size = New System.Drawing.Size(179, 17)
        Me.rdbGakiNenkan3.TabIndex = 2
        Me.rdbGakiNenkan3.TabStop = True
        Me.rdbGakiNenkan3.Text = "ページの形式に合わせる"
        Me.rdbGakiNenkan3.UseVisualStyleBackColor = True
        Me.rdbGakiNenkan3.全ページ更新対象 = True
        Me.rdbGakiNenkan3.図形プロパティ = "Syukketsu.GakiNenkan"
        Me.rdbGakiNenkan3.図形名 = "{P}_出欠の記録,{P}_出欠備考"
        '
        'F_HensyuCom2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.rdbGakiNenkan3)
        Me.Controls.Add(Me.rdbGakiNenkan2)
        Me.Controls.Add(Me.rdbGakiNenkan1)
        Me.Controls.Add(Me.gpbHensyuCom2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_HensyuCom2"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "出欠の記録の編集"
        Me.gpbHensyuCom2.ResumeLayout(False)
        Me.gpbHensyuCom2.PerformLayout()
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSample.ResumeLayout(False)
        Me.pnlSample.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.gpbComAugust.ResumeLayout(False)
        Me.gpbComAugust.PerformLayout()
        Me.gpbComHanni.ResumeLayout(False)
        Me.gpbComHanni.PerformLayout()
        Me.gpbComNenkan.ResumeLayout(False)
        Me.gpbComNenkan.PerformLayout()
        Me.gpbComTenkaiHoko.ResumeLayout(False)
        Me.gpbComTenkaiHoko.PerformLayout()
        CType(Me.txtComGakkiFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbComSyukeiType.ResumeLayout(False)
        Me.gpbComSyukeiType.PerformLayout()
        CType(Me.txtComTitleFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbComBiko.ResumeLayout(False)
        Me.gpbComBiko.PerformLayout()
        CType(Me.txtComBikoFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComBikoTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
