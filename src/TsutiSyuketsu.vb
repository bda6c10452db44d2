''' <summary>
''' 出欠の記録の設定(表紙・生活・修了証で共通)。明細(項目の行)はページ側のSyukketsu_Detailが持つ。
''' HaniTuki/HaniGakiは学期ごとの集計範囲(0:1学期)で、保存せずInitializeHaniで作る。
''' </summary>
Public Class TsutiSyuketsu
    Public Property Title As String
    Public Property TitleFontSize As Single
    Public Property DtlGakkiFontSize As Single = 9
    Public Property MidashiHyoji As Boolean
    Public Property MonthHyoji As Boolean
    Public Property GakkiHyoji As Boolean
    Public Property TenkaiHoko As EnumTateYoko
    Public Property SyukeiType As EnumSyukeiType
    Public Property GakiNenkan As EnumGakiNenkan
    Public Property BlankHyoki As EnumBlankType = EnumBlankType.Blank
    Public Property NenkanSumHyoji As Boolean
    Public Property NenkanSumNissuHyoji As Boolean
    Public Property GakkiSumHyoji As Boolean
    Public Property GakkiSumNissuHyoji As Boolean
    '３学期制のときの学期合計の設定
    Public Property GakkiSumHyoji3 As Boolean
    Public Property GakkiSumNissuHyoji3 As Boolean
    Public Property HanniGakki3 As Integer
    Public Property BikoUmu As Boolean
    Public Property BikoTitle As String
    Public Property BikoFontSize As Single = 9
    Public Property HaniTuki As New List(Of TsutiSyuketsuHani)
    Public Property HaniGaki As New List(Of TsutiSyuketsuHani)

    ''' <summary>学期制に応じた学期合計の表示(３学期制はGakkiSumHyoji3)</summary>
    Public Property GakkiSumHyojiEx As Boolean
        Get
            Return If(G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3, GakkiSumHyoji3, GakkiSumHyoji)
        End Get
        Set(value As Boolean)
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then GakkiSumHyoji3 = value Else GakkiSumHyoji = value
        End Set
    End Property
    Public Property GakkiSumNissuHyojiEx As Boolean
        Get
            Return If(G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3, GakkiSumNissuHyoji3, GakkiSumNissuHyoji)
        End Get
        Set(value As Boolean)
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then GakkiSumNissuHyoji3 = value Else GakkiSumNissuHyoji = value
        End Set
    End Property

    Public Sub CopyProperty(ByVal prmDAT As TsutiSyuketsu, ByVal prmAll As Boolean)
        Title = prmDAT.Title : TitleFontSize = prmDAT.TitleFontSize : DtlGakkiFontSize = prmDAT.DtlGakkiFontSize
        MidashiHyoji = prmDAT.MidashiHyoji : MonthHyoji = prmDAT.MonthHyoji : GakkiHyoji = prmDAT.GakkiHyoji
        TenkaiHoko = prmDAT.TenkaiHoko : SyukeiType = prmDAT.SyukeiType : GakiNenkan = prmDAT.GakiNenkan
        BlankHyoki = prmDAT.BlankHyoki : BikoUmu = prmDAT.BikoUmu : BikoTitle = prmDAT.BikoTitle : BikoFontSize = prmDAT.BikoFontSize
        NenkanSumHyoji = prmDAT.NenkanSumHyoji : NenkanSumNissuHyoji = prmDAT.NenkanSumNissuHyoji
        GakkiSumHyoji = prmDAT.GakkiSumHyoji : GakkiSumNissuHyoji = prmDAT.GakkiSumNissuHyoji
        GakkiSumHyoji3 = prmDAT.GakkiSumHyoji3 : GakkiSumNissuHyoji3 = prmDAT.GakkiSumNissuHyoji3 : HanniGakki3 = prmDAT.HanniGakki3
        If prmAll Then
            HaniTuki = New List(Of TsutiSyuketsuHani)(prmDAT.HaniTuki)
            HaniGaki = New List(Of TsutiSyuketsuHani)(prmDAT.HaniGaki)
        End If
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim e As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag)
        For Each strName As String In New String() {"Title", "TitleFontSize", "DtlGakkiFontSize", "MidashiHyoji", "MonthHyoji", "GakkiHyoji", _
                                                    "TenkaiHoko", "SyukeiType", "GakiNenkan", "BlankHyoki", "NenkanSumHyoji", "NenkanSumNissuHyoji", _
                                                    "GakkiSumHyoji", "GakkiSumNissuHyoji", "GakkiSumHyoji3", "GakkiSumNissuHyoji3", "HanniGakki3", _
                                                    "BikoUmu", "BikoTitle", "BikoFontSize"}
            XML.WriteProperty(e, strName, CallByName(Me, strName, CallType.Get))
        Next
    End Sub

    ''' <summary>集計範囲が学期数と合わなければ既定の範囲に作り直す</summary>
    Public Sub InitializeHani()
        If HaniGaki.Count <> TsutiGrid.GakiCount OrElse HaniTuki.Count <> TsutiGrid.GakiCount Then SetHani()
    End Sub

    ''' <summary>学期制の既定の集計範囲(月は4月を1とする)を設定する</summary>
    Public Sub SetHani()
        HaniGaki.Clear()
        HaniTuki.Clear()
        Dim intTo() As Integer = If(TsutiGrid.GakiCount = 3, New Integer() {4, 9, 12}, New Integer() {6, 12})
        For i As Integer = 1 To intTo.Length
            HaniGaki.Add(New TsutiSyuketsuHani(1, i, 1, i))
            HaniTuki.Add(New TsutiSyuketsuHani(If(i = 1, 1, intTo(i - 2) + 1), intTo(i - 1), 1, i))
        Next
        If intTo.Length = 3 Then HanniGakki3 = 3
    End Sub

    ''' <summary>
    ''' 出欠の記録の表。横展開は項目が行・期間(月または学期と合計)が列、縦展開は入れ替え。
    ''' </summary>
    Public Sub SetEntity(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmDetail As List(Of TsutiSyuketsuDetail), ByVal prmInitialize As Boolean)
        InitializeHani()
        Dim grd As New TsutiGrid
        Dim lstHead As New List(Of TsutiGrid.Cell)
        Dim lstInfo As New List(Of TsutiValueInfo)
        If SyukeiType = EnumSyukeiType.Tsuki Then
            For i As Integer = 1 To 12
                '月は4月を1とする
                lstHead.Add(New TsutiGrid.Cell(((i + 2) Mod 12 + 1).ToString & "月", DtlGakkiFontSize))
                lstInfo.Add(New TsutiValueInfo(0, "出欠の記録") With {.SyukketsuType = EnumSyukeiType.Tsuki, .Month = i, .SumType = TsutiValueInfo.EnumSumType.合計でない})
            Next
            If GakkiSumHyojiEx Then
                lstHead.Add(New TsutiGrid.Cell("学期計", DtlGakkiFontSize))
                lstInfo.Add(New TsutiValueInfo(0, "出欠の記録") With {.SyukketsuType = EnumSyukeiType.Tsuki, .SumType = TsutiValueInfo.EnumSumType.範囲指定あり, .ValueObject = Me})
            End If
        Else
            For g As Integer = 1 To TsutiGrid.GakiCount
                lstHead.Add(New TsutiGrid.Cell(GetGakiMei(g), DtlGakkiFontSize))
                lstInfo.Add(New TsutiValueInfo(g, "出欠の記録") With {.SyukketsuType = EnumSyukeiType.Gakki, .SumType = TsutiValueInfo.EnumSumType.合計でない})
            Next
        End If
        If NenkanSumHyoji Then
            lstHead.Add(New TsutiGrid.Cell("合計", DtlGakkiFontSize))
            lstInfo.Add(New TsutiValueInfo(0, "出欠の記録") With {.SyukketsuType = SyukeiType, .SumType = TsutiValueInfo.EnumSumType.年間, .ValueObject = Me})
        End If
        If MidashiHyoji Then
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(CInt(DtlGakkiFontSize * 3), New TsutiGrid.Cell(Title, TitleFontSize))
            r.AddRange(lstHead)
        End If
        For Each dtl As TsutiSyuketsuDetail In prmDetail
            If Not dtl.Hyoji Then Continue For
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1, New TsutiGrid.Cell(dtl.Title, dtl.FontSize1, Nothing, dtl.TextAlign1))
            For Each vi As TsutiValueInfo In lstInfo
                r.Add(TsutiGrid.Value(New TsutiValueInfo(vi) With {.Field = dtl.Field}, dtl.FontSize2, dtl.TextAlign2))
            Next
        Next
        grd.SetEntity(ENT, TenkaiHoko = EnumTateYoko.Tate)
        ENT.Keisen = True
        ENT.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)
    End Sub

    ''' <summary>出欠備考。年間の帳票で学期を表示するときは学期ごとの行</summary>
    Public Sub SetEntityBiko(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        TsutiGrid.SetSyoken(ENT, If(GakkiHyoji, prmReport, EnumReport.Gakki), "出欠備考", BikoTitle, BikoFontSize, Not String.IsNullOrEmpty(BikoTitle), _
                            False, GakkiHyoji, DtlGakkiFontSize, TenkaiHoko, New String() {"備考"}, New String() {String.Empty}, _
                            New Single() {BikoFontSize}, New Single() {BikoFontSize})
    End Sub
End Class
