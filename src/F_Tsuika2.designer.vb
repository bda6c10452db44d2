Partial Class F_Tsuika2
    Inherits ComControl.ComForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年度")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("通知表の名称")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学校名")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学校教育目標")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学年目標")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学年・組")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("児童名")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("校長名")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("担任の名前")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("出欠の記録")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("認印")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("表紙", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("国語")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("社会")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("算数")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("理科")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("教科別所見(特別支援)")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学習所見")
        Dim TreeNode18_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年組/番号/氏名/学期")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学習のようす", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode18_2})
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("生活のようす")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("総合的な学習の時間")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("外国語活動の記録")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("特別活動の記録")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("総合所見")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("交流学級担任からの所見(特別支援)")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("家庭からの連絡")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("出欠の記録")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("認印")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("読書冊数")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年組/番号/氏名/学期")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学校生活のようす", New System.Windows.Forms.TreeNode() {TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("修了証の項目")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("通知表の見方")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("小学校児童の平均体位")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("身体測定の記録")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("出欠の記録")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("家庭からの連絡")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("認印")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年組/番号/氏名/学期")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("修了証", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42})
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目２")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目３")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目４")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目５")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目６")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目７")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目８")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目９")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１０")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１１")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１２")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１３")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１４")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１５")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１６")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１７")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１８")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１９")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目２０")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目", New System.Windows.Forms.TreeNode() {TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52, TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62})
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学期表示", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6})
        Dim TreeNode4_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年度")
        Dim TreeNode5_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("通知表の名称")
        Dim TreeNode6_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学校名")
        Dim TreeNode7_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学校教育目標")
        Dim TreeNode8_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学年目標")
        Dim TreeNode9_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学年・組")
        Dim TreeNode10_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("児童名")
        Dim TreeNode11_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("校長名")
        Dim TreeNode34_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("担任の名前")
        Dim TreeNode35_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("出欠の記録")
        Dim TreeNode36_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("認印")
        Dim TreeNode0_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("表紙", New System.Windows.Forms.TreeNode() {TreeNode4_2, TreeNode5_2, TreeNode6_2, TreeNode7_2, TreeNode8_2, TreeNode9_2, TreeNode10_2, TreeNode11_2, TreeNode34_2, TreeNode35_2, TreeNode36_2})
        Dim TreeNode13_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("国語")
        Dim TreeNode14_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("社会")
        Dim TreeNode15_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("算数")
        Dim TreeNode16_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("理科")
        Dim TreeNode2_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("１学期", New System.Windows.Forms.TreeNode() {TreeNode13_2, TreeNode14_2, TreeNode15_2, TreeNode16_2})
        Dim TreeNode17_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("国語")
        Dim TreeNode18_3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("社会")
        Dim TreeNode19_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("算数")
        Dim TreeNode20_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("理科")
        Dim TreeNode3_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("２学期", New System.Windows.Forms.TreeNode() {TreeNode17_2, TreeNode18_3, TreeNode19_2, TreeNode20_2})
        Dim TreeNode21_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("国語")
        Dim TreeNode22_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("社会")
        Dim TreeNode23_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("算数")
        Dim TreeNode24_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("理科")
        Dim TreeNode4_3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("３学期", New System.Windows.Forms.TreeNode() {TreeNode21_2, TreeNode22_2, TreeNode23_2, TreeNode24_2})
        Dim TreeNode25_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("教科別所見(特別支援)")
        Dim TreeNode26_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学習所見")
        Dim TreeNode27_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年組/番号/氏名/学期")
        Dim TreeNode1_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学習のようす", New System.Windows.Forms.TreeNode() {TreeNode2_2, TreeNode3_2, TreeNode4_3, TreeNode25_2, TreeNode26_2, TreeNode27_2})
        Dim TreeNode28_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("１学期")
        Dim TreeNode29_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("２学期")
        Dim TreeNode30_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("３学期")
        Dim TreeNode2_3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("生活のようす", New System.Windows.Forms.TreeNode() {TreeNode28_2, TreeNode29_2, TreeNode30_2})
        Dim TreeNode31_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("総合的な学習の時間")
        Dim TreeNode32_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("外国語活動の記録")
        Dim TreeNode33_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("特別活動の記録")
        Dim TreeNode37_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("総合所見")
        Dim TreeNode44_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("交流学級担任からの所見(特別支援)")
        Dim TreeNode38_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("家庭からの連絡")
        Dim TreeNode39_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("出欠の記録")
        Dim TreeNode40_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("認印")
        Dim TreeNode40_2_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("読書冊数")
        Dim TreeNode41_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年組/番号/氏名/学期")
        Dim TreeNode1_3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("学校生活のようす", New System.Windows.Forms.TreeNode() {TreeNode2_3, TreeNode31_2, TreeNode32_2, TreeNode33_2, TreeNode37_2, TreeNode44_2, TreeNode38_2, TreeNode39_2, TreeNode40_2, TreeNode40_2_2, TreeNode41_2})
        Dim TreeNode42_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("修了証の項目")
        Dim TreeNode43_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("通知表の見方")
        Dim TreeNode44_3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("小学校児童の平均体位")
        Dim TreeNode45_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("身体測定の記録")
        Dim TreeNode46_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("出欠の記録")
        Dim TreeNode47_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("家庭からの連絡")
        Dim TreeNode48_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("認印")
        Dim TreeNode49_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年組/番号/氏名/学期")
        Dim TreeNode3_3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("修了証", New System.Windows.Forms.TreeNode() {TreeNode42_2, TreeNode43_2, TreeNode44_3, TreeNode45_2, TreeNode46_2, TreeNode47_2, TreeNode48_2, TreeNode49_2})
        Dim TreeNode50_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１")
        Dim TreeNode51_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目２")
        Dim TreeNode52_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目３")
        Dim TreeNode53_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目４")
        Dim TreeNode54_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目５")
        Dim TreeNode55_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目６")
        Dim TreeNode56_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目７")
        Dim TreeNode57_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目８")
        Dim TreeNode58_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目９")
        Dim TreeNode59_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１０")
        Dim TreeNode60_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１１")
        Dim TreeNode61_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１２")
        Dim TreeNode62_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１３")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１４")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１５")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１６")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１７")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１８")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目１９")
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目２０")
        Dim TreeNode1_4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("１学期", New System.Windows.Forms.TreeNode() {TreeNode50_2, TreeNode51_2, TreeNode52_2, TreeNode53_2, TreeNode54_2, TreeNode55_2, TreeNode56_2, TreeNode57_2, TreeNode58_2, TreeNode59_2, TreeNode60_2, TreeNode61_2, TreeNode62_2, TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68, TreeNode69})
        Dim TreeNode2_4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("２学期")
        Dim TreeNode3_4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("３学期")
        Dim TreeNode2_2_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("予備項目", New System.Windows.Forms.TreeNode() {TreeNode1_4, TreeNode2_4, TreeNode3_4})
        Dim TreeNode4_4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("年間表示", New System.Windows.Forms.TreeNode() {TreeNode0_2, TreeNode1_2, TreeNode2_3, TreeNode3_3, TreeNode2_2_2})
        Dim Spin1 As GrapeCity.Win.Input.Interop.Spin = New GrapeCity.Win.Input.Interop.Spin()
        Dim DefaultScrollBarRenderer1 As FarPoint.Win.Spread.DefaultScrollBarRenderer = New FarPoint.Win.Spread.DefaultScrollBarRenderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Tsuika2))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grbWaku = New System.Windows.Forms.GroupBox()
        Me.btnMake = New ComControl.ComButtonStandard()
        Me.cmbWakuYoko = New ComControl.ComClassicComboBox()
        Me.cmbWakuTate = New ComControl.ComClassicComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.trvKomoku = New TsuikaTreeView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lstKomoku = New ComControl.ComListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pnlHensyu = New System.Windows.Forms.Panel()
        Me.grbFont = New System.Windows.Forms.GroupBox()
        Me.btnTekiyoFont = New ComControl.ComButtonStandard()
        Me.chkTextHoko = New ComControl.ComCheckBox()
        Me.chkFontUnderline = New ComControl.ComCheckBox()
        Me.chkFontItalic = New ComControl.ComCheckBox()
        Me.chkFontBold = New ComControl.ComCheckBox()
        Me.cmbFont = New TsutiFontCombo()
        Me.txtFontSize = New ComControl.ComNumber()
        Me.lblGakFontSize1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.grbPreview1 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.grbPreview = New System.Windows.Forms.GroupBox()
        Me.lblSpreadArea = New System.Windows.Forms.Label()
        Me.sprSettei = New Tsuika2Spread()
        Me.sprSettei_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.mnuKeisen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuText = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCellKetsu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCellKai = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMojiIchi = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFontHenko = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuReset = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpHyoji = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCells = New System.Windows.Forms.ToolStripButton()
        Me.grbAlign = New System.Windows.Forms.GroupBox()
        Me.btnTekiyoAlign = New ComControl.ComButtonStandard()
        Me.cmbVAlign = New ComControl.ComClassicComboBox()
        Me.cmbHAlign = New ComControl.ComClassicComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grbText = New System.Windows.Forms.GroupBox()
        Me.btnTekiyoText = New ComControl.ComButtonStandard()
        Me.btnClearText = New ComControl.ComButtonStandard()
        Me.txtText = New ComControl.ComEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblMsg1 = New System.Windows.Forms.Label()
        Me.lblMsg2 = New System.Windows.Forms.Label()
        Me.btnClose = New ComControl.ComButtonStandard()
        Me.btnOK = New ComControl.ComButtonStandard()
        Me.btnYobi = New ComControl.ComButtonStandard()
        Me.cmsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsMenuCells = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmRowIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRowAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRowDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmColIns = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmColAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmColDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmColWidth = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRowHeight = New System.Windows.Forms.ToolStripMenuItem()
        Dim InputMap2 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Dim InputMap1 As FarPoint.Win.Spread.InputMap = New FarPoint.Win.Spread.InputMap()
        Me.grbWaku.SuspendLayout()
        Me.pnlHensyu.SuspendLayout()
        Me.grbFont.SuspendLayout()
        CType(Me.txtFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbPreview1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.grbPreview.SuspendLayout()
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.grbAlign.SuspendLayout()
        Me.grbText.SuspendLayout()
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsMenu.SuspendLayout()
        Me.cmsMenuCells.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.AliceBlue
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(992, 56)
        Me.Label1.TabIndex = 219
        Me.Label1.Text = "手順①…四角形の数を縦と横で選択して表の枠組みを作成します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "手順②…ひまわり先生のデータからリンクさせたい項目にチェックを入れます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "手順③…リ" & _
    "ンクさせたいデータを選択して下さい。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "手順④…手順③で選択したデータを貼り付ける枠にダブルクリックするとデータのリンクができます。手順③と手順④を繰り返して表を完成させ" & _
    "ます。"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 20)
        Me.Label2.TabIndex = 220
        Me.Label2.Text = "手順①"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbWaku
        '
        Me.grbWaku.BackColor = System.Drawing.Color.White
        Me.grbWaku.Controls.Add(Me.btnMake)
        Me.grbWaku.Controls.Add(Me.cmbWakuYoko)
        Me.grbWaku.Controls.Add(Me.cmbWakuTate)
        Me.grbWaku.Controls.Add(Me.Label26)
        Me.grbWaku.Controls.Add(Me.Label28)
        Me.grbWaku.Controls.Add(Me.Label29)
        Me.grbWaku.Controls.Add(Me.Label30)
        Me.grbWaku.Controls.Add(Me.Label31)
        Me.grbWaku.Controls.Add(Me.Label32)
        Me.grbWaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grbWaku.Location = New System.Drawing.Point(8, 80)
        Me.grbWaku.Name = "grbWaku"
        Me.grbWaku.Size = New System.Drawing.Size(472, 48)
        Me.grbWaku.TabIndex = 0
        Me.grbWaku.TabStop = False
        '
        'btnMake
        '
        Me.btnMake.BackColor = System.Drawing.SystemColors.Control
        Me.btnMake.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnMake.Location = New System.Drawing.Point(376, 16)
        Me.btnMake.Name = "btnMake"
        Me.btnMake.Size = New System.Drawing.Size(80, 24)
        Me.btnMake.TabIndex = 2
        Me.btnMake.Text = "作成"
        Me.btnMake.UseVisualStyleBackColor = False
        '
        'cmbWakuYoko
        '
        Me.cmbWakuYoko.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWakuYoko.FirstBrank = False
        Me.cmbWakuYoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbWakuYoko.FormattingEnabled = True
        Me.cmbWakuYoko.IntegralHeight = False
        Me.cmbWakuYoko.Location = New System.Drawing.Point(272, 16)
        Me.cmbWakuYoko.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Tabとenter
        Me.cmbWakuYoko.Name = "cmbWakuYoko"
        Me.cmbWakuYoko.Size = New System.Drawing.Size(40, 20)
        Me.cmbWakuYoko.TabIndex = 1
        Me.cmbWakuYoko.Value = ""
        '
        'cmbWakuTate
        '
        Me.cmbWakuTate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWakuTate.FirstBrank = False
        Me.cmbWakuTate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbWakuTate.FormattingEnabled = True
        Me.cmbWakuTate.IntegralHeight = False
        Me.cmbWakuTate.Location = New System.Drawing.Point(128, 16)
        Me.cmbWakuTate.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Tabとenter
        Me.cmbWakuTate.Name = "cmbWakuTate"
        Me.cmbWakuTate.Size = New System.Drawing.Size(40, 20)
        Me.cmbWakuTate.TabIndex = 0
        Me.cmbWakuTate.Value = ""
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(320, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 20)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "個"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label28.Location = New System.Drawing.Point(176, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 20)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "個"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label29.Location = New System.Drawing.Point(240, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 20)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "横"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label30.Location = New System.Drawing.Point(208, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 20)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "×"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label31.Location = New System.Drawing.Point(96, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 20)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "縦"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label32.Location = New System.Drawing.Point(8, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(80, 20)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "四角形の数"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(8, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 20)
        Me.Label3.TabIndex = 222
        Me.Label3.Text = "手順②"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'trvKomoku
        '
        Me.trvKomoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.trvKomoku.CheckBoxes = True
        Me.trvKomoku.Enabled = False
        Me.trvKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.trvKomoku.Location = New System.Drawing.Point(8, 161)
        Me.trvKomoku.Name = "trvKomoku"
        TreeNode7.Name = "ノード7"
        TreeNode7.Text = "年度"
        TreeNode8.Name = "ノード8"
        TreeNode8.Text = "通知表の名称"
        TreeNode9.Name = "ノード9"
        TreeNode9.Text = "学校名"
        TreeNode10.Name = "ノード10"
        TreeNode10.Text = "学校教育目標"
        TreeNode11.Name = "ノード11"
        TreeNode11.Text = "学年目標"
        TreeNode12.Name = "ノード12"
        TreeNode12.Text = "学年・組"
        TreeNode13.Name = "ノード13"
        TreeNode13.Text = "児童名"
        TreeNode14.Name = "ノード14"
        TreeNode14.Text = "校長名"
        TreeNode15.Name = "ノード15"
        TreeNode15.Text = "担任の名前"
        TreeNode16.Name = "ノード16"
        TreeNode16.Text = "出欠の記録"
        TreeNode17.Name = "ノード17"
        TreeNode17.Text = "認印"
        TreeNode2.Name = "ノード2"
        TreeNode2.Text = "表紙"
        TreeNode18.Name = "学期_学_国語"
        TreeNode18.Text = "国語"
        TreeNode19.Name = "学期_学_社会"
        TreeNode19.Text = "社会"
        TreeNode20.Name = "学期_学_算数"
        TreeNode20.Text = "算数"
        TreeNode21.Name = "学期_学_理科"
        TreeNode21.Text = "理科"
        TreeNode22.Name = "ノード63"
        TreeNode22.Text = "教科別所見(特別支援)"
        TreeNode23.Name = "ノード23"
        TreeNode23.Text = "学習所見"
        TreeNode18_2.Name = "ノード18"
        TreeNode18_2.Text = "年組/番号/氏名/学期"
        TreeNode3.Name = "学期_学習"
        TreeNode3.Text = "学習のようす"
        TreeNode24.Name = "学期_生活"
        TreeNode24.Text = "生活のようす"
        TreeNode25.Name = "ノード25"
        TreeNode25.Text = "総合的な学習の時間"
        TreeNode26.Name = "ノード26"
        TreeNode26.Text = "外国語活動の記録"
        TreeNode27.Name = "ノード27"
        TreeNode27.Text = "特別活動の記録"
        TreeNode28.Name = "ノード28"
        TreeNode28.Text = "総合所見"
        TreeNode29.Name = "ノード62"
        TreeNode29.Text = "交流学級担任からの所見(特別支援)"
        TreeNode30.Name = "ノード29"
        TreeNode30.Text = "家庭からの連絡"
        TreeNode31.Name = "ノード30"
        TreeNode31.Text = "出欠の記録"
        TreeNode32.Name = "ノード31"
        TreeNode32.Text = "認印"
        TreeNode33.Name = "ノード32"
        TreeNode33.Text = "読書冊数"
        TreeNode34.Name = "ノード33"
        TreeNode34.Text = "年組/番号/氏名/学期"
        TreeNode4.Name = "学期_生活"
        TreeNode4.Text = "学校生活のようす"
        TreeNode35.Name = "ノード34"
        TreeNode35.Text = "修了証の項目"
        TreeNode36.Name = "ノード35"
        TreeNode36.Text = "通知表の見方"
        TreeNode37.Name = "ノード36"
        TreeNode37.Text = "小学校児童の平均体位"
        TreeNode38.Name = "ノード37"
        TreeNode38.Text = "身体測定の記録"
        TreeNode39.Name = "ノード38"
        TreeNode39.Text = "出欠の記録"
        TreeNode40.Name = "ノード39"
        TreeNode40.Text = "家庭からの連絡"
        TreeNode41.Name = "ノード40"
        TreeNode41.Text = "認印"
        TreeNode42.Name = "ノード41"
        TreeNode42.Text = "年組/番号/氏名/学期"
        TreeNode5.Name = "ノード5"
        TreeNode5.Text = "修了証"
        TreeNode43.Name = "ノード42"
        TreeNode43.Text = "予備項目１"
        TreeNode44.Name = "ノード43"
        TreeNode44.Text = "予備項目２"
        TreeNode45.Name = "ノード44"
        TreeNode45.Text = "予備項目３"
        TreeNode46.Name = "ノード45"
        TreeNode46.Text = "予備項目４"
        TreeNode47.Name = "ノード46"
        TreeNode47.Text = "予備項目５"
        TreeNode48.Name = "ノード47"
        TreeNode48.Text = "予備項目６"
        TreeNode49.Name = "ノード48"
        TreeNode49.Text = "予備項目７"
        TreeNode50.Name = "ノード49"
        TreeNode50.Text = "予備項目８"
        TreeNode51.Name = "ノード50"
        TreeNode51.Text = "予備項目９"
        TreeNode52.Name = "ノード51"
        TreeNode52.Text = "予備項目１０"
        TreeNode53.Name = "ノード52"
        TreeNode53.Text = "予備項目１１"
        TreeNode54.Name = "ノード53"
        TreeNode54.Text = "予備項目１２"
        TreeNode55.Name = "ノード54"
        TreeNode55.Text = "予備項目１３"
        TreeNode56.Name = "ノード55"
        TreeNode56.Text = "予備項目１４"
        TreeNode57.Name = "ノード56"
        TreeNode57.Text = "予備項目１５"
        TreeNode58.Name = "ノード57"
        TreeNode58.Text = "予備項目１６"
        TreeNode59.Name = "ノード58"
        TreeNode59.Text = "予備項目１７"
        TreeNode60.Name = "ノード59"
        TreeNode60.Text = "予備項目１８"
        TreeNode61.Name = "ノード60"
        TreeNode61.Text = "予備項目１９"
        TreeNode62.Name = "ノード61"
        TreeNode62.Text = "予備項目２０"
        TreeNode6.Name = "学期_予備項目"
        TreeNode6.Text = "予備項目"
        TreeNode1.Name = "ノード0"
        TreeNode1.Text = "学期表示"
        TreeNode4_2.Name = "ノード4"
        TreeNode4_2.Text = "年度"
        TreeNode5_2.Name = "ノード5"
        TreeNode5_2.Text = "通知表の名称"
        TreeNode6_2.Name = "ノード6"
        TreeNode6_2.Text = "学校名"
        TreeNode7_2.Name = "ノード7"
        TreeNode7_2.Text = "学校教育目標"
        TreeNode8_2.Name = "ノード8"
        TreeNode8_2.Text = "学年目標"
        TreeNode9_2.Name = "ノード9"
        TreeNode9_2.Text = "学年・組"
        TreeNode10_2.Name = "ノード10"
        TreeNode10_2.Text = "児童名"
        TreeNode11_2.Name = "ノード11"
        TreeNode11_2.Text = "校長名"
        TreeNode34_2.Name = "ノード34"
        TreeNode34_2.Text = "担任の名前"
        TreeNode35_2.Name = "ノード35"
        TreeNode35_2.Text = "出欠の記録"
        TreeNode36_2.Name = "ノード36"
        TreeNode36_2.Text = "認印"
        TreeNode0_2.Name = "ノード0"
        TreeNode0_2.Text = "表紙"
        TreeNode13_2.Name = "年間_学_１学期_国語"
        TreeNode13_2.Text = "国語"
        TreeNode14_2.Name = "年間_学_１学期_社会"
        TreeNode14_2.Text = "社会"
        TreeNode15_2.Name = "年間_学_１学期_算数"
        TreeNode15_2.Text = "算数"
        TreeNode16_2.Name = "年間_学_１学期_理科"
        TreeNode16_2.Text = "理科"
        TreeNode2_2.Name = "年間_学_１学期"
        TreeNode2_2.Text = "１学期"
        TreeNode17_2.Name = "年間_学_２学期_国語"
        TreeNode17_2.Text = "国語"
        TreeNode18_3.Name = "年間_学_２学期_社会"
        TreeNode18_3.Text = "社会"
        TreeNode19_2.Name = "年間_学_２学期_算数"
        TreeNode19_2.Text = "算数"
        TreeNode20_2.Name = "年間_学_２学期_理科"
        TreeNode20_2.Text = "理科"
        TreeNode3_2.Name = "年間_学_２学期"
        TreeNode3_2.Text = "２学期"
        TreeNode21_2.Name = "年間_学_３学期_国語"
        TreeNode21_2.Text = "国語"
        TreeNode22_2.Name = "年間_学_３学期_社会"
        TreeNode22_2.Text = "社会"
        TreeNode23_2.Name = "年間_学_３学期_算数"
        TreeNode23_2.Text = "算数"
        TreeNode24_2.Name = "年間_学_３学期_理科"
        TreeNode24_2.Text = "理科"
        TreeNode4_3.Name = "年間_学_３学期"
        TreeNode4_3.Text = "３学期"
        TreeNode25_2.Name = "ノード46"
        TreeNode25_2.Text = "教科別所見(特別支援)"
        TreeNode26_2.Name = "ノード13"
        TreeNode26_2.Text = "学習所見"
        TreeNode27_2.Name = "ノード12"
        TreeNode27_2.Text = "年組/番号/氏名/学期"
        TreeNode1_2.Name = "年間_学習"
        TreeNode1_2.Text = "学習のようす"
        TreeNode28_2.Name = "年間_生_１学期"
        TreeNode28_2.Text = "１学期"
        TreeNode29_2.Name = "年間_生_２学期"
        TreeNode29_2.Text = "２学期"
        TreeNode30_2.Name = "年間_生_３学期"
        TreeNode30_2.Text = "３学期"
        TreeNode2_3.Name = "年間_生活"
        TreeNode2_3.Text = "生活のようす"
        TreeNode31_2.Name = "ノード20"
        TreeNode31_2.Text = "総合的な学習の時間"
        TreeNode32_2.Name = "ノード21"
        TreeNode32_2.Text = "外国語活動の記録"
        TreeNode33_2.Name = "ノード22"
        TreeNode33_2.Text = "特別活動の記録"
        TreeNode37_2.Name = "ノード23"
        TreeNode37_2.Text = "総合所見"
        TreeNode44_2.Name = "ノード45"
        TreeNode44_2.Text = "交流学級担任からの所見(特別支援)"
        TreeNode38_2.Name = "ノード24"
        TreeNode38_2.Text = "家庭からの連絡"
        TreeNode39_2.Name = "ノード25"
        TreeNode39_2.Text = "出欠の記録"
        TreeNode40_2.Name = "ノード26"
        TreeNode40_2.Text = "認印"
        TreeNode40_2_2.Name = "ノード41"
        TreeNode40_2_2.Text = "読書冊数"
        TreeNode41_2.Name = "ノード42"
        TreeNode41_2.Text = "年組/番号/氏名/学期"
        TreeNode1_3.Name = "ノード2"
        TreeNode1_3.Text = "学校生活のようす"
        TreeNode42_2.Name = "ノード27"
        TreeNode42_2.Text = "修了証の項目"
        TreeNode43_2.Name = "ノード28"
        TreeNode43_2.Text = "通知表の見方"
        TreeNode44_3.Name = "ノード29"
        TreeNode44_3.Text = "小学校児童の平均体位"
        TreeNode45_2.Name = "ノード30"
        TreeNode45_2.Text = "身体測定の記録"
        TreeNode46_2.Name = "ノード31"
        TreeNode46_2.Text = "出欠の記録"
        TreeNode47_2.Name = "ノード32"
        TreeNode47_2.Text = "家庭からの連絡"
        TreeNode48_2.Name = "ノード33"
        TreeNode48_2.Text = "認印"
        TreeNode49_2.Name = "ノード44"
        TreeNode49_2.Text = "年組/番号/氏名/学期"
        TreeNode3_3.Name = "ノード3"
        TreeNode3_3.Text = "修了証"
        TreeNode50_2.Name = "ノード0"
        TreeNode50_2.Text = "予備項目１"
        TreeNode51_2.Name = "ノード1"
        TreeNode51_2.Text = "予備項目２"
        TreeNode52_2.Name = "ノード2"
        TreeNode52_2.Text = "予備項目３"
        TreeNode53_2.Name = "ノード3"
        TreeNode53_2.Text = "予備項目４"
        TreeNode54_2.Name = "ノード4"
        TreeNode54_2.Text = "予備項目５"
        TreeNode55_2.Name = "ノード5"
        TreeNode55_2.Text = "予備項目６"
        TreeNode56_2.Name = "ノード6"
        TreeNode56_2.Text = "予備項目７"
        TreeNode57_2.Name = "ノード7"
        TreeNode57_2.Text = "予備項目８"
        TreeNode58_2.Name = "ノード8"
        TreeNode58_2.Text = "予備項目９"
        TreeNode59_2.Name = "ノード9"
        TreeNode59_2.Text = "予備項目１０"
        TreeNode60_2.Name = "ノード10"
        TreeNode60_2.Text = "予備項目１１"
        TreeNode61_2.Name = "ノード11"
        TreeNode61_2.Text = "予備項目１２"
        TreeNode62_2.Name = "ノード12"
        TreeNode62_2.Text = "予備項目１３"
        TreeNode63.Name = "ノード13"
        TreeNode63.Text = "予備項目１４"
        TreeNode64.Name = "ノード14"
        TreeNode64.Text = "予備項目１５"
        TreeNode65.Name = "ノード15"
        TreeNode65.Text = "予備項目１６"
        TreeNode66.Name = "ノード16"
        TreeNode66.Text = "予備項目１７"
        TreeNode67.Name = "ノード17"
        TreeNode67.Text = "予備項目１８"
        TreeNode68.Name = "ノード18"
        TreeNode68.Text = "予備項目１９"
        TreeNode69.Name = "ノード19"
        TreeNode69.Text = "予備項目２０"
        TreeNode1_4.Name = "ノード17"
        TreeNode1_4.Text = "１学期"
        TreeNode2_4.Name = "ノード20"
        TreeNode2_4.Text = "２学期"
        TreeNode3_4.Name = "ノード21"
        TreeNode3_4.Text = "３学期"
        TreeNode2_2_2.Name = "年間_予備項目"
        TreeNode2_2_2.Text = "予備項目"
        TreeNode4_4.Name = "ノード1"
        TreeNode4_4.Text = "年間表示"
        Me.trvKomoku.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode4_4})
        Me.trvKomoku.Size = New System.Drawing.Size(216, 498)
        Me.trvKomoku.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(232, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 20)
        Me.Label4.TabIndex = 224
        Me.Label4.Text = "手順③"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstKomoku
        '
        Me.lstKomoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstKomoku.Enabled = False
        Me.lstKomoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lstKomoku.FormattingEnabled = True
        Me.lstKomoku.HorizontalScrollbar = True
        Me.lstKomoku.Location = New System.Drawing.Point(232, 161)
        Me.lstKomoku.Name = "lstKomoku"
        Me.lstKomoku.Size = New System.Drawing.Size(248, 498)
        Me.lstKomoku.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(488, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 20)
        Me.Label5.TabIndex = 226
        Me.Label5.Text = "手順④"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlHensyu
        '
        Me.pnlHensyu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlHensyu.BackColor = System.Drawing.Color.White
        Me.pnlHensyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHensyu.Controls.Add(Me.grbFont)
        Me.pnlHensyu.Controls.Add(Me.grbPreview1)
        Me.pnlHensyu.Controls.Add(Me.ToolStrip1)
        Me.pnlHensyu.Controls.Add(Me.grbAlign)
        Me.pnlHensyu.Controls.Add(Me.grbText)
        Me.pnlHensyu.Location = New System.Drawing.Point(488, 88)
        Me.pnlHensyu.Name = "pnlHensyu"
        Me.pnlHensyu.Size = New System.Drawing.Size(542, 568)
        Me.pnlHensyu.TabIndex = 4
        '
        'grbFont
        '
        Me.grbFont.BackColor = System.Drawing.Color.White
        Me.grbFont.Controls.Add(Me.btnTekiyoFont)
        Me.grbFont.Controls.Add(Me.chkTextHoko)
        Me.grbFont.Controls.Add(Me.chkFontUnderline)
        Me.grbFont.Controls.Add(Me.chkFontItalic)
        Me.grbFont.Controls.Add(Me.chkFontBold)
        Me.grbFont.Controls.Add(Me.cmbFont)
        Me.grbFont.Controls.Add(Me.txtFontSize)
        Me.grbFont.Controls.Add(Me.lblGakFontSize1)
        Me.grbFont.Controls.Add(Me.Label12)
        Me.grbFont.Controls.Add(Me.Label7)
        Me.grbFont.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grbFont.Location = New System.Drawing.Point(16, 24)
        Me.grbFont.Name = "grbFont"
        Me.grbFont.Size = New System.Drawing.Size(480, 72)
        Me.grbFont.TabIndex = 1
        Me.grbFont.TabStop = False
        Me.grbFont.Visible = False
        '
        'btnTekiyoFont
        '
        Me.btnTekiyoFont.BackColor = System.Drawing.SystemColors.Control
        Me.btnTekiyoFont.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTekiyoFont.Location = New System.Drawing.Point(392, 40)
        Me.btnTekiyoFont.Name = "btnTekiyoFont"
        Me.btnTekiyoFont.Size = New System.Drawing.Size(80, 24)
        Me.btnTekiyoFont.TabIndex = 6
        Me.btnTekiyoFont.Text = "適用"
        Me.btnTekiyoFont.UseVisualStyleBackColor = False
        '
        'chkTextHoko
        '
        Me.chkTextHoko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkTextHoko.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTextHoko.Location = New System.Drawing.Point(302, 48)
        Me.chkTextHoko.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabとenter
        Me.chkTextHoko.Name = "chkTextHoko"
        Me.chkTextHoko.Size = New System.Drawing.Size(80, 20)
        Me.chkTextHoko.TabIndex = 5
        Me.chkTextHoko.Text = "縦書き"
        Me.chkTextHoko.UseVisualStyleBackColor = True
        '
        'chkFontUnderline
        '
        Me.chkFontUnderline.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkFontUnderline.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFontUnderline.Location = New System.Drawing.Point(304, 16)
        Me.chkFontUnderline.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabとenter
        Me.chkFontUnderline.Name = "chkFontUnderline"
        Me.chkFontUnderline.Size = New System.Drawing.Size(56, 20)
        Me.chkFontUnderline.TabIndex = 3
        Me.chkFontUnderline.Text = "下線"
        Me.chkFontUnderline.UseVisualStyleBackColor = True
        '
        'chkFontItalic
        '
        Me.chkFontItalic.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkFontItalic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFontItalic.Location = New System.Drawing.Point(240, 16)
        Me.chkFontItalic.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabとenter
        Me.chkFontItalic.Name = "chkFontItalic"
        Me.chkFontItalic.Size = New System.Drawing.Size(56, 20)
        Me.chkFontItalic.TabIndex = 2
        Me.chkFontItalic.Text = "斜体"
        Me.chkFontItalic.UseVisualStyleBackColor = True
        '
        'chkFontBold
        '
        Me.chkFontBold.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.chkFontBold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkFontBold.Location = New System.Drawing.Point(176, 16)
        Me.chkFontBold.MoveType = ComControl.ComCheckBox.遷移タイプ.Tabとenter
        Me.chkFontBold.Name = "chkFontBold"
        Me.chkFontBold.Size = New System.Drawing.Size(56, 20)
        Me.chkFontBold.TabIndex = 1
        Me.chkFontBold.Text = "太字"
        Me.chkFontBold.UseVisualStyleBackColor = True
        '
        'cmbFont
        '
        Me.cmbFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFont.FirstBrank = False
        Me.cmbFont.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbFont.FormattingEnabled = True
        Me.cmbFont.IntegralHeight = False
        Me.cmbFont.Location = New System.Drawing.Point(96, 48)
        Me.cmbFont.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Tabとenter
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Size = New System.Drawing.Size(200, 20)
        Me.cmbFont.TabIndex = 4
        Me.cmbFont.Value = ""
        Me.cmbFont.リアルタイム再描画 = False
        Me.cmbFont.図形プロパティ = ""
        '
        'txtFontSize
        '
        Me.txtFontSize.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtFontSize.DisplayFormat = New GrapeCity.Win.Input.Interop.NumberDisplayFormat("####0.##", "", "", "-", "", "", "")
        Me.txtFontSize.DropDown = New GrapeCity.Win.Input.Interop.DropDown(GrapeCity.Win.Input.Interop.ButtonPosition.Right, True, GrapeCity.Win.Input.Interop.Visibility.NotShown)
        Me.txtFontSize.HighlightText = True
        Me.txtFontSize.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFontSize.Location = New System.Drawing.Point(96, 16)
        Me.txtFontSize.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtFontSize.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFontSize.Name = "txtFontSize"
        Me.txtFontSize.PopUpCalculator.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFontSize.Size = New System.Drawing.Size(32, 20)
        Spin1.Enabled = False
        Me.txtFontSize.Spin = Spin1
        Me.txtFontSize.TabIndex = 0
        Me.txtFontSize.TagSave = True
        Me.txtFontSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFontSize.ValueSign = GrapeCity.Win.Input.Interop.ValueSign.Positive
        '
        'lblGakFontSize1
        '
        Me.lblGakFontSize1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGakFontSize1.Location = New System.Drawing.Point(128, 16)
        Me.lblGakFontSize1.Name = "lblGakFontSize1"
        Me.lblGakFontSize1.Size = New System.Drawing.Size(24, 20)
        Me.lblGakFontSize1.TabIndex = 29
        Me.lblGakFontSize1.Text = "pt"
        Me.lblGakFontSize1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(8, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 20)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "ﾌｫﾝﾄｻｲｽﾞ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(8, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 20)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "ﾌｫﾝﾄﾀｲﾌﾟ"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbPreview1
        '
        Me.grbPreview1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grbPreview1.Controls.Add(Me.Panel2)
        Me.grbPreview1.Location = New System.Drawing.Point(16, 96)
        Me.grbPreview1.Name = "grbPreview1"
        Me.grbPreview1.Size = New System.Drawing.Size(510, 432)
        Me.grbPreview1.TabIndex = 4
        Me.grbPreview1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Controls.Add(Me.grbPreview)
        Me.Panel2.Location = New System.Drawing.Point(8, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(494, 408)
        Me.Panel2.TabIndex = 0
        '
        'grbPreview
        '
        Me.grbPreview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grbPreview.Controls.Add(Me.lblSpreadArea)
        Me.grbPreview.Controls.Add(Me.sprSettei)
        Me.grbPreview.Location = New System.Drawing.Point(8, 8)
        Me.grbPreview.Name = "grbPreview"
        Me.grbPreview.Size = New System.Drawing.Size(478, 392)
        Me.grbPreview.TabIndex = 0
        Me.grbPreview.TabStop = False
        '
        'lblSpreadArea
        '
        Me.lblSpreadArea.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpreadArea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSpreadArea.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSpreadArea.Location = New System.Drawing.Point(0, -8)
        Me.lblSpreadArea.Name = "lblSpreadArea"
        Me.lblSpreadArea.Size = New System.Drawing.Size(256, 256)
        Me.lblSpreadArea.TabIndex = 9
        Me.lblSpreadArea.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSpreadArea.Visible = False
        '
        'sprSettei
        '
        Me.sprSettei.AccessibleDescription = "FpSpread1, Sheet1, Row 0, Column 0, 名簿" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番号"
        Me.sprSettei.AllowUserToTouchZoom = False
        Me.sprSettei.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sprSettei.BackColor = System.Drawing.Color.LightYellow
        Me.sprSettei.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Separate
        Me.sprSettei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sprSettei.CellModified = False
        Me.sprSettei.ClipboardPasteFlg = True
        Me.sprSettei.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSettei.EditCell = Nothing
        Me.sprSettei.EditModePermanent = True
        Me.sprSettei.EditModeReplace = True
        Me.sprSettei.EnterMove = True
        Me.sprSettei.ExcelPaste = False
        Me.sprSettei.FirstExecActionH = ComSpread.ComSpread.先頭セルアクション.なし
        Me.sprSettei.FirstExecActionV = ComSpread.ComSpread.先頭セルアクション.なし
        Me.sprSettei.FocusRenderer = New FarPoint.Win.Spread.SolidFocusIndicatorRenderer(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer)), 1)
        Me.sprSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprSettei.HorizontalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.HorizontalScrollBar.Name = ""
        Me.sprSettei.HorizontalScrollBar.Renderer = DefaultScrollBarRenderer1
        Me.sprSettei.HorizontalScrollBar.TabIndex = 0
        Me.sprSettei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.sprSettei.LastExecActionH = ComSpread.ComSpread.最終セルアクション.なし
        Me.sprSettei.LastExecActionV = ComSpread.ComSpread.最終セルアクション.なし
        Me.sprSettei.Location = New System.Drawing.Point(0, 0)
        Me.sprSettei.LockCellLeaveEventFlg = True
        Me.sprSettei.MoveCellAction = ComSpread.ComSpread.カーソル方向.Right
        Me.sprSettei.Name = "sprSettei"
        Me.sprSettei.PairSpread = Nothing
        Me.sprSettei.PanningMode = FarPoint.Win.Spread.SpreadPanningMode.Disabled
        Me.sprSettei.PasteFromExcel = False
        Me.sprSettei.PasteNextSpread = Nothing
        Me.sprSettei.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.sprSettei.ScrollBarControl = True
        Me.sprSettei.ScrollBarTrackPolicy = FarPoint.Win.Spread.ScrollBarTrackPolicy.Both
        Me.sprSettei.SetContextMenu = False
        Me.sprSettei.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.sprSettei_Sheet1})
        Me.sprSettei.ShowGrippersInEditingStatus = False
        Me.sprSettei.Size = New System.Drawing.Size(478, 392)
        Me.sprSettei.SubjectWordWrapEndRow = Nothing
        Me.sprSettei.SubjectWordWrapPairMoveRow = -1
        Me.sprSettei.SubjectWordWrapStaRow = Nothing
        Me.sprSettei.TabIndex = 4
        Me.sprSettei.TangenWordWrapEndColumn = Nothing
        Me.sprSettei.TangenWordWrapStaColumn = Nothing
        Me.sprSettei.VerticalScrollBar.Buttons = New FarPoint.Win.Spread.FpScrollBarButtonCollection("BackwardLineButton,ThumbTrack,ForwardLineButton")
        Me.sprSettei.VerticalScrollBar.Name = ""
        Me.sprSettei.VerticalScrollBar.Renderer = DefaultScrollBarRenderer1
        Me.sprSettei.VerticalScrollBar.TabIndex = 1
        InputMap2.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.C, System.Windows.Forms.Keys.Control), FarPoint.Win.Spread.SpreadActions.ClipboardCopyAsStringSkipHidden)
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap2)
        InputMap1.Put(New FarPoint.Win.Spread.Keystroke(System.Windows.Forms.Keys.Return, System.Windows.Forms.Keys.None), "CustomAction")
        Me.sprSettei.SetInputMap(FarPoint.Win.Spread.InputMapMode.WhenAncestorOfFocused, FarPoint.Win.Spread.OperationMode.Normal, InputMap1)
        '
        'sprSettei_Sheet1
        '
        Me.sprSettei_Sheet1.Reset()
        Me.sprSettei_Sheet1.SheetName = "Sheet1"
        'Formulas and custom names must be loaded with R1C1 reference style
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.R1C1
        Me.sprSettei_Sheet1.ColumnCount = 0
        Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSettei_Sheet1.RowCount = 0
        Me.sprSettei_Sheet1.ActiveColumnIndex = -1
        Me.sprSettei_Sheet1.ActiveRowIndex = -1
        Me.sprSettei_Sheet1.ColumnFooter.RowCount = 0
        Me.sprSettei_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprSettei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuKeisen, Me.ToolStripSeparator1, Me.mnuText, Me.ToolStripSeparator2, Me.mnuCellKetsu, Me.ToolStripSeparator3, Me.mnuCellKai, Me.ToolStripSeparator8, Me.mnuMojiIchi, Me.ToolStripSeparator4, Me.mnuFontHenko, Me.ToolStripSeparator5, Me.mnuReset, Me.ToolStripSeparator7, Me.mnuHelpHyoji, Me.ToolStripSeparator6, Me.mnuCells})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(540, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "枠"
        '
        'mnuKeisen
        '
        Me.mnuKeisen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuKeisen.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuKeisen.Image = CType(resources.GetObject("mnuKeisen.Image"), System.Drawing.Image)
        Me.mnuKeisen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuKeisen.Name = "mnuKeisen"
        Me.mnuKeisen.Size = New System.Drawing.Size(35, 22)
        Me.mnuKeisen.Text = "罫線"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'mnuText
        '
        Me.mnuText.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuText.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuText.Image = CType(resources.GetObject("mnuText.Image"), System.Drawing.Image)
        Me.mnuText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuText.Name = "mnuText"
        Me.mnuText.Size = New System.Drawing.Size(46, 22)
        Me.mnuText.Text = "テキスト"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'mnuCellKetsu
        '
        Me.mnuCellKetsu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuCellKetsu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuCellKetsu.Image = CType(resources.GetObject("mnuCellKetsu.Image"), System.Drawing.Image)
        Me.mnuCellKetsu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuCellKetsu.Name = "mnuCellKetsu"
        Me.mnuCellKetsu.Size = New System.Drawing.Size(65, 22)
        Me.mnuCellKetsu.Text = "セルの結合"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'mnuCellKai
        '
        Me.mnuCellKai.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuCellKai.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuCellKai.Image = CType(resources.GetObject("mnuCellKai.Image"), System.Drawing.Image)
        Me.mnuCellKai.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuCellKai.Name = "mnuCellKai"
        Me.mnuCellKai.Size = New System.Drawing.Size(89, 22)
        Me.mnuCellKai.Text = "セルの結合解除"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'mnuMojiIchi
        '
        Me.mnuMojiIchi.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuMojiIchi.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuMojiIchi.Image = CType(resources.GetObject("mnuMojiIchi.Image"), System.Drawing.Image)
        Me.mnuMojiIchi.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuMojiIchi.Name = "mnuMojiIchi"
        Me.mnuMojiIchi.Size = New System.Drawing.Size(59, 22)
        Me.mnuMojiIchi.Text = "文字位置"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'mnuFontHenko
        '
        Me.mnuFontHenko.BackColor = System.Drawing.Color.White
        Me.mnuFontHenko.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuFontHenko.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuFontHenko.Image = CType(resources.GetObject("mnuFontHenko.Image"), System.Drawing.Image)
        Me.mnuFontHenko.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuFontHenko.Name = "mnuFontHenko"
        Me.mnuFontHenko.Size = New System.Drawing.Size(44, 22)
        Me.mnuFontHenko.Text = "フォント"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'mnuReset
        '
        Me.mnuReset.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuReset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuReset.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuReset.Image = CType(resources.GetObject("mnuReset.Image"), System.Drawing.Image)
        Me.mnuReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuReset.Name = "mnuReset"
        Me.mnuReset.Size = New System.Drawing.Size(45, 22)
        Me.mnuReset.Text = "リセット"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'mnuHelpHyoji
        '
        Me.mnuHelpHyoji.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuHelpHyoji.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuHelpHyoji.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuHelpHyoji.Image = CType(resources.GetObject("mnuHelpHyoji.Image"), System.Drawing.Image)
        Me.mnuHelpHyoji.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuHelpHyoji.Name = "mnuHelpHyoji"
        Me.mnuHelpHyoji.Size = New System.Drawing.Size(40, 22)
        Me.mnuHelpHyoji.Text = "ヘルプ"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'mnuCells
        '
        Me.mnuCells.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuCells.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mnuCells.Image = CType(resources.GetObject("mnuCells.Image"), System.Drawing.Image)
        Me.mnuCells.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuCells.Name = "mnuCells"
        Me.mnuCells.Size = New System.Drawing.Size(33, 22)
        Me.mnuCells.Text = "追加"
        Me.mnuCells.ToolTipText = "セル挿入・追加・削除"
        Me.mnuCells.Visible = False
        '
        'grbAlign
        '
        Me.grbAlign.BackColor = System.Drawing.Color.White
        Me.grbAlign.Controls.Add(Me.btnTekiyoAlign)
        Me.grbAlign.Controls.Add(Me.cmbVAlign)
        Me.grbAlign.Controls.Add(Me.cmbHAlign)
        Me.grbAlign.Controls.Add(Me.Label11)
        Me.grbAlign.Controls.Add(Me.Label6)
        Me.grbAlign.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grbAlign.Location = New System.Drawing.Point(16, 24)
        Me.grbAlign.Name = "grbAlign"
        Me.grbAlign.Size = New System.Drawing.Size(480, 72)
        Me.grbAlign.TabIndex = 2
        Me.grbAlign.TabStop = False
        Me.grbAlign.Visible = False
        '
        'btnTekiyoAlign
        '
        Me.btnTekiyoAlign.BackColor = System.Drawing.SystemColors.Control
        Me.btnTekiyoAlign.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTekiyoAlign.Location = New System.Drawing.Point(392, 40)
        Me.btnTekiyoAlign.Name = "btnTekiyoAlign"
        Me.btnTekiyoAlign.Size = New System.Drawing.Size(80, 24)
        Me.btnTekiyoAlign.TabIndex = 2
        Me.btnTekiyoAlign.Text = "適用"
        Me.btnTekiyoAlign.UseVisualStyleBackColor = False
        '
        'cmbVAlign
        '
        Me.cmbVAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVAlign.FirstBrank = False
        Me.cmbVAlign.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbVAlign.FormattingEnabled = True
        Me.cmbVAlign.IntegralHeight = False
        Me.cmbVAlign.Location = New System.Drawing.Point(88, 48)
        Me.cmbVAlign.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Tabとenter
        Me.cmbVAlign.Name = "cmbVAlign"
        Me.cmbVAlign.Size = New System.Drawing.Size(176, 20)
        Me.cmbVAlign.TabIndex = 1
        Me.cmbVAlign.Value = ""
        '
        'cmbHAlign
        '
        Me.cmbHAlign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHAlign.FirstBrank = False
        Me.cmbHAlign.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHAlign.FormattingEnabled = True
        Me.cmbHAlign.IntegralHeight = False
        Me.cmbHAlign.Location = New System.Drawing.Point(88, 16)
        Me.cmbHAlign.MoveType = ComControl.ComClassicComboBox.遷移タイプ.Tabとenter
        Me.cmbHAlign.Name = "cmbHAlign"
        Me.cmbHAlign.Size = New System.Drawing.Size(176, 20)
        Me.cmbHAlign.TabIndex = 0
        Me.cmbHAlign.Value = ""
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(8, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 20)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "横位置"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(8, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 20)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "縦位置"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grbText
        '
        Me.grbText.BackColor = System.Drawing.Color.White
        Me.grbText.Controls.Add(Me.btnTekiyoText)
        Me.grbText.Controls.Add(Me.btnClearText)
        Me.grbText.Controls.Add(Me.txtText)
        Me.grbText.Controls.Add(Me.Label10)
        Me.grbText.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.grbText.Location = New System.Drawing.Point(16, 24)
        Me.grbText.Name = "grbText"
        Me.grbText.Size = New System.Drawing.Size(480, 72)
        Me.grbText.TabIndex = 3
        Me.grbText.TabStop = False
        Me.grbText.Visible = False
        '
        'btnTekiyoText
        '
        Me.btnTekiyoText.BackColor = System.Drawing.SystemColors.Control
        Me.btnTekiyoText.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTekiyoText.Location = New System.Drawing.Point(392, 40)
        Me.btnTekiyoText.Name = "btnTekiyoText"
        Me.btnTekiyoText.Size = New System.Drawing.Size(80, 24)
        Me.btnTekiyoText.TabIndex = 2
        Me.btnTekiyoText.Text = "適用"
        Me.btnTekiyoText.UseVisualStyleBackColor = False
        '
        'btnClearText
        '
        Me.btnClearText.BackColor = System.Drawing.SystemColors.Control
        Me.btnClearText.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClearText.Location = New System.Drawing.Point(392, 16)
        Me.btnClearText.Name = "btnClearText"
        Me.btnClearText.Size = New System.Drawing.Size(80, 24)
        Me.btnClearText.TabIndex = 1
        Me.btnClearText.Text = "クリア"
        Me.btnClearText.UseVisualStyleBackColor = False
        '
        'txtText
        '
        Me.txtText.ActiveBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtText.Ellipsis = GrapeCity.Win.Input.Interop.EllipsisMode.None
        Me.txtText.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtText.GridLine = New GrapeCity.Win.Input.Interop.Line(GrapeCity.Win.Input.Interop.LineStyle.None, System.Drawing.Color.Empty)
        Me.txtText.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtText.Location = New System.Drawing.Point(96, 16)
        Me.txtText.MaxLength = 4000
        Me.txtText.Multiline = True
        Me.txtText.Name = "txtText"
        Me.txtText.NoChangeBackColor = False
        Me.txtText.ScrollBarControl = True
        Me.txtText.ShowContextMenu = False
        Me.txtText.Size = New System.Drawing.Size(288, 48)
        Me.txtText.TabIndex = 0
        Me.txtText.TagSave = True
        Me.txtText.TextMargins = New GrapeCity.Win.Input.Interop.Margins(0, 0, 0, 0)
        Me.txtText.WordWrapEx = True
        Me.txtText.WrapMode = GrapeCity.Win.Input.Interop.WrapMode.NoWrap
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 20)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "表示名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg1
        '
        Me.lblMsg1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMsg1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblMsg1.Location = New System.Drawing.Point(710, 620)
        Me.lblMsg1.Name = "lblMsg1"
        Me.lblMsg1.Size = New System.Drawing.Size(312, 16)
        Me.lblMsg1.TabIndex = 228
        Me.lblMsg1.Text = "Ctrl + マウスホイールで表の拡大・縮小が出来ます。"
        Me.lblMsg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMsg2
        '
        Me.lblMsg2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMsg2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblMsg2.Location = New System.Drawing.Point(710, 636)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(312, 16)
        Me.lblMsg2.TabIndex = 229
        Me.lblMsg2.Text = "右クリックで行・列の挿入・追加・削除が出来ます。"
        Me.lblMsg2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(934, 664)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "キャンセル"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(830, 664)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 24)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnYobi
        '
        Me.btnYobi.BackColor = System.Drawing.SystemColors.Control
        Me.btnYobi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.btnYobi.Location = New System.Drawing.Point(352, 132)
        Me.btnYobi.Name = "btnYobi"
        Me.btnYobi.Size = New System.Drawing.Size(128, 24)
        Me.btnYobi.TabIndex = 3
        Me.btnYobi.Text = "予備項目名設定"
        Me.btnYobi.UseVisualStyleBackColor = False
        Me.btnYobi.Visible = False
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCut, Me.tsmCopy, Me.tsmPaste, Me.tsmClear})
        Me.cmsMenu.Name = "cmsSyuuan"
        Me.cmsMenu.Size = New System.Drawing.Size(116, 92)
        '
        'tsmCut
        '
        Me.tsmCut.Name = "tsmCut"
        Me.tsmCut.Size = New System.Drawing.Size(115, 22)
        Me.tsmCut.Text = "切り取り"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(115, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'tsmPaste
        '
        Me.tsmPaste.Name = "tsmPaste"
        Me.tsmPaste.Size = New System.Drawing.Size(115, 22)
        Me.tsmPaste.Text = "貼り付け"
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Size = New System.Drawing.Size(115, 22)
        Me.tsmClear.Text = "クリア"
        '
        'cmsMenuCells
        '
        Me.cmsMenuCells.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmRowIns, Me.tsmRowAdd, Me.tsmRowDel, Me.ToolStripSeparator9, Me.tsmColIns, Me.tsmColAdd, Me.tsmColDel, Me.tsmColWidth, Me.tsmRowHeight})
        Me.cmsMenuCells.Name = "cmsSyuuan"
        Me.cmsMenuCells.Size = New System.Drawing.Size(153, 208)
        '
        'tsmRowIns
        '
        Me.tsmRowIns.Name = "tsmRowIns"
        Me.tsmRowIns.Size = New System.Drawing.Size(152, 22)
        Me.tsmRowIns.Text = "行挿入"
        '
        'tsmRowAdd
        '
        Me.tsmRowAdd.Name = "tsmRowAdd"
        Me.tsmRowAdd.Size = New System.Drawing.Size(152, 22)
        Me.tsmRowAdd.Text = "行追加"
        '
        'tsmRowDel
        '
        Me.tsmRowDel.Name = "tsmRowDel"
        Me.tsmRowDel.Size = New System.Drawing.Size(152, 22)
        Me.tsmRowDel.Text = "行削除"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(149, 6)
        '
        'tsmColIns
        '
        Me.tsmColIns.Name = "tsmColIns"
        Me.tsmColIns.Size = New System.Drawing.Size(152, 22)
        Me.tsmColIns.Text = "列挿入"
        '
        'tsmColAdd
        '
        Me.tsmColAdd.Name = "tsmColAdd"
        Me.tsmColAdd.Size = New System.Drawing.Size(152, 22)
        Me.tsmColAdd.Text = "列追加"
        '
        'tsmColDel
        '
        Me.tsmColDel.Name = "tsmColDel"
        Me.tsmColDel.Size = New System.Drawing.Size(152, 22)
        Me.tsmColDel.Text = "列削除"
        '
        'tsmColWidth
        '
        Me.tsmColWidth.Name = "tsmColWidth"
        Me.tsmColWidth.Size = New System.Drawing.Size(152, 22)
        Me.tsmColWidth.Text = "列の幅"
        '
        'tsmRowHeight
        '
        Me.tsmRowHeight.Name = "tsmRowHeight"
        Me.tsmRowHeight.Size = New System.Drawing.Size(152, 22)
        Me.tsmRowHeight.Text = "行の高さ"
        '
        'F_Tsuika2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1042, 700)
        Me.Controls.Add(Me.btnYobi)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblMsg2)
        Me.Controls.Add(Me.lblMsg1)
        Me.Controls.Add(Me.pnlHensyu)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lstKomoku)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.trvKomoku)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.grbWaku)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = True
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1058, 738)
        Me.Name = "F_Tsuika2"
        Me.ShowInTaskbar = False
        Me.Tag = ""
        Me.Text = "項目の追加"
        Me.grbWaku.ResumeLayout(False)
        Me.pnlHensyu.ResumeLayout(False)
        Me.pnlHensyu.PerformLayout()
        Me.grbFont.ResumeLayout(False)
        CType(Me.txtFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbPreview1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.grbPreview.ResumeLayout(False)
        CType(Me.sprSettei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprSettei_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.grbAlign.ResumeLayout(False)
        Me.grbText.ResumeLayout(False)
        CType(Me.txtText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMenu.ResumeLayout(False)
        Me.cmsMenuCells.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
