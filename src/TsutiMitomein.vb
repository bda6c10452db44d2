''' <summary>
''' 認印欄の設定(表紙・生活・修了証で共通)。Detailは校長印・担任印・保護者印の3欄。
''' </summary>
Public Class TsutiMitomein
    '明細の表示が変わった
    Friend _Changed As Boolean = False
    Public Property Report As EnumReport
    Public Property GakiNenkan As EnumGakiNenkan
    Public Property GakkiHyoji As Boolean
    Public Property GakkiLabel As EnumTateYoko
    Public Property KomokuHyoji As Boolean = True
    Public Property TenkaiHoko As EnumTateYoko
    '前年度書式の項目数
    Public Property ZennenKomokuCnt As Integer
    Public Property Detail As New List(Of TsutiMitomeinDetail)

    Public Sub New()
        For Each strField As String In New String() {"校長印", "担任印", "保護者印"}
            Detail.Add(New TsutiMitomeinDetail(Me) With {.Field = strField, .Title = strField, .TitleFontSize = 9, _
                                                         .TitleTextAlign = ContentAlignment.MiddleCenter, .FieldFontSize = 9, .FieldTextAlign = ContentAlignment.MiddleCenter})
        Next
        _Changed = False
    End Sub

    ''' <summary>項目名(校長印など)の欄の表示を切り替える</summary>
    Public Sub SetVisibleFlag(ByVal strField As String, ByVal blnVisible As Boolean)
        For Each dtl As TsutiMitomeinDetail In Detail
            If dtl.Field = strField Then dtl.Hyoji = blnVisible
        Next
    End Sub

    Public Sub CopyProperty(ByVal prmDAT As TsutiMitomein, ByVal prmAll As Boolean)
        Report = prmDAT.Report : GakiNenkan = prmDAT.GakiNenkan : GakkiHyoji = prmDAT.GakkiHyoji : GakkiLabel = prmDAT.GakkiLabel
        KomokuHyoji = prmDAT.KomokuHyoji : TenkaiHoko = prmDAT.TenkaiHoko : ZennenKomokuCnt = prmDAT.ZennenKomokuCnt
        If prmAll Then CopyDetailProperty(prmDAT)
    End Sub

    Public Sub CopyDetailProperty(ByVal prmDAT As TsutiMitomein)
        For i As Integer = 0 To Detail.Count - 1
            Detail(i).CopyProperty(prmDAT.Detail(i))
        Next
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim e As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag)
        XML.WriteProperty(e, "Report", Report)
        XML.WriteProperty(e, "GakiNenkan", GakiNenkan)
        XML.WriteProperty(e, "GakkiHyoji", GakkiHyoji)
        XML.WriteProperty(e, "GakkiLabel", GakkiLabel)
        XML.WriteProperty(e, "KomokuHyoji", KomokuHyoji)
        XML.WriteProperty(e, "TenkaiHoko", TenkaiHoko)
        XML.WriteProperty(e, "ZennenKomokuCnt", ZennenKomokuCnt)
        For i As Integer = 0 To Detail.Count - 1
            Detail(i).WriteXML(XML, XML.WriteTag(e, "Detail", i))
        Next
    End Sub

    ''' <summary>
    ''' 認印の表。列は表示する欄(見出し付き)、行は学期(年間表示のとき)。展開方向が縦なら入れ替える。
    ''' 保護者印のLastNashiFlgは最終学期の欄を空けない(斜線)
    ''' </summary>
    Public Sub SetEntity(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal blnKocho As Boolean, ByVal blnTannin As Boolean, _
                         ByVal blnHogosya As Boolean, ByVal prmInitialize As Boolean)
        Dim lstDetail As New List(Of TsutiMitomeinDetail)
        For Each dtl As TsutiMitomeinDetail In Detail
            If dtl.Hyoji Then lstDetail.Add(dtl)
        Next
        Dim blnGakki As Boolean = (GakiNenkan = EnumGakiNenkan.年間表示 OrElse (GakiNenkan = EnumGakiNenkan.自動 AndAlso prmReport = EnumReport.Nenkan))
        Dim grd As New TsutiGrid
        Dim intGakkiCol As Integer = If(GakkiHyoji AndAlso blnGakki, 1, 0)
        If KomokuHyoji Then
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
            If intGakkiCol = 1 Then r.Add(New TsutiGrid.Cell(String.Empty, 9))
            For Each dtl As TsutiMitomeinDetail In lstDetail
                r.Add(New TsutiGrid.Cell(dtl.Title, dtl.TitleFontSize, Nothing, dtl.TitleTextAlign))
            Next
        End If
        Dim intCount As Integer = If(blnGakki, TsutiGrid.GakiCount, 1)
        For g As Integer = 1 To intCount
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
            If intGakkiCol = 1 Then r.Add(New TsutiGrid.Cell(GetGakiMei(g), 9))
            For Each dtl As TsutiMitomeinDetail In lstDetail
                r.Add(New TsutiGrid.Cell(String.Empty, dtl.FieldFontSize, Nothing, dtl.FieldTextAlign))
            Next
        Next
        If grd.Count > 1 AndAlso KomokuHyoji Then grd.RowHeight(0) = CInt(lstDetail.Select(Function(d) d.TitleFontSize).DefaultIfEmpty(9).Max * 3)
        grd.SetEntity(ENT, TenkaiHoko = EnumTateYoko.Tate)
        '保護者印の最終学期の欄は斜線
        For c As Integer = 0 To lstDetail.Count - 1
            If lstDetail(c).Field = "保護者印" AndAlso lstDetail(c).LastNashiFlg AndAlso blnGakki Then
                Dim intRow As Integer = grd.Count - 1, intCol As Integer = c + intGakkiCol
                Dim objCell As Entity.CellInfo = If(TenkaiHoko = EnumTateYoko.Tate, ENT.Cells.Item(intCol, intRow), ENT.Cells.Item(intRow, intCol))
                objCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
            End If
        Next
        _Changed = False
    End Sub
End Class
