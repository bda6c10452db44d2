''' <summary>
''' 学習のようすのページの設定。図形名(学習_…)と同じ名前のメソッドがその図形を設定する。
''' GakusyuRetsuSuは学期番号(1～3、9:年間)ごとの評価の列数(1:記号、2～5:ことば)。
''' </summary>
Public Class TsutiGakusyu
    Inherits TsutiPageBase

    Protected Overrides ReadOnly Property PageNo As Integer
        Get
            Return EnumPage.Gakusyu
        End Get
    End Property

    Public Property GakusyuHensyuUmu As Boolean             '学習のようす
    Public Property GakusyuHyokaUmu As Boolean
    Public Property GakusyuHyoteiUmu As Boolean
    Public Property GakusyuRetsuSu As List(Of Integer) = Enumerable.Repeat(1, 10).ToList
    Public Property GakusyuRetsuSuSave As List(Of Integer) = Enumerable.Repeat(1, 10).ToList
    Public Property GakusyuYosu As New TsutiGakusyuYosu
    Public Property TokuGakuHensyuUmu As Boolean            '学習のようす(所見評価)
    Public Property TokuGakuYosu As New TsutiTokuGakuYosu
    Public Property GakusyuSyokenUmu As Boolean             '学習所見(SyokenType 0:学習所見 1:外国語活動の記録)
    Public Property SyokenType As Integer
    Public Property GakusyuSyoken As New TsutiGakusyuSyoken
    Public Property Gaikokugo As New TsutiSogoGakusyu(4)
    Public Property JidoGakkimeiInfoUmu As Boolean          '児童情報・学期名
    Public Property JidoInfoUmu As Boolean
    Public Property GakkimeiInfoUmu As Boolean
    Public Property JidoInfo As New TsutiJidoInfo
    Public Property GakkimeiInfo As New TsutiGakkimeiInfo

    Private Shared ReadOnly _Flags() As String = {"Report", "GakusyuHensyuUmu", "GakusyuHyokaUmu", "GakusyuHyoteiUmu", "TokuGakuHensyuUmu", _
        "GakusyuSyokenUmu", "SyokenType", "JidoGakkimeiInfoUmu", "JidoInfoUmu", "GakkimeiInfoUmu"}

    Public Sub CopyProperty(ByVal prmDAT As TsutiGakusyu)
        CopyProperties(prmDAT, _Flags)
        For Each i As Integer In TsutiGakusyuYosu.TsutiYosuGaki
            GakusyuRetsuSu(i) = prmDAT.GakusyuRetsuSu(i)
            GakusyuRetsuSuSave(i) = prmDAT.GakusyuRetsuSuSave(i)
        Next
        GakusyuYosu.CopyProperty(prmDAT.GakusyuYosu)
        TokuGakuYosu.CopyProperty(prmDAT.TokuGakuYosu)
        GakusyuSyoken.CopyProperty(prmDAT.GakusyuSyoken)
        Gaikokugo.CopyProperty(prmDAT.Gaikokugo)
        JidoInfo.CopyProperty(prmDAT.JidoInfo)
        GakkimeiInfo.CopyProperty(prmDAT.GakkimeiInfo)
    End Sub

    ''' <summary>図形名の属する設定だけコピーする</summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiGakusyu, ByVal prmName As String)
        Select Case prmName
            Case "学習_学習のようす", "学習_学習のようすタイトル", "学習_学習のようす評価", "学習_学習のようす評定"
                CopyProperties(prmDAT, "GakusyuHensyuUmu", "GakusyuHyokaUmu", "GakusyuHyoteiUmu")
                GakusyuYosu.CopyProperty(prmDAT.GakusyuYosu)
            Case "学習_学習のようす所見評価", "学習_学習のようす所見評価タイトル"
                TokuGakuHensyuUmu = prmDAT.TokuGakuHensyuUmu : TokuGakuYosu.CopyProperty(prmDAT.TokuGakuYosu)
            Case "学習_学習所見"
                CopyProperties(prmDAT, "GakusyuSyokenUmu", "SyokenType")
                GakusyuSyoken.CopyProperty(prmDAT.GakusyuSyoken) : Gaikokugo.CopyProperty(prmDAT.Gaikokugo)
        End Select
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As XmlElement)
        Dim e As XmlElement = XML.WriteTag(prmParent, "GAKUSYU")
        WriteProperties(XML, e, _Flags)
        For Each i As Integer In TsutiGakusyuYosu.TsutiYosuGaki
            XML.WriteProperty(e, "GakusyuRetsuSu", GakusyuRetsuSu(i), i)
            XML.WriteProperty(e, "GakusyuRetsuSuSave", GakusyuRetsuSuSave(i), i)
        Next
        GakusyuYosu.WriteXML(XML, e, "GakusyuYosu")
        TokuGakuYosu.WriteXML(XML, e, "TokuGakuYosu")
        GakusyuSyoken.WriteXML(XML, e, "GakusyuSyoken")
        Gaikokugo.WriteXML(XML, e, "Gaikokugo")
        JidoInfo.WriteXML(XML, e, "JidoInfo")
        GakkimeiInfo.WriteXML(XML, e, "GakkimeiInfo")
    End Sub

#Region "図形"
    ''' <summary>評価の列の欄名(列数と２列の組み合わせから)</summary>
    Public Shared Function HyokaFields(ByVal intRetsuSu As Integer, ByVal enm2Retsu As Enum2RetsuType) As String()
        Select Case intRetsuSu
            Case Is <= 1 : Return {"評価"}
            Case 2 : Return If(enm2Retsu = Enum2RetsuType.AB_C, {"評価AB", "評価C"}, {"評価A", "評価BC"})
            Case Else : Return {"評価A", "評価B", "評価C", "評価D", "評価E"}.Take(Math.Min(intRetsuSu, 5)).ToArray
        End Select
    End Function

    ''' <summary>表示する学期(学期の帳票は表示中の学期0、年間は各学期と年間評価9)</summary>
    Private Function GakiList(ByVal prmReport As EnumReport, ByVal blnNenkan As Boolean) As List(Of Integer)
        Dim lst As New List(Of Integer)
        If prmReport = EnumReport.Gakki Then
            lst.Add(0)
        Else
            lst.AddRange(Enumerable.Range(1, TsutiGrid.GakiCount))
            If blnNenkan Then lst.Add(9)
        End If
        Return lst
    End Function

    ''' <summary>
    ''' 学習のようすの表。行は教科・観点(学習の項目の表示するもの)、列は教科名・観点・項目と学期ごとの評価・評定。
    ''' 教科名と評定は教科ごとに結合する。
    ''' </summary>
    Private Sub SetGakusyuYosu(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal blnKihon As Boolean, ByVal blnHyoka As Boolean, ByVal blnHyotei As Boolean)
        Dim hdr As TsutiGakusyuHeaderKihon = GakusyuYosu.HeaderKihon
        Dim dtl As TsutiGakusyuDetailKihon = GakusyuYosu.DetailKihon
        Dim grd As New TsutiGrid
        Dim rowGaki As List(Of TsutiGrid.Cell) = Nothing, rowMidashi As List(Of TsutiGrid.Cell) = Nothing
        If hdr.MidashiUmu Then
            rowGaki = grd.AddRow(If(hdr.HdrHeight_Gakki > 0, hdr.HdrHeight_Gakki, -1))
            rowMidashi = grd.AddRow(If(hdr.HdrHeight_Midashi > 0, hdr.HdrHeight_Midashi, -1))
        End If
        '列の定義(欄名, 学期, 見出し, 幅)
        Dim lstCol As New List(Of Tuple(Of String, Integer, String, Integer))
        If blnKihon Then
            If hdr.SubjectNameUmu Then lstCol.Add(Tuple.Create("教科名", 0, hdr.SubjectName, hdr.HdrWidth_Subject))
            If hdr.KantenUmu Then lstCol.Add(Tuple.Create("観点", 0, hdr.Kanten, hdr.HdrWidth_Kanten))
            If hdr.KomokuUmu Then lstCol.Add(Tuple.Create("項目", 0, hdr.Komoku, hdr.HdrWidth_Naiyo))
        End If
        Dim intKihon As Integer = lstCol.Count
        For Each g As Integer In GakiList(prmReport, hdr.NenkanHyokaFlg)
            Dim gi As Integer = If(g = 0, G_Gaki, g)
            Dim objGaki As TsutiGakusyuDetailGaki = GakusyuYosu.DetailGakki(gi)
            Dim intStart As Integer = lstCol.Count
            If blnHyoka Then
                Dim strFields() As String = HyokaFields(GakusyuRetsuSu(gi), objGaki.Retsu2Type)
                For k As Integer = 0 To strFields.Length - 1
                    lstCol.Add(Tuple.Create(strFields(k), g, If(strFields.Length = 1, hdr.Hyoka, objGaki.HyokaText(5 - k)), hdr.HdrWidth_Hyoka))
                Next
            End If
            If blnHyotei Then lstCol.Add(Tuple.Create("評定", g, hdr.Hyotei, hdr.HdrWidth_Hyoka))
            If rowGaki IsNot Nothing AndAlso lstCol.Count > intStart Then
                Dim strMei As String = If(g = 0, GetGakiMei(G_Gaki), If(String.IsNullOrEmpty(objGaki.GakkiMei), GetGakiMei(g), objGaki.GakkiMei))
                rowGaki.Add(New TsutiGrid.Cell(strMei, hdr.GakkiFontSize, Nothing, ContentAlignment.MiddleCenter, lstCol.Count - intStart))
                rowGaki.AddRange(Enumerable.Repeat(Of TsutiGrid.Cell)(Nothing, lstCol.Count - intStart - 1))
            End If
        Next
        If rowGaki IsNot Nothing Then
            For i As Integer = 0 To lstCol.Count - 1
                If i < intKihon Then rowGaki.Insert(i, New TsutiGrid.Cell(lstCol(i).Item3, hdr.SubjectNameFontSize))
                rowMidashi.Add(If(i < intKihon, Nothing, New TsutiGrid.Cell(lstCol(i).Item3, hdr.HyokaFontSize)))
            Next
        End If
        For Each c As Tuple(Of String, Integer, String, Integer) In lstCol
            grd.ColWidth.Add(If(c.Item4 > 0, c.Item4, -1))
        Next
        If G_GAKUSYU_YOSU IsNot Nothing Then
            For Each row As ComTeacher.TC_GAKUSYU_YOSU_SAVE In G_GAKUSYU_YOSU.FindListEx(Nen, If(prmReport = EnumReport.Gakki, G_Gaki, 1))
                If row.HyojiFlg <> 1 Then Continue For
                Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
                For Each c As Tuple(Of String, Integer, String, Integer) In lstCol
                    Dim vi As New TsutiValueInfo(c.Item2, "学習のようす") With {.Field = c.Item1, .SubjectCd = row.SubjectCd, .KantenCd = row.KantenCd}
                    Select Case c.Item1
                        Case "教科名" : r.Add(TsutiGrid.Value(vi, dtl.SubjectNameFontSize, dtl.SubjectNameTextAlign))
                        Case "観点"
                            r.Add(TsutiGrid.Value(vi, dtl.KantenFontSize, dtl.KantenTextAlign))
                            r(r.Count - 1).Kinto = dtl.KantenKintoWarituke
                        Case "項目" : r.Add(TsutiGrid.Value(vi, If(row.FontSize > 0, row.FontSize, dtl.KomokuFontSize), dtl.KomokuTextAlign))
                        Case "評定" : r.Add(TsutiGrid.Value(vi, dtl.HyoteiFontSize, dtl.HyoteiTextAlign))
                        Case Else : r.Add(TsutiGrid.Value(vi, dtl.HyokaFontSize, dtl.HyokaTextAlign))
                    End Select
                Next
            Next
        End If
        grd.SetEntity(ENT)
        '教科名と評定は教科ごとに結合
        Dim lstMerge As New List(Of Integer)
        For i As Integer = 0 To lstCol.Count - 1
            If lstCol(i).Item1 = "教科名" OrElse lstCol(i).Item1 = "評定" Then lstMerge.Add(i)
        Next
        If lstCol.Count > 0 AndAlso lstMerge.Count > 0 Then ENT.Cells.CellMergeRow(0, lstMerge.ToArray)
        If rowGaki IsNot Nothing Then
            For i As Integer = 0 To intKihon - 1
                ENT.Cells.Item(0, i).RowSpan = 2
            Next
        End If
    End Sub

    Public Sub 学習_学習のようすタイトル(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Dim hdr As TsutiGakusyuHeaderKihon = GakusyuYosu.HeaderKihon
        TsutiGrid.SetLabel(ENT, hdr.TitleFontSize, hdr.Title, Nothing, hdr.TitleTextAlign)
        SetItem(ENT, GakusyuHensyuUmu AndAlso hdr.TitleUmu, "学習1", "GakusyuHensyuUmu")
    End Sub
    Public Sub 学習_学習のようす(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetGakusyuYosu(ENT, prmReport, True, GakusyuHyokaUmu, GakusyuHyoteiUmu)
        SetItem(ENT, GakusyuHensyuUmu, "学習1", "GakusyuHensyuUmu")
    End Sub
    Public Sub 学習_学習のようす評価(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetGakusyuYosu(ENT, prmReport, False, True, False)
        SetItem(ENT, GakusyuHensyuUmu AndAlso GakusyuHyokaUmu, "学習2", "GakusyuHyokaUmu")
    End Sub
    Public Sub 学習_学習のようす評定(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetGakusyuYosu(ENT, prmReport, False, False, True)
        SetItem(ENT, GakusyuHensyuUmu AndAlso GakusyuHyoteiUmu, "学習4", "GakusyuHyoteiUmu")
    End Sub
    Public Sub 学習_学習のようす所見評価タイトル(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Dim hdr As TsutiTokuGakuHeaderKihon = TokuGakuYosu.HeaderKihon
        TsutiGrid.SetLabel(ENT, hdr.TitleFontSize, hdr.Title, Nothing, hdr.TitleTextAlign)
        SetItem(ENT, TokuGakuHensyuUmu AndAlso hdr.TitleUmu, "学習8", "TokuGakuHensyuUmu")
    End Sub
    ''' <summary>教科別の所見(評価項目・評価内容)の表。行は表示する教科</summary>
    Public Sub 学習_学習のようす所見評価(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Dim hdr As TsutiTokuGakuHeaderKihon = TokuGakuYosu.HeaderKihon
        Dim dtl As TsutiTokuGakuDetailKihon = TokuGakuYosu.DetailKihon
        Dim lstCol As New List(Of Tuple(Of String, String, Single, Integer))
        If hdr.SubjectNameUmu Then lstCol.Add(Tuple.Create("教科名", hdr.SubjectName, hdr.SubjectNameFontSize, hdr.HdrWidth_Subject))
        If hdr.KomokuUmu Then lstCol.Add(Tuple.Create("項目", hdr.Komoku, hdr.KomokuFontSize, hdr.HdrWidth_Naiyo))
        If hdr.HyokaUmu Then lstCol.Add(Tuple.Create("評価", hdr.Hyoka, hdr.HyokaFontSize, hdr.HdrWidth_Hyoka))
        Dim grd As New TsutiGrid
        If hdr.MidashiUmu Then grd.AddRow(If(hdr.HdrHeight_Midashi > 0, hdr.HdrHeight_Midashi, -1), lstCol.Select(Function(c) New TsutiGrid.Cell(c.Item2, c.Item3)).ToArray)
        For Each c As Tuple(Of String, String, Single, Integer) In lstCol
            grd.ColWidth.Add(If(c.Item4 > 0, c.Item4, -1))
        Next
        If L_TOKUGAKU_YOSU IsNot Nothing Then
            For Each row As ComTeacher.TC_TOKUGAKU_YOSU_SAVE In L_TOKUGAKU_YOSU.FindListEx(Nen, If(prmReport = EnumReport.Gakki, G_Gaki, 1))
                If row.HyojiFlg <> 1 Then Continue For
                Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
                For Each c As Tuple(Of String, String, Single, Integer) In lstCol
                    Dim vi As New TsutiValueInfo(0, "教科別所見", c.Item1 <> "教科名") With {.Field = c.Item1, .SubjectCd = row.SubjectCd}
                    Select Case c.Item1
                        Case "教科名" : r.Add(TsutiGrid.Value(vi, dtl.SubjectNameFontSize, dtl.SubjectNameTextAlign))
                        Case "項目" : r.Add(TsutiGrid.Value(vi, If(row.KomokuFontSize > 0, row.KomokuFontSize, dtl.KomokuFontSize), dtl.KomokuTextAlign))
                        Case Else : r.Add(TsutiGrid.Value(vi, If(row.HyokaFontSize > 0, row.HyokaFontSize, dtl.HyokaFontSize), dtl.HyokaTextAlign))
                    End Select
                Next
            Next
        End If
        grd.SetEntity(ENT)
        SetItem(ENT, TokuGakuHensyuUmu, "学習8", "TokuGakuHensyuUmu")
    End Sub
    ''' <summary>学習所見、または外国語活動の記録(SyokenType=1)</summary>
    Public Sub 学習_学習所見(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        If SyokenType = 1 Then
            Dim lst As List(Of TsutiSogoGakusyuDetail) = If(Gaikokugo.KantenType = EnumKantenType.Syoken, New List(Of TsutiSogoGakusyuDetail) From {Gaikokugo.Detail4}, _
                                                             Gaikokugo.Detail.Take(3).Where(Function(d) d.Hyoji).ToList)
            Gaikokugo.SetEntity(ENT, prmReport, "外国語活動の記録", "Gaikokugo", lst)
        Else
            With GakusyuSyoken
                TsutiGrid.SetSyoken(ENT, prmReport, "学習所見", .TitleGak, .TitleGakFontSize, .TitleHyoji, .MidashiHyoji, .GakkiHyoji, .DtlGakkiFontSize, .TenkaiHoko, _
                                    {String.Empty}, {.Title}, {.DtlMidashiFontSize}, {.DtlTextFontSize})
            End With
        End If
        SetItem(ENT, GakusyuSyokenUmu, "学習5", "GakusyuSyokenUmu")
    End Sub
    Public Sub 学習_児童情報(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetJidoInfo(ENT, JidoInfo, JidoInfoUmu AndAlso JidoGakkimeiInfoUmu, "学習7", prmInitialize)
    End Sub
    Public Sub 学習_学期名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetGakkimei(ENT, GakkimeiInfo, GakkimeiInfoUmu AndAlso JidoGakkimeiInfoUmu, "学習7", prmInitialize)
    End Sub
#End Region
End Class
