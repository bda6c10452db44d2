''' <summary>
''' 生活のようすのページの設定。図形名(生活_…)と同じ名前のメソッドがその図形を設定する。
''' SeikatsuRetsuSuは学期番号(1～3、9:年間)ごとの評価の列数(1:記号、2・3:ことば)。
''' </summary>
Public Class TsutiSeikatsu
    Inherits TsutiPageBase

    Protected Overrides ReadOnly Property PageNo As Integer
        Get
            Return EnumPage.Seikatsu
        End Get
    End Property

    Public Property SeikatsuHensyuUmu As Boolean            '学校生活のようす
    Public Property SeikatsuRetsuSu As List(Of Integer) = Enumerable.Repeat(1, 10).ToList
    Public Property SeikatsuRetsuSuSave As List(Of Integer) = Enumerable.Repeat(1, 10).ToList
    Public Property SeikatsuYosu As New TsutiSeikatsuYosu
    Public Property SogoGakusyuUmu As Boolean               '総合的な学習の時間
    Public Property SogoGakusyu As New TsutiSogoGakusyu(3)
    Public Property GaikokugoUmu As Boolean                 '外国語活動の記録
    Public Property Gaikokugo As New TsutiSogoGakusyu(4)
    Public Property TokkatsuUmu As Boolean                  '特別活動の記録(Kakari:活動の記録、Katsudo:活動のようす)
    Public Property TokkatsuUmuKakari As Boolean
    Public Property TokkatsuUmuKatsudo As Boolean
    Public Property Tokkatsu As New TsutiTokkatsu
    Public Property SogoSyokenUmu As Boolean                '総合所見
    Public Property SogoSyoken As New TsutiSogoSyoken
    Public Property KoryuSyokenUmu As Boolean               '交流級所見
    Public Property KoryuSyoken As New TsutiKoryuSyoken
    Public Property DotokuUmu As Boolean                    '道徳
    Public Property Dotoku As New TsutiSogoSyoken
    Public Property DokusyoSatsusuUmu As Boolean            '読書冊数
    Public Property DokusyoSatsusu As New TsutiDokusyoSatusu
    Public Property KateiRenrakuUmu As Boolean              '家庭からの連絡
    Public Property KateiRenraku As New TsutiKateiRenraku
    Public Property JidoGakkimeiInfoUmu As Boolean          '児童情報・学期名
    Public Property JidoInfoUmu As Boolean
    Public Property GakkimeiInfoUmu As Boolean
    Public Property JidoInfo As New TsutiJidoInfo
    Public Property GakkimeiInfo As New TsutiGakkimeiInfo

    Private Shared ReadOnly _Flags() As String = {"Report", "SeikatsuHensyuUmu", "SogoGakusyuUmu", "GaikokugoUmu", "TokkatsuUmu", "TokkatsuUmuKakari", _
        "TokkatsuUmuKatsudo", "SogoSyokenUmu", "KoryuSyokenUmu", "DotokuUmu", "DokusyoSatsusuUmu", "KateiRenrakuUmu", _
        "JidoGakkimeiInfoUmu", "JidoInfoUmu", "GakkimeiInfoUmu"}

    Public Sub CopyProperty(ByVal prmDAT As TsutiSeikatsu)
        CopyProperties(prmDAT, _Flags)
        For Each i As Integer In TsutiGakusyuYosu.TsutiYosuGaki
            SeikatsuRetsuSu(i) = prmDAT.SeikatsuRetsuSu(i)
            SeikatsuRetsuSuSave(i) = prmDAT.SeikatsuRetsuSuSave(i)
        Next
        SeikatsuYosu.CopyProperty(prmDAT.SeikatsuYosu)
        SogoGakusyu.CopyProperty(prmDAT.SogoGakusyu)
        Gaikokugo.CopyProperty(prmDAT.Gaikokugo)
        CopyTokkatsu(prmDAT)
        SogoSyoken.CopyProperty(prmDAT.SogoSyoken)
        KoryuSyoken.CopyProperty(prmDAT.KoryuSyoken)
        Dotoku.CopyProperty(prmDAT.Dotoku)
        DokusyoSatsusu.CopyProperty(prmDAT.DokusyoSatsusu)
        KateiRenraku.CopyProperty(prmDAT.KateiRenraku)
        JidoInfo.CopyProperty(prmDAT.JidoInfo)
        GakkimeiInfo.CopyProperty(prmDAT.GakkimeiInfo)
        CopySyukketsu(prmDAT)
        CopyMitomein(prmDAT)
    End Sub

    Private Sub CopyTokkatsu(ByVal prmDAT As TsutiSeikatsu)
        CopyProperties(prmDAT, "TokkatsuUmu", "TokkatsuUmuKakari", "TokkatsuUmuKatsudo")
        Tokkatsu.CopyProperty(prmDAT.Tokkatsu)
        Tokkatsu.HyokaHyoji = prmDAT.Tokkatsu.HyokaHyoji
        Tokkatsu.NaiyoHyoji = prmDAT.Tokkatsu.NaiyoHyoji
        Tokkatsu.NaiyoTextAlign = prmDAT.Tokkatsu.NaiyoTextAlign
        CopyTokkatsuDetail(prmDAT.Tokkatsu.Detail)
    End Sub

    ''' <summary>特別活動の明細をコピーする</summary>
    Public Sub CopyTokkatsuDetail(ByVal prmDetail As List(Of TsutiTokkatsuDetail))
        For i As Integer = 0 To Math.Min(Tokkatsu.Detail.Count, prmDetail.Count) - 1
            Tokkatsu.Detail(i).CopyProperty(prmDetail(i))
        Next
    End Sub

    ''' <summary>図形名の属する設定だけコピーする</summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiSeikatsu, ByVal prmName As String)
        Select Case prmName
            Case "生活_学校生活のようす"
                SeikatsuHensyuUmu = prmDAT.SeikatsuHensyuUmu : SeikatsuYosu.CopyProperty(prmDAT.SeikatsuYosu)
            Case "生活_総合的な学習の時間"
                SogoGakusyuUmu = prmDAT.SogoGakusyuUmu : SogoGakusyu.CopyProperty(prmDAT.SogoGakusyu)
            Case "生活_外国語活動の記録"
                GaikokugoUmu = prmDAT.GaikokugoUmu : Gaikokugo.CopyProperty(prmDAT.Gaikokugo)
            Case "生活_特別活動の記録", "生活_活動のようす"
                CopyTokkatsu(prmDAT)
            Case "生活_総合所見"
                SogoSyokenUmu = prmDAT.SogoSyokenUmu : SogoSyoken.CopyProperty(prmDAT.SogoSyoken)
            Case "生活_交流級所見"
                KoryuSyokenUmu = prmDAT.KoryuSyokenUmu : KoryuSyoken.CopyProperty(prmDAT.KoryuSyoken)
            Case "生活_道徳"
                DotokuUmu = prmDAT.DotokuUmu : Dotoku.CopyProperty(prmDAT.Dotoku)
            Case "生活_読書冊数"
                DokusyoSatsusuUmu = prmDAT.DokusyoSatsusuUmu : DokusyoSatsusu.CopyProperty(prmDAT.DokusyoSatsusu)
            Case "生活_家庭からの連絡"
                KateiRenrakuUmu = prmDAT.KateiRenrakuUmu : KateiRenraku.CopyProperty(prmDAT.KateiRenraku)
            Case "生活_出欠の記録", "生活_出欠備考"
                CopySyukketsu(prmDAT)
            Case "生活_認印"
                CopyMitomein(prmDAT)
        End Select
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As XmlElement)
        Dim e As XmlElement = XML.WriteTag(prmParent, "SEIKATSU")
        WriteProperties(XML, e, _Flags)
        For Each i As Integer In TsutiGakusyuYosu.TsutiYosuGaki
            XML.WriteProperty(e, "SeikatsuRetsuSu", SeikatsuRetsuSu(i), i)
            XML.WriteProperty(e, "SeikatsuRetsuSuSave", SeikatsuRetsuSuSave(i), i)
        Next
        SeikatsuYosu.WriteXML(XML, e, "SeikatsuYosu")
        SogoGakusyu.WriteXML(XML, e, "SogoGakusyu")
        Gaikokugo.WriteXML(XML, e, "Gaikokugo")
        Tokkatsu.WriteXML(XML, e, "Tokkatsu")
        SogoSyoken.WriteXML(XML, e, "SogoSyoken")
        KoryuSyoken.WriteXML(XML, e, "KoryuSyoken")
        Dotoku.WriteXML(XML, e, "Dotoku")
        DokusyoSatsusu.WriteXML(XML, e, "DokusyoSatsusu")
        KateiRenraku.WriteXML(XML, e, "KateiRenraku")
        JidoInfo.WriteXML(XML, e, "JidoInfo")
        GakkimeiInfo.WriteXML(XML, e, "GakkimeiInfo")
        WriteSyukketsu(XML, e)
        WriteMitomein(XML, e)
    End Sub

