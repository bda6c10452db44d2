''' <summary>
''' Keeps the layout settings of one section and turns them into a grid of cells on an Entity.
''' CopyProperty takes every setting from another instance, and WriteXML stores each setting under
''' one child element through TsutiXml. SetEntity fills a TsutiGrid with an optional title row, an
''' optional Midashi row, and one block of writing rows per term or a single block. It then passes
''' the grid to the Entity. Only in the Yoko direction does it go on to merge each block's label
''' cell and draw dotted rules through SetKeisen.
''' </summary>
Public Class TsutiKateiRenraku
    Public Property Title As String                     'タイトル
    Public Property FontSize As Single                  'タイトルフォントサイズ
    Public Property TitleHyoji As Boolean               'タイトル表示
    Public Property MidashiHyoji As Boolean             '見出し表示
    Public Property GakkiHyoji As Boolean               '学期表示
    Public Property GakkiLabel As mdlDefine.EnumTateYoko    '学期表示位置
    Public Property DotLineUmu As Boolean               '点線有無
    Public Property DotLineCnt As Integer               '点線数

    ''' <summary>
    ''' CopyProperty and WriteXML each handle every property of the class, so both need updating
    ''' when a property is added.
    ''' </summary>
    Public Property Midashi As String = "家庭からの連絡"      '見出し
    Public Property DtlMidashiFontSize As Single = 9        '詳細見出しフォントサイズ
    Public Property DtlGakkiFontSize As Single = 9          '詳細学期フォントサイズ
    Public Property TenkaiHoko As mdlDefine.EnumTateYoko = mdlDefine.EnumTateYoko.Yoko '展開方向
    ''' <summary>
    ''' Backing field of GakiNenkan, starting at 自動; the property only stores and returns it, with
    ''' no checks.
    ''' </summary>
    Private _GakiNenkan As mdlDefine.EnumGakiNenkan = mdlDefine.EnumGakiNenkan.自動
    Public Property GakiNenkan As mdlDefine.EnumGakiNenkan
        Get
            Return _GakiNenkan
        End Get
        Set(value As mdlDefine.EnumGakiNenkan)
            _GakiNenkan = value
        End Set
    End Property
    Public Property ColumnWidth As Single                   '文字列入り欄幅
    ''' <summary>
    ''' SetEntity uses this as the width of the label column, and only when GakkiHyoji is set.
    ''' </summary>
    Public Property ColumnWidth2 As Single = 32             '学期数値入り欄幅
    Public Property RowHeight As Single                     '行高さ
    Public Property RowHeight2 As Single = 12               '行高さ

    '==========================================================================================
    '     データコピー
    '==========================================================================================
    Public Sub CopyProperty(prmDAT As TsutiKateiRenraku)
        ' Copies all seventeen settings one by one; prmDAT must not be Nothing.
        Me.Title = prmDAT.Title
        Me.FontSize = prmDAT.FontSize
        Me.TitleHyoji = prmDAT.TitleHyoji
        Me.MidashiHyoji = prmDAT.MidashiHyoji
        Me.GakkiHyoji = prmDAT.GakkiHyoji
        Me.GakkiLabel = prmDAT.GakkiLabel
        Me.DotLineUmu = prmDAT.DotLineUmu
        Me.DotLineCnt = prmDAT.DotLineCnt
        Me.Midashi = prmDAT.Midashi
        Me.DtlMidashiFontSize = prmDAT.DtlMidashiFontSize
        Me.DtlGakkiFontSize = prmDAT.DtlGakkiFontSize
        Me.TenkaiHoko = prmDAT.TenkaiHoko
        Me.GakiNenkan = prmDAT.GakiNenkan
        Me.ColumnWidth = prmDAT.ColumnWidth
        Me.RowHeight = prmDAT.RowHeight
        Me.ColumnWidth2 = prmDAT.ColumnWidth2
        Me.RowHeight2 = prmDAT.RowHeight2
    End Sub

    '==========================================================================================
    '       XML書き込み処理
    '==========================================================================================
    Public Sub WriteXML(XML As TsutiXml, prmParent As Xml.XmlElement, strTag As String)
        ' Creates one child element named strTag under prmParent and writes each of the seventeen
        ' settings into it, keyed by property name; any reader of the data must use the same
        ' names.
        Dim objENT As Xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(objENT, "Title", Me.Title, -1)
        XML.WriteProperty(objENT, "FontSize", Me.FontSize, -1)
        XML.WriteProperty(objENT, "TitleHyoji", Me.TitleHyoji, -1)
        XML.WriteProperty(objENT, "MidashiHyoji", Me.MidashiHyoji, -1)
        XML.WriteProperty(objENT, "GakkiHyoji", Me.GakkiHyoji, -1)
        XML.WriteProperty(objENT, "GakkiLabel", Me.GakkiLabel, -1)
        XML.WriteProperty(objENT, "DotLineUmu", Me.DotLineUmu, -1)
        XML.WriteProperty(objENT, "DotLineCnt", Me.DotLineCnt, -1)
        XML.WriteProperty(objENT, "Midashi", Me.Midashi, -1)
        XML.WriteProperty(objENT, "DtlMidashiFontSize", Me.DtlMidashiFontSize, -1)
        XML.WriteProperty(objENT, "DtlGakkiFontSize", Me.DtlGakkiFontSize, -1)
        XML.WriteProperty(objENT, "TenkaiHoko", Me.TenkaiHoko, -1)
        XML.WriteProperty(objENT, "GakiNenkan", Me.GakiNenkan, -1)
        XML.WriteProperty(objENT, "ColumnWidth", Me.ColumnWidth, -1)
        XML.WriteProperty(objENT, "RowHeight", Me.RowHeight, -1)
        XML.WriteProperty(objENT, "ColumnWidth2", Me.ColumnWidth2, -1)
        XML.WriteProperty(objENT, "RowHeight2", Me.RowHeight2, -1)
    End Sub

    '==========================================================================================
    '       図形設定(見出し、学期ごとの記入欄。点線ありなら記入欄を点線で区切った行にする)
    '==========================================================================================
    Public Sub SetEntity(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        ' True when GakiNenkan is 年間表示, or when it is 自動 and the report is not EnumReport.Gakki;
        ' for example, 自動 with EnumReport.Gakki gives False, so only one block with g = 0 is
        ' built.
        Dim blnNenkan As Boolean = GakiNenkan = EnumGakiNenkan.年間表示 OrElse (GakiNenkan = EnumGakiNenkan.自動 AndAlso prmReport <> EnumReport.Gakki)
        ' Rows per block: DotLineCnt only when DotLineUmu is set and the count is positive,
        ' otherwise 1; DotLineUmu True with DotLineCnt 0 still gives 1.
        Dim intLine As Integer = If(DotLineUmu AndAlso DotLineCnt > 0, DotLineCnt, 1)
        ' Serves both as the index of the writing column (0 without a label column, 1 with one)
        ' and as the extra span of the title cell.
        Dim intLabel As Integer = If(GakkiHyoji, 1, 0)
        Dim grd As New TsutiGrid
        ' The title row is three times the font size high, rounded by CInt (10.5 gives 31.5,
        ' rounded to the even 32), and its single cell spans every column, 1 + intLabel.
        If TitleHyoji Then grd.AddRow(CInt(FontSize * 3), New TsutiGrid.Cell(Title, FontSize, Nothing, ContentAlignment.MiddleLeft, 1 + intLabel))
        If MidashiHyoji Then
            ' An empty first cell keeps Midashi in the writing column when a label column exists.
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(CInt(DtlMidashiFontSize * 3))
            If GakkiHyoji Then r.Add(New TsutiGrid.Cell(String.Empty, DtlGakkiFontSize))
            r.Add(New TsutiGrid.Cell(Midashi, DtlMidashiFontSize))
        End If
        ' Holds the grid row index of the first row of each block, read before that block's rows
        ' are added; after grd.SetEntity these indexes address ENT.Cells.
        Dim lstStart As New List(Of Integer)
        ' Covers terms 1 to TsutiGrid.GakiCount when blnNenkan holds, otherwise makes a single
        ' pass with g = 0.
        For Each g As Integer In If(blnNenkan, Enumerable.Range(1, TsutiGrid.GakiCount), {0})
            lstStart.Add(grd.Count)
            For l As Integer = 1 To intLine
                Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
                ' Only the first row of a block gets a label; later rows put Nothing in its place
                ' so that every row keeps the same column count. With g = 0 the label is a centred
                ' value cell built from TsutiValueInfo; otherwise it is the fixed text from
                ' GetGakiMei(g).
                If GakkiHyoji Then r.Add(If(l > 1, Nothing, If(g = 0, TsutiGrid.Value(New TsutiValueInfo(0, "学期"), DtlGakkiFontSize, ContentAlignment.MiddleCenter), New TsutiGrid.Cell(GetGakiMei(g), DtlGakkiFontSize))))
                r.Add(New TsutiGrid.Cell(String.Empty, FontSize))
            Next
        Next
        ' Only the label column gets an explicit width here.
        If GakkiHyoji Then grd.ColWidth.Add(CInt(ColumnWidth2))
        ' The Boolean argument is True only for the Tate direction.
        grd.SetEntity(ENT, TenkaiHoko = EnumTateYoko.Tate)
        ' In the Tate direction, blocks are neither merged nor given dotted rules.
        If TenkaiHoko = EnumTateYoko.Tate Then Exit Sub
        For Each intRow As Integer In lstStart
            ' Example: with title and Midashi shown and intLine 3, the first block sits at rows 2
            ' to 4, so row 2's label cell spans 3 rows; with intLine 1 nothing is merged.
            If GakkiHyoji AndAlso intLine > 1 Then ENT.Cells.Item(intRow, 0).RowSpan = intLine
            ' Dotted rules go only in the writing column, intLabel, and only for blocks of more
            ' than one row.
            If intLine > 1 Then SetKeisen(ENT, intRow, intLabel, intLine)
        Next
    End Sub

    '==========================================================================================
    '       罫線設定
    '==========================================================================================
    Private Sub SetKeisen(prmENT As Entity, intStartRow As Integer, intCol As Integer, Optional intCount As Integer = -1)
        ' When intCount is given, the range runs from intStartRow to intStartRow + intCount - 1;
        ' otherwise it runs to the table's last row. For example, start 2 with count 3 covers rows
        ' 2 to 4.
        Dim intEndRow As Integer = prmENT.Cells.Rows - 1
        If intCount <> -1 Then
            intEndRow = intStartRow + intCount - 1
        End If
        For i As Integer = intStartRow To intEndRow
            ' The first row's top edge is left unchanged, so the block keeps the border above it.
            If i <> intStartRow Then
                prmENT.Cells(i, intCol).KeisenType.Top = mdlDefine.EnumLineWeight.DotLine
            End If
            ' Every row's bottom in the range becomes dotted, including the block's last row,
            ' except the table's last row; in the example rows 2, 3 and 4 all get dotted bottoms
            ' unless row 4 ends the table.
            If i <> prmENT.Cells.Rows - 1 Then
                prmENT.Cells(i, intCol).KeisenType.Bottom = mdlDefine.EnumLineWeight.DotLine
            End If
        Next
    End Sub
End Class
