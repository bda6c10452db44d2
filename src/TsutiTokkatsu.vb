' Holds the layout settings for a special-activities record block and builds its table. The
' settings are a title, font sizes, visibility flags, orientation, column and row sizes, and a
' list of TsutiTokkatsuDetail entries describing each activity. 特別活動の記録 turns an Entity into a
' bordered table. It then passes SetTokkatsu either the single term index 0 or the terms 1 through
' TsutiGrid.GakiCount, and SetTokkatsu builds a TsutiGrid and hands it to SetEntity. CopyProperty
' and WriteXML move the same settings between instances or into XML, and each detail copies and
' serializes its own fields.
Public Partial Class TsutiTokkatsu

    Public Property Title As String
    Public Property TitleFontSize As Single
    Public Property DtlGakkiFontSize As Single
    Public Property TitleHyoji As Boolean
    Public Property GakkiLabel As EnumTateYoko
    Public Property TenkaiHoko As EnumTateYoko
    Public Property GakkiHyoji As Boolean
    Public Property MidashiHyoji As Boolean
    Public Property HyokaHyoji As Boolean
    Public Property NaiyoTextAlign As System.Drawing.ContentAlignment
    Public Property NaiyoHyoji As Boolean

    ''' <summary>
    ''' The constructor fills this list with five entries, indices 0 to 4. SetTokkatsu reads only
    ''' the first four, and the fifth is reached through Detail4 or FindDetail.
    ''' </summary>
    Public Property Detail As New List(Of TsutiTokkatsuDetail)
    Public ReadOnly Property Detail4 As TsutiTokkatsuDetail
        Get
            ' Throws ArgumentOutOfRangeException if the list holds fewer than five entries.
            Return Detail(4)
        End Get
    End Property

    Public Property ColumnWidth As Single
    Public Property ColumnWidth_Hyoka As Single
    Public Property ColumnWidth_Katsudo As Single
    Public Property RowHeight As Single
    Public Property RowHeight_Hyoka As Single
    Public Property RowHeight_Katsudo As Single

    Public Sub New()
        Dim I As Integer

        For I = 0 To 4
            Detail.Add(New TsutiTokkatsuDetail)
        Next

    End Sub

    ''' <summary>
    ''' Copies only the scalar settings. The Detail list and its entries are left unchanged.
    ''' </summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiTokkatsu)
        Title = prmDAT.Title
        TitleFontSize = prmDAT.TitleFontSize
        DtlGakkiFontSize = prmDAT.DtlGakkiFontSize
        TitleHyoji = prmDAT.TitleHyoji
        GakkiLabel = prmDAT.GakkiLabel
        TenkaiHoko = prmDAT.TenkaiHoko
        GakkiHyoji = prmDAT.GakkiHyoji
        MidashiHyoji = prmDAT.MidashiHyoji
        HyokaHyoji = prmDAT.HyokaHyoji
        NaiyoTextAlign = prmDAT.NaiyoTextAlign
        NaiyoHyoji = prmDAT.NaiyoHyoji

        ColumnWidth = prmDAT.ColumnWidth
        ColumnWidth_Hyoka = prmDAT.ColumnWidth_Hyoka
        ColumnWidth_Katsudo = prmDAT.ColumnWidth_Katsudo
        RowHeight = prmDAT.RowHeight
        RowHeight_Hyoka = prmDAT.RowHeight_Hyoka
        RowHeight_Katsudo = prmDAT.RowHeight_Katsudo
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As Xml.XmlElement, ByVal strTag As String)
        Dim WkTag As Xml.XmlElement
        WkTag = XML.WriteTag(prmParent, strTag, -1)

        XML.WriteProperty(WkTag, "Title", Title, -1)
        XML.WriteProperty(WkTag, "TitleFontSize", TitleFontSize, -1)
        XML.WriteProperty(WkTag, "DtlGakkiFontSize", DtlGakkiFontSize, -1)
        XML.WriteProperty(WkTag, "TitleHyoji", TitleHyoji, -1)
        XML.WriteProperty(WkTag, "GakkiLabel", GakkiLabel, -1)
        XML.WriteProperty(WkTag, "TenkaiHoko", TenkaiHoko, -1)
        XML.WriteProperty(WkTag, "GakkiHyoji", GakkiHyoji, -1)
        XML.WriteProperty(WkTag, "MidashiHyoji", MidashiHyoji, -1)
        XML.WriteProperty(WkTag, "HyokaHyoji", HyokaHyoji, -1)
        XML.WriteProperty(WkTag, "NaiyoTextAlign", NaiyoTextAlign, -1)
        XML.WriteProperty(WkTag, "NaiyoHyoji", NaiyoHyoji, -1)

        ' Writes one "Detail" element per entry, tagged with its position I, so every entry is
        ' written, not only the first five.
        For I As Integer = 0 To Detail.Count - 1
            Dim DelTag As Xml.XmlElement = XML.WriteTag(WkTag, "Detail", I)
            Detail(I).WriteXML(XML, DelTag)
        Next

        XML.WriteProperty(WkTag, "ColumnWidth", ColumnWidth, -1)
        XML.WriteProperty(WkTag, "ColumnWidth_Hyoka", ColumnWidth_Hyoka, -1)
        XML.WriteProperty(WkTag, "ColumnWidth_Katsudo", ColumnWidth_Katsudo, -1)
        XML.WriteProperty(WkTag, "RowHeight", RowHeight, -1)
        XML.WriteProperty(WkTag, "RowHeight_Hyoka", RowHeight_Hyoka, -1)
        XML.WriteProperty(WkTag, "RowHeight_Katsudo", RowHeight_Katsudo, -1)
    End Sub

    ''' <summary>
    ''' Sets the entity up as a table with cell borders and 4-unit padding on every side before the
    ''' grid is applied. A report of type Gakki gets one term, and any other report gets all terms.
    ''' </summary>
    Public Sub 特別活動の記録(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)

        ENT.EntityType = Entity.図形タイプ.表
        ENT.Cells.UseCellKeisen = True
        ENT.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)

        If prmReport = EnumReport.Gakki Then
            特別活動の記録学期(ENT, prmReport, prmInitialize)
        Else
            特別活動の記録年間(ENT, prmReport, prmInitialize)
        End If

    End Sub

    Private Sub 特別活動の記録学期(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        ' Term 0 also tells SetTokkatsu to skip the term header row, because that row needs
        ' intGaki(0) to be nonzero.
        SetTokkatsu(ENT, {0})
    End Sub
    Private Sub 特別活動の記録年間(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        ' For example, a GakiCount of 3 gives {1, 2, 3}, which makes one column group per term.
        SetTokkatsu(ENT, Enumerable.Range(1, TsutiGrid.GakiCount).ToArray)
    End Sub

    ''' <summary>活動(明細0～3)ごとの行、学期ごとの評価・内容の列の表(縦展開は入れ替え)</summary>
    Private Sub SetTokkatsu(ByVal ENT As Entity, ByVal intGaki() As Integer)
        Dim grd As New TsutiGrid
        ' Only the first four entries whose Hyoji flag is set become rows, and they keep their
        ' list order.
        Dim lstDetail As List(Of TsutiTokkatsuDetail) = Detail.Take(4).Where(Function(d) d.Hyoji).ToList
        ' Columns per term equal the number of enabled parts. For example, with evaluation and
        ' content both shown over 3 terms this gives 2 × 3 = 6, and with neither shown it gives 0.
        Dim intCols As Integer = (If(HyokaHyoji, 1, 0) + If(NaiyoHyoji, 1, 0)) * intGaki.Length
        ' The title cell spans every data column plus the leading activity-title column. Its row
        ' height is three times the font size, rounded to Integer.
        If TitleHyoji Then grd.AddRow(CInt(TitleFontSize * 3), New TsutiGrid.Cell(Title, TitleFontSize, Nothing, ContentAlignment.MiddleLeft, intCols + 1))
        ' The term header appears only when terms are numbered from 1 and at least one data column
        ' exists.
        If GakkiHyoji AndAlso intGaki(0) <> 0 AndAlso intCols > 0 Then
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(CInt(DtlGakkiFontSize * 3), New TsutiGrid.Cell(String.Empty, DtlGakkiFontSize))
            For Each g As Integer In intGaki
                ' Each term label spans that term's columns, for example 6 \ 3 = 2.
                r.Add(New TsutiGrid.Cell(GetGakiMei(g), DtlGakkiFontSize, Nothing, ContentAlignment.MiddleCenter, intCols \ intGaki.Length))
                ' When each term has two columns, a Nothing placeholder takes the second slot
                ' covered by the span, so the header row keeps the same cell count as the data
                ' rows.
                If intCols > intGaki.Length Then r.Add(Nothing)
            Next
        End If
        For Each dtl As TsutiTokkatsuDetail In lstDetail
            ' The first cell of each activity row holds the detail's title in its heading font.
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1, New TsutiGrid.Cell(dtl.Title, dtl.DtlMidashiFontSize))
            For Each g As Integer In intGaki
                ' The evaluation value reads the detail's field name with "評価" appended.
                ' Evaluation comes before content within each term, matching the header spans.
                If HyokaHyoji Then r.Add(TsutiGrid.Value(New TsutiValueInfo(g, "特別活動の記録") With {.Field = dtl.Field & "評価"}, dtl.DtlHyokaFontSize, ContentAlignment.MiddleCenter))
                ' The content value reads the bare field name and uses the configured text
                ' alignment.
                If NaiyoHyoji Then r.Add(TsutiGrid.Value(New TsutiValueInfo(g, "特別活動の記録") With {.Field = dtl.Field}, dtl.DtlTextFontSize, NaiyoTextAlign))
            Next
        Next
        ' Passes True only when the expansion direction is Tate.
        grd.SetEntity(ENT, TenkaiHoko = EnumTateYoko.Tate)
    End Sub

    ''' <summary>
    ''' Searches all entries, including the fifth, and returns the first whose Field matches.
    ''' Returns Nothing when none matches.
    ''' </summary>
    Public Function FindDetail(ByVal prmField As String) As TsutiTokkatsuDetail
        For Each WkDtl As TsutiTokkatsuDetail In Detail
            If WkDtl.Field = prmField Then
                Return WkDtl
            End If
        Next
        Return Nothing
    End Function

