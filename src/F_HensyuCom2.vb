Option Explicit On
Option Strict On

Imports ClassModule.clsCom通知票_学期年間
Imports ClassModule.clsCom通知票_学期年間.ItemNameConst
Imports ClassModule.clsCom通知票_WordDefine
Imports ClassModule.mod文字列
Imports FarPoint.Win.Spread

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_HensyuCom2
    Inherits TsutiSubForm

    ''' <summary>
    ''' Edits the attendance-record settings of one report page for the current grade: the term and
    ''' month ranges in the combo boxes, and the item rows in the sprSettei grid. Form_Load finds
    ''' the page's record and remarks entities, fills the combos, builds the grid from the page's
    ''' detail list and binds both entities to the preview panel. Range choices and grid edits are
    ''' copied to pages 1, 3 and 4 of the grade, and then UpdateEntity runs. _LoadFlag stays True
    ''' until loading ends, and ShowHani raises it again while it sets combo indices, so changes
    ''' made by code are not written back.
    ''' </summary>
    Public Sub New()

        ' The form starts in term (Gakki) mode. This value is assigned before InitializeComponent,
        ' so anything that reads it while the controls are being built already sees term mode, not
        ' the enum default.
        Me.学期年間 = EnumReport.Gakki

        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws. Otherwise the form's own handle and controls would not be released.
        Try
            ' The container is disposed only on an explicit Dispose call and only if the designer
            ' created one. Finalizer-driven calls skip it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are designer-managed controls declared WithEvents, so their events can be wired with
    ''' Handles clauses. Renaming or removing one here breaks any Handles clause that names it.
    ''' </summary>
    Friend WithEvents gpbHensyuCom2 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbComBiko As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton3 As ComControl.ComButtonStandard
    Friend WithEvents ComButton4 As ComControl.ComButtonStandard
    Friend WithEvents chkComBikoUmu As TsutiCheckBox
    Friend WithEvents rdbComSyukeiType1 As TsutiRadioButtonInt
    Friend WithEvents rdbComSyukeiType2 As TsutiRadioButtonInt
    Friend WithEvents txtComBikoTitle As TsutiTextString
    Friend WithEvents cmbComHanniGakki As ComControl.ComClassicComboBox
    Friend WithEvents chkComBikoGakkiHyoji As TsutiCheckBox
    Friend WithEvents txtComBikoFontSize As TsutiFontSize
    Friend WithEvents lblHyoGakunenKumiTitleFontSizeUnit As System.Windows.Forms.Label
    Friend WithEvents txtComTitleFontSize As TsutiFontSize
    Friend WithEvents lblHyoGakunenKumiTitleFontSize As System.Windows.Forms.Label
    Friend WithEvents txtComTitle As TsutiTextString
    Friend WithEvents lblHyoGakunenKumiTitle As System.Windows.Forms.Label
    Friend WithEvents gpbComSyukeiType As System.Windows.Forms.GroupBox
    Friend WithEvents lblComGakkiFontSize As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtComGakkiFontSize As TsutiFontSize
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnDefault As ComControl.ComButtonStandard
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkComTenkaiHoko As TsutiCheckBox
    Friend WithEvents gpbComTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton2 As ComControl.ComButtonStandard
    Friend WithEvents ComButton5 As ComControl.ComButtonStandard
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdbComTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents rdbComTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents chkComMonthHyoji As TsutiCheckBox
    Friend WithEvents chkComAugustHyoki As TsutiCheckBox
    Friend WithEvents gpbComNenkan As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton6 As ComControl.ComButtonStandard
    Friend WithEvents ComButton7 As ComControl.ComButtonStandard
    Friend WithEvents chkComNenkanSumHyoji As TsutiCheckBox
    Friend WithEvents chkComNenkanSumNissuHyoji As TsutiCheckBox
    Friend WithEvents gpbComHanni As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton8 As ComControl.ComButtonStandard
    Friend WithEvents ComButton9 As ComControl.ComButtonStandard
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbComHanniSyukketsu1 As ComControl.ComClassicComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cmbComHanniSyukketsu2 As ComControl.ComClassicComboBox
    Friend WithEvents cmbComHanniBiko2 As ComControl.ComClassicComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbComHanniBiko1 As ComControl.ComClassicComboBox
    Friend WithEvents chkComGakkiSumHyoji As TsutiCheckBox
    Friend WithEvents chkComGakkiSumNissuHyoji As TsutiCheckBox
    Friend WithEvents gpbComAugust As System.Windows.Forms.GroupBox
    Friend WithEvents rdbComAugustHyoki2 As TsutiRadioButtonInt
    Friend WithEvents rdbComAugustHyoki1 As TsutiRadioButtonInt
    Friend WithEvents ComButton10 As ComControl.ComButtonStandard
    Friend WithEvents ComButton11 As ComControl.ComButtonStandard
    Friend WithEvents rdbComAugustHyoki5 As TsutiRadioButtonInt
    Friend WithEvents rdbComAugustHyoki4 As TsutiRadioButtonInt
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sprSettei As ComSpread.ComSpread
    ''' <summary>
    ''' Detail i is shown in sheet row i + 1; row 0 is given no cell types by InitializeSpread.
    ''' </summary>
    Friend WithEvents sprSettei_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents rdbGakiNenkan1 As TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan2 As TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan3 As TsutiRadioButtonInt

    ''' <summary>
    ''' Only the _ORG pair is declared WithEvents. Events raised by _ENT1 and _ENT2 cannot be bound
    ''' with Handles clauses in this class.
    ''' </summary>
    Private _ENT1 As Entity
    Private _ENT2 As Entity
    ''' <summary>
    ''' Form_Load fills these with the page's record entity and remarks entity, looked up by name,
    ''' and hands both to the preview panel.
    ''' </summary>
    Friend WithEvents _ORG1 As Entity
    Friend WithEvents _ORG2 As Entity

    ''' <summary>
    ''' This is the attendance object of the form's own page. ShowHani reads the displayed ranges
    ''' from it and does nothing while it is still Nothing.
    ''' </summary>
    Private _出欠の記録 As TsutiSyuketsu
    Private _備考 As Boolean = False

    ''' <summary>
    ''' This starts True on every new instance.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    ''' <summary>
    ''' These are zero-based column positions 0 to 4 and must stay distinct. Being ReadOnly, they
    ''' can only be changed here or in a constructor.
    ''' </summary>
    Private ReadOnly _ColHyoji As Integer = 0
    Private ReadOnly _ColKomoku As Integer = 1
    Private ReadOnly _ColTitle As Integer = 2
    Private ReadOnly _ColTitleFontSize As Integer = 3
    Private ReadOnly _ColTextFontSize As Integer = 4

    ''' <summary>
    ''' Form_Load uses this as an index into a five-item prefix array, so it must be 0 to 4. Values
    ''' 1, 3 and 4 give a named prefix; 0 and 2 give an empty one.
    ''' </summary>
    Public Property ページ番号 As Integer
    Public Property 学期年間 As EnumReport

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the owner's X and puts the form's bottom edge on the owner's bottom edge. For
        ' example, with owner Y = 100, owner height 800 and form height 300, Y = 100 + 500 = 600.
        Me.Location = New Point(Owner.Location.X, Owner.Location.Y + (Owner.Height - Me.Height))
        Dim strPage As String = {"", "表紙", "", "生活", "修了証"}(ページ番号)
        ' The entity names are the page prefix plus a suffix, for example "表紙_出欠の記録". If Find
        ' returns Nothing, the RaiseUpdatedEvent call below throws.
        _ORG1 = G_Entities(G_Gakunen).Find(strPage & "_出欠の記録")
        _ORG2 = G_Entities(G_Gakunen).Find(strPage & "_出欠備考")
        _出欠の記録 = Syukketsu(G_Page(G_Gakunen, ページ番号))
        rdbGakiNenkan3.Text &= If(学期年間 = EnumReport.Gakki, "(学期)", "(年間)")
        SetGakiComboBox(cmbComHanniGakki, False, False)
        SetGakiComboBox(cmbComHanniBiko1, False, False)
        SetGakiComboBox(cmbComHanniBiko2, False, False)
        ' G_Gaki is 1-based and combo indices are 0-based, so term 2 selects index 1. The handler
        ' then writes the same value back to G_Gaki.
        cmbComHanniGakki.SelectedIndex = G_Gaki - 1
        SetEntityName(ページ番号, String.Empty)
        InitializeSet()
        ' The grid gets one row per detail of this form's own page, plus row 0.
        InitializeSpread(Details(G_Page(G_Gakunen, ページ番号)).Count)
        SetData(Details(G_Page(G_Gakunen, ページ番号)))
        pnlPreview.Entity1 = _ORG1
        pnlPreview.Entity2 = _ORG2
        ' The update notification fires once, after the preview has both entities.
        _ORG1.RaiseUpdatedEvent()
        ' From here on, user changes to the range combos are written to the pages.
        _LoadFlag = False
    End Sub

    ''' <summary>
    ''' The grid is saved once more before closing, so the current cell values reach all three
    ''' pages.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        SaveSpreadData()
        Me.Close()
    End Sub

    Private Sub btnDefault_Click(sender As Object, e As EventArgs) Handles btnDefault.Click
        ' Message 166 asks for confirmation. Answering No leaves the grid and the pages unchanged.
        If ComShare.MS.clsMsg.ShowMessage(Me, CType(166, ComShare.MS.clsMsg.メッセージID)) = DialogResult.No Then Return
        ' Reloads the grid from this page's G_Base details, then copies those rows to pages 1, 3
        ' and 4.
        SetData(Details(G_Base(G_Gakunen, ページ番号)))
        SaveSpreadData()
    End Sub

    ''' <summary>
    ''' Each of the four grid events copies every grid row to all three pages again, not just the
    ''' changed cell.
    ''' </summary>
    Private Sub sprSettei_Changed(sender As Object, e As EventArgs) Handles sprSettei.LeaveCell, sprSettei.Validating, sprSettei.CustomCellCheckedChanged, sprSettei.CustomCellSelectedIndexChanged
        SaveSpreadData()
    End Sub

    ''' <summary>月別・学期別で、見出しのフォントサイズの名前と範囲の選択肢が変わる</summary>
    Private Sub rdbComSyukeiType_CheckedChanged(sender As Object, e As EventArgs) Handles rdbComSyukeiType1.CheckedChanged, rdbComSyukeiType2.CheckedChanged
        ' The label reads "学期" in term mode and "月" in month mode. ShowHani then rebuilds the
        ' range lists for that mode.
        lblComGakkiFontSize.Text = If(rdbComSyukeiType2.Checked, "学期", "月")
        ShowHani()
    End Sub

    ''' <summary>選んだ学期の集計範囲を表示し、プレビューをその学期で描く(呼び出し元が学期を戻す)</summary>
    Private Sub cmbComHanniGakki_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbComHanniGakki.SelectedIndexChanged
        G_Gaki = cmbComHanniGakki.SelectedIndex + 1
        ShowHani()
        ' UpdateEntity is skipped during Form_Load; after that, changing the term redraws both
        ' preview entities.
        If Not _LoadFlag Then UpdateEntity(False, G_Gakunen, False, ページ番号, "{P}_出欠の記録,{P}_出欠備考", False)
    End Sub

    ''' <summary>集計範囲(出欠の記録・備考欄)を出欠の記録のある全ページに設定する</summary>
    Private Sub cmbComHanni_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbComHanniSyukketsu1.SelectedIndexChanged, cmbComHanniSyukketsu2.SelectedIndexChanged, cmbComHanniBiko1.SelectedIndexChanged, cmbComHanniBiko2.SelectedIndexChanged
        ' This guard also blocks the index changes made inside ShowHani, because it raises
        ' _LoadFlag while it works.
        If _LoadFlag Then Return
        ' Pages 1, 3 and 4 match the prefixes 表紙, 生活 and 修了証 in Form_Load. Each page's range for
        ' the selected term and mode gets the same four values.
        For Each pno As Integer In {1, 3, 4}
            Dim h As TsutiSyuketsuHani = Hani(Syukketsu(G_Page(G_Gakunen, pno)))
            ' SelectedIndex is 0-based and the stored range is 1-based, so index 0 is stored as 1.
            h.HanniSyukketsu1 = cmbComHanniSyukketsu1.SelectedIndex + 1
            h.HanniSyukketsu2 = cmbComHanniSyukketsu2.SelectedIndex + 1
            h.HanniBiko1 = cmbComHanniBiko1.SelectedIndex + 1
            h.HanniBiko2 = cmbComHanniBiko2.SelectedIndex + 1
        Next
        ' Both the record and the remarks entities are refreshed, because the remarks range
        ' changes too.
        UpdateEntity(False, G_Gakunen, True, ページ番号, "{P}_出欠の記録,{P}_出欠備考", True)
    End Sub

    Private Function Syukketsu(ByVal objPage As Object) As TsutiSyuketsu
        ' The property is read by name and cast with CType; a value of another type throws
        ' InvalidCastException.
        Return CType(GetProperty(objPage, "Syukketsu"), TsutiSyuketsu)
    End Function

    Private Function Details(ByVal objPage As Object) As List(Of TsutiSyuketsuDetail)
        Return CType(GetProperty(objPage, "Syukketsu_Detail"), List(Of TsutiSyuketsuDetail))
    End Function

    ''' <summary>選択中の学期の集計範囲(月別はHaniTuki、学期別はHaniGaki)</summary>
    Private Function Hani(ByVal objSyukketsu As TsutiSyuketsu) As TsutiSyuketsuHani
        objSyukketsu.InitializeHani()
        ' The selected term index picks the element. For example, in term mode with index 1 this
        ' returns HaniGaki(1); in month mode it returns HaniTuki(1).
        Return If(rdbComSyukeiType2.Checked, objSyukketsu.HaniGaki, objSyukketsu.HaniTuki)(cmbComHanniGakki.SelectedIndex)
    End Function

    Private Sub ShowHani()
        If _出欠の記録 Is Nothing OrElse cmbComHanniGakki.SelectedIndex < 0 Then Return
        ' The previous flag value is saved and restored, so a call during Form_Load leaves the
        ' flag True.
        Dim blnLoad As Boolean = _LoadFlag
        _LoadFlag = True
        For Each cmb As ComboBox In {cmbComHanniSyukketsu1, cmbComHanniSyukketsu2}
            ' Both range combos are first filled with terms; in month mode that list is then
            ' replaced with twelve months. The remarks combos keep the term list set in Form_Load.
            SetGakiComboBox(cmb, False, False)
            If Not rdbComSyukeiType2.Checked Then
                cmb.Items.Clear()
                For i As Integer = 1 To 12
                    ' Months run from April to March. For i = 1, (3 Mod 12) + 1 = 4 gives 4月; for
                    ' i = 10, (12 Mod 12) + 1 = 1 gives 1月; for i = 12 the result is 3月. Index 0
                    ' is therefore April.
                    cmb.Items.Add(((i + 2) Mod 12 + 1).ToString & "月")
                Next
            End If
        Next
        Dim h As TsutiSyuketsuHani = Hani(_出欠の記録)
        ' Stored ranges are 1-based, so 1 selects index 0. A stored 0 gives index -1, which clears
        ' the selection.
        cmbComHanniSyukketsu1.SelectedIndex = h.HanniSyukketsu1 - 1
        cmbComHanniSyukketsu2.SelectedIndex = h.HanniSyukketsu2 - 1
        cmbComHanniBiko1.SelectedIndex = h.HanniBiko1 - 1
        cmbComHanniBiko2.SelectedIndex = h.HanniBiko2 - 1
        _LoadFlag = blnLoad
    End Sub

    Private Sub InitializeSpread(ByVal intRows As Integer)
        Dim aryField As String() = {"授業日数", "出停・忌引", "出席停止", "忌引", "要出席日数", "欠席", "欠席病気", "欠席事故", "出席日数", "遅刻", "早退", "備考"}
        ' The extra row is row 0. Rows 1 to intRows get checkbox, combo, text and numeric cell
        ' types.
        sprSettei_Sheet1.RowCount = intRows + 1
        For i As Integer = 1 To intRows
            sprSettei.CustomCellSetCheck(i, _ColHyoji, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False, True)
            ' The twelve field names are used both as the displayed items and as the item data.
            sprSettei.CustomCellSetCombo(i, _ColKomoku, CellHorizontalAlignment.Left, CellVerticalAlignment.Center, aryField, aryField, CellType.EditorValue.ItemData, "ＭＳ ゴシック", 10, FontStyle.Regular, ImeMode.Hiragana, False, True)
            sprSettei.CustomCellSetText(i, _ColTitle, CellHorizontalAlignment.Left, CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, FontStyle.Regular, ImeMode.Hiragana, False, True, 100)
            For Each intCol As Integer In {_ColTitleFontSize, _ColTextFontSize}
                ' Both font-size columns get the same numeric cell setup.
                sprSettei.CustomCellSetNumber(i, intCol, CellHorizontalAlignment.Right, CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 99, 0, "ＭＳ ゴシック", 10, FontStyle.Regular, ImeMode.Disable, False, True)
            Next
            sprSettei_Sheet1.Rows(i).Height = 18
        Next
        ' Draws black lines over the block from row 0 to row intRows and from the display column
        ' to the text font-size column.
        sprSettei.CustomCellSetLineOnly(0, _ColHyoji, intRows, _ColTextFontSize, Color.Black, 1, True, True, True, True)
    End Sub

    Private Sub SetData(ByVal lstDetail As List(Of TsutiSyuketsuDetail))
        ' Grid rows past the list's count keep their earlier values.
        For i As Integer = 0 To lstDetail.Count - 1
            sprSettei_Sheet1.Cells(i + 1, _ColHyoji).Value = lstDetail(i).Hyoji
            sprSettei_Sheet1.Cells(i + 1, _ColKomoku).Value = lstDetail(i).Field
            sprSettei_Sheet1.Cells(i + 1, _ColTitle).Value = lstDetail(i).Title
            sprSettei_Sheet1.Cells(i + 1, _ColTitleFontSize).Value = lstDetail(i).FontSize1
            sprSettei_Sheet1.Cells(i + 1, _ColTextFontSize).Value = lstDetail(i).FontSize2
        Next
    End Sub

    ''' <summary>項目の行を出欠の記録のある全ページに保持してプレビューを更新する</summary>
    Private Sub SaveSpreadData()
        ' Each page's list is updated row by row from the same grid, using index i + 1 for detail
        ' i.
        For Each pno As Integer In {1, 3, 4}
            Dim lstDetail As List(Of TsutiSyuketsuDetail) = Details(G_Page(G_Gakunen, pno))
            For i As Integer = 0 To lstDetail.Count - 1
                ' An empty check cell becomes False through CBool, and an empty font-size cell
                ' becomes 0 through CSng.
                lstDetail(i).Hyoji = CBool(sprSettei_Sheet1.Cells(i + 1, _ColHyoji).Value)
                lstDetail(i).Field = CStr(sprSettei_Sheet1.Cells(i + 1, _ColKomoku).Value)
                lstDetail(i).Title = CStr(sprSettei_Sheet1.Cells(i + 1, _ColTitle).Value)
                lstDetail(i).FontSize1 = CSng(sprSettei_Sheet1.Cells(i + 1, _ColTitleFontSize).Value)
                lstDetail(i).FontSize2 = CSng(sprSettei_Sheet1.Cells(i + 1, _ColTextFontSize).Value)
            Next
        Next
        ' Only the record entity is refreshed here; the grid does not affect the remarks entity.
        UpdateEntity(False, G_Gakunen, True, ページ番号, "{P}_出欠の記録", True)
    End Sub

End Class
