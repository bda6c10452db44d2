''' <summary>
''' 表紙の設定。図形名(表紙_…)と同じ名前のメソッドがその図形を設定する。
''' </summary>
Public Class TsutiHyoshi
    Inherits TsutiPageBase

    Protected Overrides ReadOnly Property PageNo As Integer
        Get
            Return EnumPage.Hyoshi
        End Get
    End Property

    Public Property Pattern As EnumPattern
    Public Property AyumiUmu As Boolean                     '通知表名
    Public Property Ayumi As New TsutiAyumi
    Public Property NendoUmu As Boolean                     '年度
    Public Property Nendo As New TsutiNendoGako
    Public Property GakoUmu As Boolean                      '学校名
    Public Property Gako As New TsutiNendoGako
    Public Property KyoikuTargetUmu As Boolean              '学校教育目標
    Public Property KyoikuTarget As New TsutiMokuhyo
    Public Property YearTargetUmu As Boolean                '学年目標
    Public Property YearTarget As New TsutiMokuhyo
    Public Property GakunenKumiUmu As Boolean               '学年・組
    Public Property GakunenUmu As Boolean
    Public Property KumiUmu As Boolean
    Public Property GakunenKumi As New TsutiNenKumi
    Public Property SyussekiNoUmu As Boolean                '出席番号
    Public Property SyussekiNo As New TsuhiLabel
    Public Property JidoUmu As Boolean                      '児童名
    Public Property Jido As New TsuhiLabel
    Public Property JidoColumnWidth As Single
    Public Property JidoFuriganaUmu As Boolean              '児童ふりがな
    Public Property JidoFurigana As New TsuhiLabel
    Public Property JidoFuriganaColumnWidth As Single
    Public Property TanninUmu As Boolean                    '担任名
    Public Property Tannin As New TsuhiLabel
    Public Property KochoUmu As Boolean                     '校長名
    Public Property Kocho As New TsuhiLabel
    Public Property Image1Umu As Boolean                    '画像
    Public Property Image2Umu As Boolean
    Public Property Image As New TsutiImage

    Private Shared ReadOnly _Flags() As String = {"Report", "Pattern", "AyumiUmu", "NendoUmu", "GakoUmu", "KyoikuTargetUmu", "YearTargetUmu", _
        "GakunenKumiUmu", "GakunenUmu", "KumiUmu", "SyussekiNoUmu", "JidoUmu", "JidoColumnWidth", "JidoFuriganaUmu", _
        "JidoFuriganaColumnWidth", "TanninUmu", "KochoUmu", "Image1Umu", "Image2Umu"}

    ''' <summary>prmAllがFalseなら画像はコピーしない</summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiHyoshi, ByVal prmAll As Boolean)
        CopyProperties(prmDAT, _Flags)
        Ayumi.CopyProperty(prmDAT.Ayumi)
        Nendo.CopyProperty(prmDAT.Nendo)
        Gako.CopyProperty(prmDAT.Gako)
        KyoikuTarget.CopyProperty(prmDAT.KyoikuTarget)
        YearTarget.CopyProperty(prmDAT.YearTarget)
        GakunenKumi.CopyProperty(prmDAT.GakunenKumi)
        SyussekiNo.CopyProperty(prmDAT.SyussekiNo)
        Jido.CopyProperty(prmDAT.Jido)
        JidoFurigana.CopyProperty(prmDAT.JidoFurigana)
        Tannin.CopyProperty(prmDAT.Tannin)
        Kocho.CopyProperty(prmDAT.Kocho)
        If prmAll Then Image.CopyProperty(prmDAT.Image, Image1Umu, Image2Umu)
        CopySyukketsu(prmDAT)
        CopyMitomein(prmDAT)
    End Sub

    ''' <summary>図形名の属する設定だけコピーする</summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiHyoshi, ByVal prmName As String)
        Select Case prmName
            Case "表紙_通知表名_内容", "表紙_通知表名_画像"
                AyumiUmu = prmDAT.AyumiUmu : Ayumi.CopyProperty(prmDAT.Ayumi)
            Case "表紙_年度"
                NendoUmu = prmDAT.NendoUmu : Nendo.CopyProperty(prmDAT.Nendo)
            Case "表紙_学校名"
                GakoUmu = prmDAT.GakoUmu : Gako.CopyProperty(prmDAT.Gako)
            Case "表紙_目標"
                CopyProperties(prmDAT, "KyoikuTargetUmu", "YearTargetUmu")
                KyoikuTarget.CopyProperty(prmDAT.KyoikuTarget) : YearTarget.CopyProperty(prmDAT.YearTarget)
            Case "表紙_学年組", "表紙_児童情報_年組"
                CopyProperties(prmDAT, "GakunenKumiUmu", "GakunenUmu", "KumiUmu", "SyussekiNoUmu")
                GakunenKumi.CopyProperty(prmDAT.GakunenKumi)
            Case "表紙_出席番号", "表紙_出席番号タイトル"
                SyussekiNoUmu = prmDAT.SyussekiNoUmu : SyussekiNo.CopyProperty(prmDAT.SyussekiNo)
            Case "表紙_児童名", "表紙_児童名タイトル", "表紙_児童情報_児童名"
                CopyProperties(prmDAT, "JidoUmu", "JidoColumnWidth") : Jido.CopyProperty(prmDAT.Jido)
            Case "表紙_児童ふりがな", "表紙_児童ふりがなタイトル", "表紙_児童情報_児童ふりがな"
                CopyProperties(prmDAT, "JidoFuriganaUmu", "JidoFuriganaColumnWidth") : JidoFurigana.CopyProperty(prmDAT.JidoFurigana)
            Case "表紙_担任名", "表紙_担任名タイトル", "表紙_児童情報_担任名"
                TanninUmu = prmDAT.TanninUmu : Tannin.CopyProperty(prmDAT.Tannin)
            Case "表紙_校長名", "表紙_校長名タイトル", "表紙_児童情報_校長名"
                KochoUmu = prmDAT.KochoUmu : Kocho.CopyProperty(prmDAT.Kocho)
            Case "表紙_画像1", "表紙_画像2"
                CopyProperties(prmDAT, "Image1Umu", "Image2Umu") : Image.CopyProperty(prmDAT.Image, Image1Umu, Image2Umu)
            Case "表紙_出欠の記録", "表紙_出欠備考"
                CopySyukketsu(prmDAT)
            Case "表紙_認印"
                CopyMitomein(prmDAT)
        End Select
    End Sub

    ''' <summary>HYOSHIタグに書き出す。blnOverWriteなら保存済みの画像を保存し直さない</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As XmlElement, ByVal blnOverWrite As Boolean)
        Dim e As XmlElement = XML.WriteTag(prmParent, "HYOSHI")
        WriteProperties(XML, e, _Flags)
        Ayumi.WriteXML(XML, e, blnOverWrite)
        Nendo.WriteXML(XML, e, "Nendo")
        Gako.WriteXML(XML, e, "Gako")
        KyoikuTarget.WriteXML(XML, e, "KyoikuTarget")
        YearTarget.WriteXML(XML, e, "YearTarget")
        GakunenKumi.WriteXML(XML, e, "GakunenKumi")
        SyussekiNo.WriteXML(XML, e, "SyussekiNo")
        Jido.WriteXML(XML, e, "Jido")
        JidoFurigana.WriteXML(XML, e, "JidoFurigana")
        Tannin.WriteXML(XML, e, "Tannin")
        Kocho.WriteXML(XML, e, "Kocho")
        Image.WriteXML(XML, e, "Image", blnOverWrite)
        WriteSyukketsu(XML, e)
        WriteMitomein(XML, e)
    End Sub