#Region "図形"
    ''' <summary>
    ''' 学校生活のようすの表。行は生活の項目の表示するもの、列は観点・項目と学期ごとの評価。
    ''' </summary>
    Public Sub 生活_学校生活のようす(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Dim hdr As TsutiSeikatuHeaderKihon = SeikatsuYosu.HeaderKihon
        Dim dtl As TsutiSeikatuDetailKihon = SeikatsuYosu.DetailKihon
        Dim lstCol As New List(Of Tuple(Of String, Integer, String, Integer))
        If hdr.KantenUmu Then lstCol.Add(Tuple.Create("観点", 0, hdr.Kanten, hdr.HdrWidth_Kanten))
        If hdr.KomokuUmu Then lstCol.Add(Tuple.Create("項目", 0, hdr.Komoku, hdr.HdrWidth_Naiyo))
        Dim lstGaki As New List(Of Integer)
        If prmReport = EnumReport.Gakki Then lstGaki.Add(0) Else lstGaki.AddRange(Enumerable.Range(1, TsutiGrid.GakiCount))
        If prmReport <> EnumReport.Gakki AndAlso hdr.NenkanHyokaFlg Then lstGaki.Add(9)
        If hdr.HyokaUmu Then
            For Each g As Integer In lstGaki
                Dim gi As Integer = If(g = 0, G_Gaki, g)
                Dim intRetsu As Integer = Math.Min(SeikatsuRetsuSu(gi), 3)
                Dim strFields() As String = TsutiGakusyu.HyokaFields(intRetsu, SeikatsuYosu.DetailGakki(gi).Retsu2Type)
                Dim strMei As String = If(g = 0, GetGakiMei(G_Gaki), If(String.IsNullOrEmpty(SeikatsuYosu.DetailGakki(gi).GakkiMei), GetGakiMei(g), SeikatsuYosu.DetailGakki(gi).GakkiMei))
                For k As Integer = 0 To strFields.Length - 1
                    lstCol.Add(Tuple.Create(strFields(k), g, If(strFields.Length = 1, strMei, strMei & " " & SeikatsuYosu.DetailGakki(gi).HyokaText(3 - k)), _
                                            If(strFields.Length = 1, hdr.HdrWidth_Hyoka1, hdr.HdrWidth_Hyoka3)))
                Next
            Next
        End If
        Dim grd As New TsutiGrid
        If hdr.TitleUmu Then grd.AddRow(CInt(hdr.TitleFontSize * 3), New TsutiGrid.Cell(hdr.Title, hdr.TitleFontSize, Nothing, ContentAlignment.MiddleLeft, lstCol.Count))
        If hdr.MidashiUmu Then grd.AddRow(If(hdr.HdrHeight_Midashi > 0, hdr.HdrHeight_Midashi, -1), lstCol.Select(Function(c) New TsutiGrid.Cell(c.Item3, If(c.Item2 = 0 AndAlso c.Item1 = "観点", hdr.KantenFontSize, If(c.Item1 = "項目", hdr.KomokuFontSize, hdr.HyokaFontSize)))).ToArray)
        For Each c As Tuple(Of String, Integer, String, Integer) In lstCol
            grd.ColWidth.Add(If(c.Item4 > 0, c.Item4, -1))
        Next
        If L_SEIKATSU_YOSU IsNot Nothing Then
            For Each row As ComTeacher.TC_SEIKATSU_YOSU_SAVE In L_SEIKATSU_YOSU.FindListEx(Nen, If(prmReport = EnumReport.Gakki, G_Gaki, 1))
                If row.HyojiFlg <> 1 Then Continue For
                Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
                For Each c As Tuple(Of String, Integer, String, Integer) In lstCol
                    Dim vi As New TsutiValueInfo(c.Item2, "学校生活のようす") With {.Field = c.Item1, .RenNo = row.RenNo}
                    Select Case c.Item1
                        Case "観点"
                            r.Add(TsutiGrid.Value(vi, dtl.KantenFontSize, dtl.KantenTextAlign))
                            r(r.Count - 1).Kinto = dtl.KantenKintoWarituke
                        Case "項目" : r.Add(TsutiGrid.Value(vi, If(row.FontSize > 0, row.FontSize, dtl.KomokuFontSize), dtl.KomokuTextAlign))
                        Case Else : r.Add(TsutiGrid.Value(vi, dtl.HyokaFontSize, dtl.HyokaTextAlign))
                    End Select
                Next
            Next
        End If
        grd.SetEntity(ENT)
        SetItem(ENT, SeikatsuHensyuUmu, "生活1", "SeikatsuHensyuUmu")
    End Sub
    Public Sub 生活_総合的な学習の時間(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SogoGakusyu.SetEntity(ENT, prmReport, "総合的な学習の時間", "SogoGakusyu", SogoGakusyu.Detail.Where(Function(d) d.Hyoji).ToList)
        SetItem(ENT, SogoGakusyuUmu, "生活2", "SogoGakusyuUmu")
    End Sub
    Public Sub 生活_外国語活動の記録(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Dim lst As List(Of TsutiSogoGakusyuDetail) = If(Gaikokugo.KantenType = EnumKantenType.Syoken, New List(Of TsutiSogoGakusyuDetail) From {Gaikokugo.Detail4}, _
                                                         Gaikokugo.Detail.Take(3).Where(Function(d) d.Hyoji).ToList)
        Gaikokugo.SetEntity(ENT, prmReport, "外国語活動の記録", "Gaikokugo", lst)
        SetItem(ENT, GaikokugoUmu, "生活3", "GaikokugoUmu")
    End Sub
    Public Sub 生活_特別活動の記録(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Tokkatsu.特別活動の記録(ENT, prmReport, prmInitialize)
        SetItem(ENT, TokkatsuUmu AndAlso TokkatsuUmuKakari, "生活4", "TokkatsuUmu")
    End Sub
    Public Sub 生活_活動のようす(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        With Tokkatsu
            TsutiGrid.SetSyoken(ENT, prmReport, "特別活動の記録", .Title, .TitleFontSize, .TitleHyoji AndAlso Not TokkatsuUmuKakari, .MidashiHyoji, .GakkiHyoji, _
                                .DtlGakkiFontSize, .TenkaiHoko, {"活動のようす"}, {.Detail4.Title}, {.Detail4.DtlMidashiFontSize}, {.Detail4.DtlTextFontSize})
        End With
        SetItem(ENT, TokkatsuUmu AndAlso TokkatsuUmuKatsudo, "生活4", "TokkatsuUmuKatsudo")
    End Sub
    Private Shared Sub SetSyoken(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal strName As String, ByVal objSyoken As Object)
        With objSyoken
            TsutiGrid.SetSyoken(ENT, prmReport, strName, .Title, .TitleFontSize, .TitleHyoji, .MidashiHyoji, .GakkiHyoji, .DtlGakkiFontSize, .TenkaiHoko, _
                                {String.Empty}, {.Midashi}, {CSng(.DtlMidashiFontSize)}, {CSng(.DtlTextFontSize)})
        End With
    End Sub
    Public Sub 生活_総合所見(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetSyoken(ENT, prmReport, "総合所見", SogoSyoken)
        SetItem(ENT, SogoSyokenUmu, "生活5", "SogoSyokenUmu")
    End Sub
    Public Sub 生活_交流級所見(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetSyoken(ENT, prmReport, "交流級所見", KoryuSyoken)
        SetItem(ENT, KoryuSyokenUmu, "生活11", "KoryuSyokenUmu")
    End Sub
    Public Sub 生活_道徳(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetSyoken(ENT, prmReport, "道徳", Dotoku)
        SetItem(ENT, DotokuUmu, "生活12", "DotokuUmu")
    End Sub
    ''' <summary>読書冊数。学期ごとの行と合計(当該学期までの合計、または年間)</summary>
    Public Sub 生活_読書冊数(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        With DokusyoSatsusu
            Dim grd As New TsutiGrid
            If .TitleHyoji Then grd.AddRow(CInt(.TitleFontSize * 3), New TsutiGrid.Cell(.Title, .TitleFontSize, Nothing, ContentAlignment.MiddleLeft))
            For g As Integer = 1 To TsutiGrid.GakiCount
                grd.AddRow(-1, TsutiGrid.Value(New TsutiValueInfo(g, "読書冊数") With {.Field = F_読書冊数_学期名}, .FontSize, ContentAlignment.MiddleRight))
            Next
            If .SumHyoji Then
                Dim enmSum As TsutiValueInfo.EnumSumType = If(.GakkiNowFlg, TsutiValueInfo.EnumSumType.該当学期まで, TsutiValueInfo.EnumSumType.年間)
                grd.AddRow(-1, TsutiGrid.Value(New TsutiValueInfo(0, "読書冊数") With {.Field = F_読書冊数_学期名, .SumType = enmSum}, .FontSize, ContentAlignment.MiddleRight))
            End If
            grd.SetEntity(ENT)
            If .ColumnWidth > 0 Then ENT.Cells.ColWidth(0) = .ColumnWidth
            ENT.Cells.ColResize(0) = New Entity.ResizeInfo("DokusyoSatsusu.ResizeInfo", 1)
        End With
        SetItem(ENT, DokusyoSatsusuUmu, "生活9", "DokusyoSatsusuUmu")
    End Sub
    ''' <summary>家庭からの連絡。学期ごとの表示(学期の帳票で自動を含む)では最終学期に表示しない</summary>
    Public Sub 生活_家庭からの連絡(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        KateiRenraku.SetEntity(ENT, prmReport, prmInitialize)
        SetItem(ENT, KateiRenrakuUmu, "生活6", "KateiRenrakuUmu")
        If (prmReport = EnumReport.Gakki AndAlso KateiRenraku.GakiNenkan = EnumGakiNenkan.自動) OrElse KateiRenraku.GakiNenkan = EnumGakiNenkan.学期表示 Then
            If G_Gaki = TsutiGrid.GakiCount Then ENT.Visible = False
        End If
    End Sub
    Public Sub 生活_出欠の記録(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetSyukketsu(ENT, prmReport, "生活7", prmInitialize)
    End Sub
    Public Sub 生活_出欠備考(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetSyukketsuBiko(ENT, prmReport, "生活7", prmInitialize)
    End Sub
    Public Sub 生活_認印(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetMitomein(ENT, "生活8", prmInitialize)
    End Sub
    Public Sub 生活_児童情報(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetJidoInfo(ENT, JidoInfo, JidoInfoUmu AndAlso JidoGakkimeiInfoUmu, "生活10", prmInitialize)
    End Sub
    Public Sub 生活_学期名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetGakkimei(ENT, GakkimeiInfo, GakkimeiInfoUmu AndAlso JidoGakkimeiInfoUmu, "生活10", prmInitialize)
    End Sub
#End Region
End Class
