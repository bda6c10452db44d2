''' <summary>
''' 総合的な学習の時間・外国語活動の記録の設定。Detailが欄(学習活動・観点・評価、または観点1～3と所見)。
''' Loadedの後に欄の表示を変えると欄の幅が初期値に戻る。
''' </summary>
Public Class TsutiSogoGakusyu
    Public Property Title As String
    Public Property TitleFontSIze As Single
    Public Property TitleHyoji As Boolean = True
    Public Property MidashiHyoji As Boolean
    Public Property GakkiHyoji As Boolean
    Public Property GakkiLabel As EnumTateYoko
    Public Property TenkaiHoko As EnumTateYoko
    Public Property DtlGakkiFontSize As Single = 9
    Public Property KantenType As EnumKantenType
    Public Property Loaded As Boolean = False
    Public Property Detail As New List(Of TsutiSogoGakusyuDetail)

    Public Sub New(ByVal intCount As Integer)
        For i As Integer = 1 To intCount
            Detail.Add(New TsutiSogoGakusyuDetail(Me))
        Next
    End Sub

    Public ReadOnly Property Detail1 As TsutiSogoGakusyuDetail
        Get
            Return Detail(0)
        End Get
    End Property
    Public ReadOnly Property Detail2 As TsutiSogoGakusyuDetail
        Get
            Return Detail(1)
        End Get
    End Property
    Public ReadOnly Property Detail3 As TsutiSogoGakusyuDetail
        Get
            Return Detail(2)
        End Get
    End Property
    Public ReadOnly Property Detail4 As TsutiSogoGakusyuDetail
        Get
            Return Detail(3)
        End Get
    End Property

    ''' <summary>欄名(Fieldが空ならTitle。セルのFieldと同じ)の一致する欄。無ければNothing</summary>
    Public Function FindDetai(ByVal strField As String) As TsutiSogoGakusyuDetail
        Return Detail.Find(Function(d) If(String.IsNullOrEmpty(d.Field), d.Title, d.Field) = strField)
    End Function

    ''' <summary>欄の見出しの末尾の改行を取る</summary>
    Public Sub RemoveLastLineFeed()
        For Each dtl As TsutiSogoGakusyuDetail In Detail
            If dtl.Title IsNot Nothing Then dtl.Title = dtl.Title.TrimEnd(ControlChars.Cr, ControlChars.Lf)
        Next
    End Sub

    Public Sub CopyProperty(ByVal prmDAT As TsutiSogoGakusyu)
        Title = prmDAT.Title : TitleFontSIze = prmDAT.TitleFontSIze : TitleHyoji = prmDAT.TitleHyoji
        MidashiHyoji = prmDAT.MidashiHyoji : GakkiHyoji = prmDAT.GakkiHyoji : GakkiLabel = prmDAT.GakkiLabel
        TenkaiHoko = prmDAT.TenkaiHoko : DtlGakkiFontSize = prmDAT.DtlGakkiFontSize : KantenType = prmDAT.KantenType
        For i As Integer = 0 To Detail.Count - 1
            Detail(i).CopyProperty(prmDAT.Detail(i))
        Next
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim e As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag)
        XML.WriteProperty(e, "Title", Title)
        XML.WriteProperty(e, "TitleFontSIze", TitleFontSIze)
        XML.WriteProperty(e, "TitleHyoji", TitleHyoji)
        XML.WriteProperty(e, "MidashiHyoji", MidashiHyoji)
        XML.WriteProperty(e, "GakkiHyoji", GakkiHyoji)
        XML.WriteProperty(e, "GakkiLabel", GakkiLabel)
        XML.WriteProperty(e, "TenkaiHoko", TenkaiHoko)
        XML.WriteProperty(e, "DtlGakkiFontSize", DtlGakkiFontSize)
        XML.WriteProperty(e, "KantenType", KantenType)
        For i As Integer = 0 To Detail.Count - 1
            Detail(i).WriteXML(XML, XML.WriteTag(e, "Detail", i))
        Next
    End Sub

    ''' <summary>表示する欄(lstDetail)を所見型の表にする。欄の幅はSizeEx(固定)か比率。strPropertyはページでのプロパティ名</summary>
    Public Sub SetEntity(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal strName As String, ByVal strProperty As String, ByVal lstDetail As List(Of TsutiSogoGakusyuDetail))
        TsutiGrid.SetSyoken(ENT, prmReport, strName, Title, TitleFontSIze, TitleHyoji, MidashiHyoji, GakkiHyoji, DtlGakkiFontSize, TenkaiHoko, _
                            lstDetail.Select(Function(d) If(String.IsNullOrEmpty(d.Field), d.Title, d.Field)).ToArray, _
                            lstDetail.Select(Function(d) d.Title).ToArray, lstDetail.Select(Function(d) d.DtlMidashiFontSize).ToArray, _
                            lstDetail.Select(Function(d) d.DtlTextFontSize).ToArray)
        Dim intOffset As Integer = If(GakkiHyoji, 1, 0)
        For i As Integer = 0 To lstDetail.Count - 1
            Dim intCol As Integer = i + intOffset
            Dim dtl As TsutiSogoGakusyuDetail = lstDetail(i)
            If TenkaiHoko = EnumTateYoko.Tate OrElse intCol >= ENT.Cells.Cols Then Continue For
            If dtl.SizeType = 1 Then
                ENT.Cells.SetColInfo(intCol, CInt(dtl.Size), Entity.EntityCells.EnumColType.固定幅)
            ElseIf dtl.SizeType = 2 Then
                ENT.Cells.SetColInfo(intCol, CInt(dtl.Size), Entity.EntityCells.EnumColType.パーセント_非表示振り分け)
            End If
            ENT.Cells.ColResize(intCol) = New Entity.ResizeInfo(strProperty & ".Detail" & (Detail.IndexOf(dtl) + 1).ToString & ".SizeEx", 1)
        Next
        Loaded = True
    End Sub
End Class