#Region "図形"
    Private Sub SetTitle(ByVal ENT As Entity, ByVal lbl As TsuhiLabel, ByVal blnUmu As Boolean, ByVal strUmu As String)
        TsutiGrid.SetLabel(ENT, lbl.TitleFontSize, lbl.Title, Nothing, ContentAlignment.MiddleCenter, lbl.TitleKeisen, lbl.TitleKeisenType)
        SetItem(ENT, blnUmu, "表紙1", strUmu)
    End Sub
    Private Sub SetValue(ByVal ENT As Entity, ByVal lbl As TsuhiLabel, ByVal strName As String, ByVal blnUmu As Boolean, ByVal strUmu As String)
        TsutiGrid.SetLabel(ENT, lbl.FontSize, String.Empty, New TsutiValueInfo(0, strName), ContentAlignment.MiddleCenter, lbl.Keisen, lbl.KeisenType)
        ENT.HKintoWarituke = lbl.KintoWarituke
        SetItem(ENT, blnUmu, "表紙1", strUmu)
    End Sub
    ''' <summary>児童情報の1行(見出し｜値)。sngWidthは見出しの幅(0以下は半分)</summary>
    Private Sub SetInfoRow(ByVal ENT As Entity, ByVal strTitle As String, ByVal sngTitleFontSize As Single, ByVal objInfo As TsutiValueInfo, _
                           ByVal sngFontSize As Single, ByVal blnKeisen As Boolean, ByVal objKeisenType As TsutiKeisenType, ByVal intKinto As Integer, _
                           ByVal sngWidth As Single, ByVal blnUmu As Boolean, ByVal strUmu As String)
        Dim grd As New TsutiGrid
        grd.AddRow(-1, New TsutiGrid.Cell(strTitle, sngTitleFontSize), TsutiGrid.Value(objInfo, sngFontSize, ContentAlignment.MiddleCenter))
        If sngWidth > 0 Then grd.ColWidth.Add(CInt(sngWidth))
        grd.SetEntity(ENT, False, If(blnKeisen, objKeisenType, New TsutiKeisenType))
        ENT.Cells.Item(0, 1).HKintoWarituke = intKinto
        SetItem(ENT, blnUmu, "表紙1", strUmu)
    End Sub
    Private Sub SetInfoRow(ByVal ENT As Entity, ByVal lbl As TsuhiLabel, ByVal strName As String, ByVal sngWidth As Single, ByVal blnUmu As Boolean, ByVal strUmu As String)
        SetInfoRow(ENT, lbl.Title, lbl.TitleFontSize, New TsutiValueInfo(0, strName), lbl.FontSize, lbl.Keisen, lbl.KeisenType, lbl.KintoWarituke, sngWidth, blnUmu, strUmu)
    End Sub

    ''' <summary>学年・組(・出席番号)の表示名(GakunenKumiUmuは学年・組の両方、GakunenUmu・KumiUmuはそれぞれ)</summary>
    Private Function GakunenKumiName(ByVal blnBango As Boolean) As String
        Dim strName As String = If(GakunenKumiUmu OrElse (GakunenUmu AndAlso KumiUmu), "第・学年・組", If(GakunenUmu, "第・学年", If(KumiUmu, "組(組)", String.Empty)))
        If Not blnBango Then Return strName
        Return If(String.IsNullOrEmpty(strName), "番号", If(strName = "組(組)", "組(組)・番号", strName & "・番号"))
    End Function

    Public Sub 表紙_通知表名_内容(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        TsutiGrid.SetLabel(ENT, Ayumi.FontSize, String.Empty, New TsutiValueInfo(0, "通知表の名前"), ContentAlignment.MiddleCenter, Ayumi.Keisen, Ayumi.KeisenType)
        If Not String.IsNullOrEmpty(Ayumi.FontName) Then ENT.FontName = Ayumi.FontName
        SetItem(ENT, AyumiUmu AndAlso Ayumi.Type = EnumAyumiType.Naiyo, "表紙1", "AyumiUmu")
    End Sub
    Public Sub 表紙_通知表名_画像(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Ayumi.ENT = ENT
        SetImage(ENT, Ayumi.ImageFileName, Ayumi.Setting, Ayumi.AddImageFile)
        SetItem(ENT, AyumiUmu AndAlso Ayumi.Type = EnumAyumiType.Gazo, "表紙1", "AyumiUmu")
    End Sub
    Public Sub 表紙_年度(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        TsutiGrid.SetLabel(ENT, Nendo.FontSize, String.Empty, New TsutiValueInfo(0, "年度"), ContentAlignment.MiddleCenter, Nendo.Keisen, Nendo.KeisenType)
        SetItem(ENT, NendoUmu, "表紙1", "NendoUmu")
    End Sub
    Public Sub 表紙_学校名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        TsutiGrid.SetLabel(ENT, Gako.FontSize, String.Empty, New TsutiValueInfo(0, "学校名"), ContentAlignment.MiddleCenter, Gako.Keisen, Gako.KeisenType)
        SetItem(ENT, GakoUmu, "表紙1", "GakoUmu")
    End Sub
    ''' <summary>学校教育目標・学年目標の表(目標ごとに見出しの行と文章の行)</summary>
    Public Sub 表紙_目標(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Dim grd As New TsutiGrid
        For Each t As Tuple(Of Boolean, TsutiMokuhyo, String) In {Tuple.Create(KyoikuTargetUmu, KyoikuTarget, "学校教育目標"), Tuple.Create(YearTargetUmu, YearTarget, "学年目標")}
            If Not t.Item1 Then Continue For
            grd.AddRow(CInt(t.Item2.TitleFontSize * 3), New TsutiGrid.Cell(t.Item2.Title, t.Item2.TitleFontSize, Nothing, ContentAlignment.MiddleLeft))
            grd.AddRow(-1, TsutiGrid.Value(New TsutiValueInfo(0, t.Item3), t.Item2.FontSize, ContentAlignment.MiddleCenter))
        Next
        Dim objTarget As TsutiMokuhyo = If(KyoikuTargetUmu, KyoikuTarget, YearTarget)
        grd.SetEntity(ENT, False, If(objTarget.Keisen, objTarget.KeisenType, New TsutiKeisenType))
        SetItem(ENT, KyoikuTargetUmu OrElse YearTargetUmu, "表紙1", "KyoikuTargetUmu,YearTargetUmu")
    End Sub
    Public Sub 表紙_学年組(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        TsutiGrid.SetLabel(ENT, GakunenKumi.FontSize, String.Empty, New TsutiValueInfo(0, GakunenKumiName(False)), ContentAlignment.MiddleCenter, GakunenKumi.Keisen, GakunenKumi.KeisenType)
        SetItem(ENT, GakunenKumiUmu OrElse GakunenUmu OrElse KumiUmu, "表紙1", "GakunenKumiUmu")
    End Sub
    Public Sub 表紙_児童情報_年組(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetInfoRow(ENT, GakunenKumi.Title, GakunenKumi.TitleFontSize, New TsutiValueInfo(0, GakunenKumiName(SyussekiNoUmu)), GakunenKumi.FontSize, _
                   GakunenKumi.Keisen, GakunenKumi.KeisenType, -1, 0, GakunenKumiUmu OrElse GakunenUmu OrElse KumiUmu, "GakunenKumiUmu")
    End Sub
    Public Sub 表紙_出席番号タイトル(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetTitle(ENT, SyussekiNo, SyussekiNoUmu, "SyussekiNoUmu")
    End Sub
    Public Sub 表紙_出席番号(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetValue(ENT, SyussekiNo, "出席番号(番)", SyussekiNoUmu, "SyussekiNoUmu")
    End Sub
    Public Sub 表紙_児童名タイトル(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetTitle(ENT, Jido, JidoUmu, "JidoUmu")
    End Sub
    Public Sub 表紙_児童名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetValue(ENT, Jido, "児童名", JidoUmu, "JidoUmu")
    End Sub
    Public Sub 表紙_児童情報_児童名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetInfoRow(ENT, Jido, "児童名", JidoColumnWidth, JidoUmu, "JidoUmu")
    End Sub
    Public Sub 表紙_児童ふりがなタイトル(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetTitle(ENT, JidoFurigana, JidoFuriganaUmu, "JidoFuriganaUmu")
    End Sub
    Public Sub 表紙_児童ふりがな(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetValue(ENT, JidoFurigana, "児童ふりがな", JidoFuriganaUmu, "JidoFuriganaUmu")
    End Sub
    Public Sub 表紙_児童情報_児童ふりがな(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetInfoRow(ENT, JidoFurigana, "児童ふりがな", JidoFuriganaColumnWidth, JidoFuriganaUmu, "JidoFuriganaUmu")
    End Sub
    Public Sub 表紙_担任名タイトル(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetTitle(ENT, Tannin, TanninUmu, "TanninUmu")
    End Sub
    Public Sub 表紙_担任名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetValue(ENT, Tannin, "担任名", TanninUmu, "TanninUmu")
    End Sub
    Public Sub 表紙_児童情報_担任名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetInfoRow(ENT, Tannin, "担任名", 0, TanninUmu, "TanninUmu")
    End Sub
    Public Sub 表紙_校長名タイトル(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetTitle(ENT, Kocho, KochoUmu, "KochoUmu")
    End Sub
    Public Sub 表紙_校長名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetValue(ENT, Kocho, "校長名", KochoUmu, "KochoUmu")
    End Sub
    Public Sub 表紙_児童情報_校長名(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetInfoRow(ENT, Kocho, "校長名", 0, KochoUmu, "KochoUmu")
    End Sub
    Public Sub 表紙_画像1(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Image.ENT1 = ENT
        SetImage(ENT, Image.Image1FileName, Image.Setting1, Image.AddImage1File)
        SetItem(ENT, Image1Umu, "表紙1", "Image1Umu")
    End Sub
    Public Sub 表紙_画像2(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        Image.ENT2 = ENT
        SetImage(ENT, Image.Image2FileName, Image.Setting2, Image.AddImage2File)
        SetItem(ENT, Image2Umu, "表紙1", "Image2Umu")
    End Sub
    Public Sub 表紙_出欠の記録(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetSyukketsu(ENT, prmReport, "表紙2", prmInitialize)
    End Sub
    Public Sub 表紙_出欠備考(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetSyukketsuBiko(ENT, prmReport, "表紙2", prmInitialize)
    End Sub
    Public Sub 表紙_認印(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal prmInitialize As Boolean)
        SetMitomein(ENT, "表紙3", prmInitialize)
    End Sub
#End Region
End Class