End Class

'************************************************************************************************
'　機能：特別活動 明細クラス
'　更新：
'************************************************************************************************
Public Class TsutiTokkatsuDetail

    Public Property Hyoji As Boolean
    Public Property Title As String
    Public Property Field As String
    Public Property LinkFlg As Boolean
    Public Property DtlMidashiFontSize As Single
    Public Property DtlTextFontSize As Single
    Public Property DtlHyokaFontSize As Single
    Public Property MojiSu As Integer
    Public Property BlankHyoki As EnumBlankType

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Copy constructor that takes the same nine fields CopyProperty copies.
    ''' </summary>
    Public Sub New(ByVal prmSource As TsutiTokkatsuDetail)
        Hyoji = prmSource.Hyoji
        Title = prmSource.Title
        Field = prmSource.Field
        LinkFlg = prmSource.LinkFlg
        DtlMidashiFontSize = prmSource.DtlMidashiFontSize
        DtlTextFontSize = prmSource.DtlTextFontSize
        DtlHyokaFontSize = prmSource.DtlHyokaFontSize
        MojiSu = prmSource.MojiSu
        BlankHyoki = prmSource.BlankHyoki
    End Sub

    Public Sub CopyProperty(ByVal prmDAT As TsutiTokkatsuDetail)
        Hyoji = prmDAT.Hyoji
        Title = prmDAT.Title
        Field = prmDAT.Field
        LinkFlg = prmDAT.LinkFlg
        DtlMidashiFontSize = prmDAT.DtlMidashiFontSize
        DtlTextFontSize = prmDAT.DtlTextFontSize
        DtlHyokaFontSize = prmDAT.DtlHyokaFontSize
        MojiSu = prmDAT.MojiSu
        BlankHyoki = prmDAT.BlankHyoki
    End Sub

    ''' <summary>
    ''' Writes into the element the caller supplies instead of creating its own. In
    ''' TsutiTokkatsu.WriteXML that element is the indexed "Detail" tag.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As Xml.XmlElement)

        XML.WriteProperty(prmParent, "Hyoji", Hyoji, -1)
        XML.WriteProperty(prmParent, "Title", Title, -1)
        XML.WriteProperty(prmParent, "Field", Field, -1)
        XML.WriteProperty(prmParent, "LinkFlg", LinkFlg, -1)
        XML.WriteProperty(prmParent, "DtlMidashiFontSize", DtlMidashiFontSize, -1)
        XML.WriteProperty(prmParent, "DtlTextFontSize", DtlTextFontSize, -1)
        XML.WriteProperty(prmParent, "DtlHyokaFontSize", DtlHyokaFontSize, -1)
        XML.WriteProperty(prmParent, "MojiSu", MojiSu, -1)
        XML.WriteProperty(prmParent, "BlankHyoki", BlankHyoki, -1)
    End Sub

End Class
