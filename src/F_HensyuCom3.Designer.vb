<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_HensyuCom3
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

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
    Dim FpSpread1_Sheet1_CellType1 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
    Dim FpSpread1_Sheet1_CellType2 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
    Dim FpSpread1_Sheet1_CellType3 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
    Dim FpSpread1_Sheet1_CellType4 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType
    Dim LeftBottomBorder1 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
    Dim LeftBottomBorder2 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
    Dim LeftBottomBorder3 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
    Dim LeftBottomBorder4 As FarPoint.Win.LineBorder = New FarPoint.Win.LineBorder(System.Drawing.SystemColors.WindowFrame)
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_HensyuCom3))
    Dim DefaultScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
    Dim DefaultScrollBarRenderer2 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer
    Dim FpSpread1_InputMap1 As FarPoint.Win.Spread.InputMap
    Dim FpSpread1_InputMap2 As FarPoint.Win.Spread.InputMap
    Me.gpbHensyuCom3 = New System.Windows.Forms.GroupBox()
    Me.chkComGakkiUmu = New TsutiCheckBox()
    Me.gpbComGakkiTenkaiHoko = New System.Windows.Forms.GroupBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.rdbComGakkiTenkaiHoko1 = New TsutiRadioButtonInt()
    Me.rdbComGakkiTenkaiHoko2 = New TsutiRadioButtonInt()
    Me.btnClose = New ComControl.ComButtonStandard()
    Me.gpbSample = New System.Windows.Forms.GroupBox()
    Me.pnlSample = New System.Windows.Forms.Panel()
    Me.pnlBackGround = New System.Windows.Forms.Panel()
    Me.pnlPreview = New TsutiPanel()
    Me.chkComLastNashiFlg = New TsutiCheckBox()
    Me.chkComTenkaiHoko = New TsutiCheckBox()
    Me.gpbComTenkaiHoko = New System.Windows.Forms.GroupBox()
    Me.rdbComTenkaiHoko2 = New TsutiRadioButtonInt()
    Me.rdbComTenkaiHoko1 = New TsutiRadioButtonInt()
    Me.ComButton2 = New ComControl.ComButtonStandard()
    Me.ComButton5 = New ComControl.ComButtonStandard()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.gpbComHyojiKomoku = New System.Windows.Forms.GroupBox()
    Me.sprSettei = New ComSpread.ComSpread()
    Me.sprSettei_Sheet1 = New FarPoint.Win.Spread.SheetView()
    Me.ComButton3 = New ComControl.ComButtonStandard()
    Me.ComButton4 = New ComControl.ComButtonStandard()
    Me.rdbGakiNenkan3 = New TsutiRadioButtonInt()
    Me.rdbGakiNenkan2 = New TsutiRadioButtonInt()
    Me.rdbGakiNenkan1 = New TsutiRadioButtonInt()
    FpSpread1_InputMap1 = New FarPoint.Win.Spread.InputMap()
    FpSpread1_InputMap2 = New FarPoint.Win.Spread.InputMap()
    Me.gpbHensyuCom3.SuspendLayout()
    Me.gpbComGakkiTenkaiHoko.SuspendLayout()
    Me.gpbSample.SuspendLayout()
    Me.pnlSample.SuspendLayout()
    Me.pnlBackGround.SuspendLayout()
    Me.gpbComTenkaiHoko.SuspendLayout()
    Me.gpbComHyojiKomoku.SuspendLayout()
    CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'gpbHensyuCom3
    '
    Me.gpbHensyuCom3.Controls.Add(Me.chkComGakkiUmu)
    Me.gpbHensyuCom3.Controls.Add(Me.btnClose)
    Me.gpbHensyuCom3.Controls.Add(Me.gpbSample)
    Me.gpbHensyuCom3.Controls.Add(Me.chkComLastNashiFlg)
    Me.gpbHensyuCom3.Controls.Add(Me.chkComTenkaiHoko)
    Me.gpbHensyuCom3.Controls.Add(Me.gpbComTenkaiHoko)
    Me.gpbHensyuCom3.Controls.Add(Me.gpbComHyojiKomoku)
    Me.gpbHensyuCom3.Controls.Add(Me.gpbComGakkiTenkaiHoko)
    Me.gpbHensyuCom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.gpbHensyuCom3.Location = New System.Drawing.Point(8, 26)
    Me.gpbHensyuCom3.Name = "gpbHensyuCom3"
    Me.gpbHensyuCom3.Size = New System.Drawing.Size(504, 512)
    Me.gpbHensyuCom3.TabIndex = 3
    Me.gpbHensyuCom3.TabStop = False
    Me.gpbHensyuCom3.Text = "項目別設定"
    '
    'chkComGakkiUmu
    '
    Me.chkComGakkiUmu.AutoSize = True
    Me.chkComGakkiUmu.Checked = True
    Me.chkComGakkiUmu.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkComGakkiUmu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.chkComGakkiUmu.ForeColor = System.Drawing.SystemColors.ControlText
    Me.chkComGakkiUmu.Location = New System.Drawing.Point(224, 24)
    Me.chkComGakkiUmu.MoveType = ComControl.ComCheckBox.遷移タイプ.コントロール移動
    Me.chkComGakkiUmu.Name = "chkComGakkiUmu"
    Me.chkComGakkiUmu.Size = New System.Drawing.Size(110, 18)
    Me.chkComGakkiUmu.TabIndex = 2
    Me.chkComGakkiUmu.Text = "学期名称表示"
    Me.chkComGakkiUmu.UseVisualStyleBackColor = True
    Me.chkComGakkiUmu.全ページ更新対象 = True
    Me.chkComGakkiUmu.図形プロパティ = "Mitomein.GakkiHyoji"
    Me.chkComGakkiUmu.図形名 = "{P}_認印"
    Me.chkComGakkiUmu.関連コントロール1 = Me.gpbComGakkiTenkaiHoko
    '
    'gpbComGakkiTenkaiHoko
    '
    Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.Label5)
    Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko1)
    Me.gpbComGakkiTenkaiHoko.Controls.Add(Me.rdbComGakkiTenkaiHoko2)
    Me.gpbComGakkiTenkaiHoko.Location = New System.Drawing.Point(216, 24)
    Me.gpbComGakkiTenkaiHoko.Name = "gpbComGakkiTenkaiHoko"
    Me.gpbComGakkiTenkaiHoko.Size = New System.Drawing.Size(256, 48)
    Me.gpbComGakkiTenkaiHoko.TabIndex = 3
    Me.gpbComGakkiTenkaiHoko.TabStop = False
    '
    'Label5
    '
    Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.Label5.Location = New System.Drawing.Point(8, 24)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(48, 20)
    Me.Label5.TabIndex = 2
    Me.Label5.Text = "学期"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'rdbComGakkiTenkaiHoko1
    '
    Me.rdbComGakkiTenkaiHoko1.AutoSize = True
    Me.rdbComGakkiTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.rdbComGakkiTenkaiHoko1.Location = New System.Drawing.Point(64, 24)
    Me.rdbComGakkiTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.コントロール移動
    Me.rdbComGakkiTenkaiHoko1.Name = "rdbComGakkiTenkaiHoko1"
    Me.rdbComGakkiTenkaiHoko1.Size = New System.Drawing.Size(67, 18)
    Me.rdbComGakkiTenkaiHoko1.TabIndex = 0
    Me.rdbComGakkiTenkaiHoko1.Text = "横書き"
    Me.rdbComGakkiTenkaiHoko1.UseVisualStyleBackColor = True
    Me.rdbComGakkiTenkaiHoko1.全ページ更新対象 = True
    Me.rdbComGakkiTenkaiHoko1.図形プロパティ = "Mitomein.GakkiLabel"
    Me.rdbComGakkiTenkaiHoko1.図形名 = "{P}_認印"
    '
    'rdbComGakkiTenkaiHoko2
    '
    Me.rdbComGakkiTenkaiHoko2.AutoSize = True
    Me.rdbComGakkiTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.rdbComGakkiTenkaiHoko2.Location = New System.Drawing.Point(160, 24)
    Me.rdbComGakkiTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.コントロール移動
    Me.rdbComGakkiTenkaiHoko2.Name = "rdbComGakkiTenkaiHoko2"
    Me.rdbComGakkiTenkaiHoko2.Size = New System.Drawing.Size(67, 18)
    Me.rdbComGakkiTenkaiHoko2.TabIndex = 1
    Me.rdbComGakkiTenkaiHoko2.Text = "縦書き"
    Me.rdbComGakkiTenkaiHoko2.TRUE値 = 1
    Me.rdbComGakkiTenkaiHoko2.UseVisualStyleBackColor = True
    Me.rdbComGakkiTenkaiHoko2.全ページ更新対象 = True
    Me.rdbComGakkiTenkaiHoko2.図形プロパティ = "Mitomein.GakkiLabel"
    Me.rdbComGakkiTenkaiHoko2.図形名 = "{P}_認印"
    '
    'btnClose
    '
    Me.btnClose.BackColor = System.Drawing.SystemColors.Control
    Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnClose.Location = New System.Drawing.Point(400, 480)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(96, 24)
    Me.btnClose.TabIndex = 7
    Me.btnClose.Text = "閉じる"
    Me.btnClose.UseVisualStyleBackColor = False
    '
    'gpbSample
    '
    Me.gpbSample.Controls.Add(Me.pnlSample)
    Me.gpbSample.Location = New System.Drawing.Point(8, 240)
    Me.gpbSample.Name = "gpbSample"
    Me.gpbSample.Size = New System.Drawing.Size(488, 224)
    Me.gpbSample.TabIndex = 6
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
    Me.pnlSample.Size = New System.Drawing.Size(476, 204)
    Me.pnlSample.TabIndex = 0
    '
    'pnlBackGround
    '
    Me.pnlBackGround.AutoScroll = True
    Me.pnlBackGround.Controls.Add(Me.pnlPreview)
    Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
    Me.pnlBackGround.Name = "pnlBackGround"
    Me.pnlBackGround.Size = New System.Drawing.Size(472, 200)
    Me.pnlBackGround.TabIndex = 0
    '
    'pnlPreview
    '
    Me.pnlPreview.BackColor = System.Drawing.Color.White
    Me.pnlPreview.DisplayPosition = New System.Drawing.Point(20, 20)
    Me.pnlPreview.Entity1 = Nothing
    Me.pnlPreview.Entity2 = Nothing
    Me.pnlPreview.Entity3 = Nothing
    Me.pnlPreview.Entity4 = Nothing
    Me.pnlPreview.Location = New System.Drawing.Point(30, 10)
    Me.pnlPreview.Name = "pnlPreview"
    Me.pnlPreview.Size = New System.Drawing.Size(412, 180)
    Me.pnlPreview.TabIndex = 0
    '
    'chkComLastNashiFlg
    '
    Me.chkComLastNashiFlg.AutoSize = True
    Me.chkComLastNashiFlg.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.chkComLastNashiFlg.ForeColor = System.Drawing.SystemColors.ControlText
    Me.chkComLastNashiFlg.Location = New System.Drawing.Point(8, 216)
    Me.chkComLastNashiFlg.MoveType = ComControl.ComCheckBox.遷移タイプ.コントロール移動
    Me.chkComLastNashiFlg.Name = "chkComLastNashiFlg"
    Me.chkComLastNashiFlg.Size = New System.Drawing.Size(250, 18)
    Me.chkComLastNashiFlg.TabIndex = 5
    Me.chkComLastNashiFlg.Text = "最終学期の保護者印欄を使用する。"
    Me.chkComLastNashiFlg.UseVisualStyleBackColor = True
    '
    'chkComTenkaiHoko
    '
    Me.chkComTenkaiHoko.AutoSize = True
    Me.chkComTenkaiHoko.Checked = True
    Me.chkComTenkaiHoko.CheckState = System.Windows.Forms.CheckState.Checked
    Me.chkComTenkaiHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.chkComTenkaiHoko.ForeColor = System.Drawing.SystemColors.ControlText
    Me.chkComTenkaiHoko.Location = New System.Drawing.Point(16, 24)
    Me.chkComTenkaiHoko.MoveType = ComControl.ComCheckBox.遷移タイプ.コントロール移動
    Me.chkComTenkaiHoko.Name = "chkComTenkaiHoko"
    Me.chkComTenkaiHoko.Size = New System.Drawing.Size(96, 18)
    Me.chkComTenkaiHoko.TabIndex = 0
    Me.chkComTenkaiHoko.Text = "項目の表示"
    Me.chkComTenkaiHoko.UseVisualStyleBackColor = True
    Me.chkComTenkaiHoko.全ページ更新対象 = True
    Me.chkComTenkaiHoko.図形プロパティ = "Mitomein.KomokuHyoji"
    Me.chkComTenkaiHoko.図形名 = "{P}_認印"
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
    Me.gpbComTenkaiHoko.Location = New System.Drawing.Point(8, 24)
    Me.gpbComTenkaiHoko.Name = "gpbComTenkaiHoko"
    Me.gpbComTenkaiHoko.Size = New System.Drawing.Size(192, 48)
    Me.gpbComTenkaiHoko.TabIndex = 1
    Me.gpbComTenkaiHoko.TabStop = False
    '
    'rdbComTenkaiHoko2
    '
    Me.rdbComTenkaiHoko2.AutoSize = True
    Me.rdbComTenkaiHoko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.rdbComTenkaiHoko2.Location = New System.Drawing.Point(136, 24)
    Me.rdbComTenkaiHoko2.MoveType = ComControl.ComRadioButton.遷移タイプ.コントロール移動
    Me.rdbComTenkaiHoko2.Name = "rdbComTenkaiHoko2"
    Me.rdbComTenkaiHoko2.Size = New System.Drawing.Size(39, 18)
    Me.rdbComTenkaiHoko2.TabIndex = 1
    Me.rdbComTenkaiHoko2.Text = "↓"
    Me.rdbComTenkaiHoko2.UseVisualStyleBackColor = True
    Me.rdbComTenkaiHoko2.全ページ更新対象 = True
    Me.rdbComTenkaiHoko2.図形プロパティ = "Mitomein.TenkaiHoko"
    Me.rdbComTenkaiHoko2.図形名 = "{P}_認印"
    '
    'rdbComTenkaiHoko1
    '
    Me.rdbComTenkaiHoko1.AutoSize = True
    Me.rdbComTenkaiHoko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.rdbComTenkaiHoko1.Location = New System.Drawing.Point(80, 24)
    Me.rdbComTenkaiHoko1.MoveType = ComControl.ComRadioButton.遷移タイプ.コントロール移動
    Me.rdbComTenkaiHoko1.Name = "rdbComTenkaiHoko1"
    Me.rdbComTenkaiHoko1.Size = New System.Drawing.Size(39, 18)
    Me.rdbComTenkaiHoko1.TabIndex = 0
    Me.rdbComTenkaiHoko1.Text = "→"
    Me.rdbComTenkaiHoko1.TRUE値 = 1
    Me.rdbComTenkaiHoko1.UseVisualStyleBackColor = True
    Me.rdbComTenkaiHoko1.全ページ更新対象 = True
    Me.rdbComTenkaiHoko1.図形プロパティ = "Mitomein.TenkaiHoko"
    Me.rdbComTenkaiHoko1.図形名 = "{P}_認印"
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
    'gpbComHyojiKomoku
    '
    Me.gpbComHyojiKomoku.Controls.Add(Me.sprSettei)
    Me.gpbComHyojiKomoku.Controls.Add(Me.ComButton3)
    Me.gpbComHyojiKomoku.Controls.Add(Me.ComButton4)
    Me.gpbComHyojiKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.gpbComHyojiKomoku.Location = New System.Drawing.Point(8, 80)
    Me.gpbComHyojiKomoku.Name = "gpbComHyojiKomoku"
    Me.gpbComHyojiKomoku.Size = New System.Drawing.Size(448, 128)
    Me.gpbComHyojiKomoku.TabIndex = 4
    Me.gpbComHyojiKomoku.TabStop = False
    Me.gpbComHyojiKomoku.Text = "表示項目選択"
    '
    'sprSettei
    '
    Me.sprSettei.AccessibleDescription = "sprSettei, Sheet1, Row 0, Column 0, 表示"
    Me.sprSettei.AllowUserToTouchZoom = False
    Me.sprSettei.AllowUserZoom = False
    Me.sprSettei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.sprSettei.BackColor = System.Drawing.Color.LightYellow
    Me.sprSettei.BorderCollapse = CType(0, FarPoint.Win.Spread.BorderCollapse)
    Me.sprSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.sprSettei.CellModified = False
    Me.sprSettei.ClipboardPasteFlg = True
    Me.sprSettei.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
    Me.sprSettei.DownKeyAction = ComSpread.ComSpread.移動方向.下
    Me.sprSettei.EditCell = Nothing
    Me.sprSettei.EditModePermanent = True
    Me.sprSettei.EditModeReplace = True
    Me.sprSettei.EnterKeyAction = ComSpread.ComSpread.移動方向.右
    Me.sprSettei.EnterMove = True
    Me.sprSettei.ExcelPaste = False
    Me.sprSettei.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.先頭セルへフォーカス
    Me.sprSettei.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.先頭セルへフォーカス
    Me.sprSettei.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
    Me.sprSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
    Me.sprSettei.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
    Me.sprSettei.HorizontalScrollBar.Name = ""
    Me.sprSettei.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer1
    Me.sprSettei.HorizontalScrollBar.TabIndex = 0
    Me.sprSettei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
    Me.sprSettei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.sprSettei.LastExecActionH = ComSpread.ComSpread.最終セルアクション.最終セルへフォーカス
    Me.sprSettei.LastExecActionV = ComSpread.ComSpread.最終セルアクション.最終セルへフォーカス
    Me.sprSettei.Location = New System.Drawing.Point(9, 24)
    Me.sprSettei.MoveCellAction = ComSpread.ComSpread.カーソル方向.右
    Me.sprSettei.Name = "sprSettei"
    Me.sprSettei.PairSpread = Nothing
    Me.sprSettei.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.PanEntire
    Me.sprSettei.PasteFromExcel = False
    Me.sprSettei.PasteNextSpread = Nothing
    Me.sprSettei.RetainSelectionBlock = False
    Me.sprSettei.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
    Me.sprSettei.ScrollBarControl = True
    Me.sprSettei.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
    Me.sprSettei.SetContextMenu = True
    Me.sprSettei.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSettei_Sheet1})
    Me.sprSettei.ShiftTabKeyAction = ComSpread.ComSpread.移動方向.上
    Me.sprSettei.ShowGrippersInEditingStatus = False
    Me.sprSettei.Size = New System.Drawing.Size(420, 88)
    Me.sprSettei.SubjectWordWrapEndRow = Nothing
    Me.sprSettei.SubjectWordWrapPairMoveRow = -1
    Me.sprSettei.SubjectWordWrapStaRow = Nothing
    Me.sprSettei.TabIndex = 4
    Me.sprSettei.TabKeyAction = ComSpread.ComSpread.移動方向.左
    Me.sprSettei.TangenWordWrapEndColumn = Nothing
    Me.sprSettei.TangenWordWrapStaColumn = Nothing
    Me.sprSettei.UpKeyAction = ComSpread.ComSpread.移動方向.左上
    Me.sprSettei.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
    Me.sprSettei.VerticalScrollBar.Name = ""
    Me.sprSettei.VerticalScrollBar.Renderer = DefaultScrollBarRenderer2
    Me.sprSettei.VerticalScrollBar.TabIndex = 1
    Me.sprSettei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
    FpSpread1_InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
    Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, FpSpread1_InputMap1)
    FpSpread1_InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Enter, System.Windows.Forms.Keys.None), "CustomSimpleActionNextEnter")
    FpSpread1_InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.None), "CustomSimpleActionNextDown")
    FpSpread1_InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Shift), "CustomSimpleActionNextShiftTab")
    FpSpread1_InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.None), "CustomSimpleActionNextTab")
    FpSpread1_InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Up, System.Windows.Forms.Keys.None), "CustomSimpleActionNextUp")
    FpSpread1_InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Left, System.Windows.Forms.Keys.None), "CustomSimpleActionNextLeft")
    FpSpread1_InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Right, System.Windows.Forms.Keys.None), "CustomSimpleActionNextRight")
    Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, FpSpread1_InputMap2)
    Me.sprSettei.SetViewportTopRow(0, 0, 1)
    Me.sprSettei.SetActiveViewport(0, -1, 0)
    '
    'sprSettei_Sheet1
    '
    Me.sprSettei_Sheet1.Reset()
    Me.sprSettei_Sheet1.SheetName = "Sheet1"
    Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
    '  列数の設定:sprSettei_Sheet1.ColumnCount = 4
    '  行数の設定:sprSettei_Sheet1.RowCount = 1
    Me.sprSettei_Sheet1.ColumnCount = 4
    Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
    Me.sprSettei_Sheet1.RowCount = 1
    Me.sprSettei_Sheet1.Cells.Get(0, 0).BackColor = System.Drawing.Color.Lavender
    Me.sprSettei_Sheet1.Cells.Get(0, 0).Border = LeftBottomBorder1
    Me.sprSettei_Sheet1.Cells.Get(0, 0).CellType = FpSpread1_Sheet1_CellType1
    Me.sprSettei_Sheet1.Cells.Get(0, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.sprSettei_Sheet1.Cells.Get(0, 0).ForeColor = System.Drawing.SystemColors.ControlText
    Me.sprSettei_Sheet1.Cells.Get(0, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprSettei_Sheet1.Cells.Get(0, 0).ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.sprSettei_Sheet1.Cells.Get(0, 0).Locked = True
    Me.sprSettei_Sheet1.Cells.Get(0, 0).TabStop = False
    Me.sprSettei_Sheet1.Cells.Get(0, 0).Value = "表示"
    Me.sprSettei_Sheet1.Cells.Get(0, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprSettei_Sheet1.Cells.Get(0, 1).BackColor = System.Drawing.Color.Lavender
    Me.sprSettei_Sheet1.Cells.Get(0, 1).Border = LeftBottomBorder2
    Me.sprSettei_Sheet1.Cells.Get(0, 1).CellType = FpSpread1_Sheet1_CellType2
    Me.sprSettei_Sheet1.Cells.Get(0, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.sprSettei_Sheet1.Cells.Get(0, 1).ForeColor = System.Drawing.SystemColors.ControlText
    Me.sprSettei_Sheet1.Cells.Get(0, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprSettei_Sheet1.Cells.Get(0, 1).ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.sprSettei_Sheet1.Cells.Get(0, 1).Locked = True
    Me.sprSettei_Sheet1.Cells.Get(0, 1).TabStop = False
    Me.sprSettei_Sheet1.Cells.Get(0, 1).Value = "項目"
    Me.sprSettei_Sheet1.Cells.Get(0, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprSettei_Sheet1.Cells.Get(0, 2).BackColor = System.Drawing.Color.Lavender
    Me.sprSettei_Sheet1.Cells.Get(0, 2).Border = LeftBottomBorder3
    Me.sprSettei_Sheet1.Cells.Get(0, 2).CellType = FpSpread1_Sheet1_CellType3
    Me.sprSettei_Sheet1.Cells.Get(0, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.sprSettei_Sheet1.Cells.Get(0, 2).ForeColor = System.Drawing.SystemColors.ControlText
    Me.sprSettei_Sheet1.Cells.Get(0, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprSettei_Sheet1.Cells.Get(0, 2).ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.sprSettei_Sheet1.Cells.Get(0, 2).Locked = True
    Me.sprSettei_Sheet1.Cells.Get(0, 2).TabStop = False
    Me.sprSettei_Sheet1.Cells.Get(0, 2).Value = "タイトル"
    Me.sprSettei_Sheet1.Cells.Get(0, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
    Me.sprSettei_Sheet1.Cells.Get(0, 3).BackColor = System.Drawing.Color.Lavender
    Me.sprSettei_Sheet1.Cells.Get(0, 3).Border = LeftBottomBorder4
    Me.sprSettei_Sheet1.Cells.Get(0, 3).CellType = FpSpread1_Sheet1_CellType4
    Me.sprSettei_Sheet1.Cells.Get(0, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
    Me.sprSettei_Sheet1.Cells.Get(0, 3).ForeColor = System.Drawing.SystemColors.ControlText
    Me.sprSettei_Sheet1.Cells.Get(0, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
    Me.sprSettei_Sheet1.Cells.Get(0, 3).ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.sprSettei_Sheet1.Cells.Get(0, 3).Locked = True
    Me.sprSettei_Sheet1.Cells.Get(0, 3).TabStop = False
    Me.sprSettei_Sheet1.Cells.Get(0, 3).Value = "ﾀｲﾄﾙﾌｫﾝﾄ pt"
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
    'rdbGakiNenkan3
    '
    Me.rdbGakiNenkan3.AutoSize = True
    Me.rdbGakiNenkan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.rdbGakiNenkan3.Location = New System.Drawing.Point(332, 9)
    Me.rdbGakiNenkan3.MoveType = ComControl.ComRadioButton.遷移タイプ.コントロール移動
    Me.rdbGakiNenkan3.Name = "rdbGakiNenkan3"
    Me.rdbGakiNenkan3.Size = New System.Drawing.Size(179, 17)
    Me.rdbGakiNenkan3.TabIndex = 2
    Me.rdbGakiNenkan3.TabStop = True
    Me.rdbGakiNenkan3.Text = "ページの形式に合わせる"
    Me.rdbGakiNenkan3.UseVisualStyleBackColor = True
    Me.rdbGakiNenkan3.全ページ更新対象 = True
    Me.rdbGakiNenkan3.図形プロパティ = "Mitomein.GakiNenkan"
    Me.rdbGakiNenkan3.図形名 = "{P}_認印"
    '
    'rdbGakiNenkan2
    '
    Me.rdbGakiNenkan2.AutoSize = True
    Me.rdbGakiNenkan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.rdbGakiNenkan2.Location = New System.Drawing.Point(244, 9)
    Me.rdbGakiNenkan2.MoveType = ComControl.ComRadioButton.遷移タイプ.コントロール移動
    Me.rdbGakiNenkan2.Name = "rdbGakiNenkan2"
    Me.rdbGakiNenkan2.Size = New System.Drawing.Size(81, 17)
    Me.rdbGakiNenkan2.TabIndex = 1
    Me.rdbGakiNenkan2.TabStop = True
    Me.rdbGakiNenkan2.Text = "年間表示"
    Me.rdbGakiNenkan2.TRUE値 = 2
    Me.rdbGakiNenkan2.UseVisualStyleBackColor = True
    Me.rdbGakiNenkan2.全ページ更新対象 = True
    Me.rdbGakiNenkan2.図形プロパティ = "Mitomein.GakiNenkan"
    Me.rdbGakiNenkan2.図形名 = "{P}_認印"
    '
    'rdbGakiNenkan1
    '
    Me.rdbGakiNenkan1.AutoSize = True
    Me.rdbGakiNenkan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.rdbGakiNenkan1.Location = New System.Drawing.Point(152, 9)
    Me.rdbGakiNenkan1.MoveType = ComControl.ComRadioButton.遷移タイプ.コントロール移動
    Me.rdbGakiNenkan1.Name = "rdbGakiNenkan1"
    Me.rdbGakiNenkan1.Size = New System.Drawing.Size(81, 17)
    Me.rdbGakiNenkan1.TabIndex = 0
    Me.rdbGakiNenkan1.TabStop = True
    Me.rdbGakiNenkan1.Text = "学期表示"
    Me.rdbGakiNenkan1.TRUE値 = 1
    Me.rdbGakiNenkan1.UseVisualStyleBackColor = True
    Me.rdbGakiNenkan1.全ページ更新対象 = True
    Me.rdbGakiNenkan1.図形プロパティ = "Mitomein.GakiNenkan"
    Me.rdbGakiNenkan1.図形名 = "{P}_認印"
    '
    'F_HensyuCom3
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(520, 548)
    Me.ControlBox = False
    Me.Controls.Add(Me.rdbGakiNenkan3)
    Me.Controls.Add(Me.rdbGakiNenkan2)
    Me.Controls.Add(Me.rdbGakiNenkan1)
    Me.Controls.Add(Me.gpbHensyuCom3)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "F_HensyuCom3"
    Me.ShowInTaskbar = False
    Me.Tag = ""
    Me.Text = "認印の編集"
    Me.gpbHensyuCom3.ResumeLayout(False)
    Me.gpbHensyuCom3.PerformLayout()
    Me.gpbComGakkiTenkaiHoko.ResumeLayout(False)
    Me.gpbComGakkiTenkaiHoko.PerformLayout()
    Me.gpbSample.ResumeLayout(False)
    Me.pnlSample.ResumeLayout(False)
    Me.pnlBackGround.ResumeLayout(False)
    Me.gpbComTenkaiHoko.ResumeLayout(False)
    Me.gpbComTenkaiHoko.PerformLayout()
    Me.gpbComHyojiKomoku.ResumeLayout(False)
    CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents gpbHensyuCom3 As System.Windows.Forms.GroupBox
  Friend WithEvents gpbComHyojiKomoku As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton3 As ComControl.ComButtonStandard
    Friend WithEvents ComButton4 As ComControl.ComButtonStandard
    Friend WithEvents chkComGakkiUmu As TsutiCheckBox
    Friend WithEvents rdbComGakkiTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents rdbComGakkiTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents gpbComGakkiTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents chkComTenkaiHoko As TsutiCheckBox
    Friend WithEvents gpbComTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton2 As ComControl.ComButtonStandard
    Friend WithEvents ComButton5 As ComControl.ComButtonStandard
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdbComTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents rdbComTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents chkComLastNashiFlg As TsutiCheckBox
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents sprSettei As ComSpread.ComSpread
    Friend WithEvents sprSettei_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents rdbGakiNenkan3 As TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan2 As TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan1 As TsutiRadioButtonInt
End Class
