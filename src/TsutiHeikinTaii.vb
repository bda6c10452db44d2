' Two classes build and save an average-physique table. TsutiHeikinTaiiValue holds the regional
' figures as strings, plus six Boolean flags that choose which measurements (columns) and which
' comparison rows appear. TsutiHeikinTaii holds layout settings such as title, font sizes, row and
' column sizes, and expansion direction. TsutiHeikinTaii.SetEntity reads a Value instance's flags
' to build a TsutiGrid and hands it to the entity. Each class copies itself with CopyProperty and
' writes its own properties under a new tag with WriteXML, so the two are saved separately.
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports GrapeCity.Win.Input
'TsutiHeikinTaiiValueクラス：TsutiHeikinTaii子クラス
Public Class TsutiHeikinTaiiValue

    'Item.TDFK [TSUTI_HEIKINTAII_DAT用]
    Public Property TDFK As String
    'Item.HonSinBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property HonSinBoy As String
    'Item.HonSinGir [TSUTI_HEIKINTAII_DAT用]
    Public Property HonSinGir As String
    'Item.HonTaiBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property HonTaiBoy As String
    'Item.HonTaiGir [TSUTI_HEIKINTAII_DAT用]
    Public Property HonTaiGir As String
    'Item.HonZakBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property HonZakBoy As String
    'Item.HonZakGir [TSUTI_HEIKINTAII_DAT用]
    Public Property HonZakGir As String
    'Item.OkiSinBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property OkiSinBoy As String
    'Item.OkiSinGir [TSUTI_HEIKINTAII_DAT用]
    Public Property OkiSinGir As String
    'Item.OkiTaiBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property OkiTaiBoy As String
    'Item.OkiTaiGir [TSUTI_HEIKINTAII_DAT用]
    Public Property OkiTaiGir As String
    'Item.OkiZakBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property OkiZakBoy As String
    'Item.OkiZakGir [TSUTI_HEIKINTAII_DAT用]
    Public Property OkiZakGir As String
    'Item.ZenSinBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property ZenSinBoy As String
    'Item.ZenSinGir [TSUTI_HEIKINTAII_DAT用]
    Public Property ZenSinGir As String
    'Item.ZenTaiBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property ZenTaiBoy As String
    'Item.ZenTaiGir [TSUTI_HEIKINTAII_DAT用]
    Public Property ZenTaiGir As String
    'Item.ZenZakBoy [TSUTI_HEIKINTAII_DAT用]
    Public Property ZenZakBoy As String
    'Item.ZenZakGir [TSUTI_HEIKINTAII_DAT用]
    Public Property ZenZakGir As String
    'Item.KomokuSinUmu [TSUTI_KOMOKU_UMU_DAT用]
    Public Property KomokuSinUmu As Boolean
    'Item.KomokuTaiUmu [TSUTI_KOMOKU_UMU_DAT用]
    Public Property KomokuTaiUmu As Boolean
    'Item.KomokuZakUmu [TSUTI_KOMOKU_UMU_DAT用]
    Public Property KomokuZakUmu As Boolean
    'Item.KomokuHonUmu [TSUTI_KOMOKU_UMU_DAT用]
    Public Property KomokuHonUmu As Boolean
    'Item.KomokuOkiUmu [TSUTI_KOMOKU_UMU_DAT用]
    Public Property KomokuOkiUmu As Boolean
    'Item.KomokuZenUmu [TSUTI_KOMOKU_UMU_DAT用]
    Public Property KomokuZenUmu As Boolean

    ' 値を小数1桁・単位付きの文字列に整形して返す
    Public Function GetValue(ByVal prmValue As String, ByVal prmUnit As String) As String
        ' Null or empty input gives five spaces, the same width as a padded number, so blank
        ' entries stay aligned with filled ones.
        Dim strReturn As String

        If String.IsNullOrEmpty(prmValue) Then
            strReturn = "     "
        Else
            ' CDec throws if the text is not numeric. For example "5" becomes "5.0", padded to "
            ' 5.0", then " ㎝" is appended, giving "  5.0 ㎝". PadLeft never truncates, so "1234.5"
            ' stays six characters wide.
            strReturn = CDec(prmValue).ToString("0.0").PadLeft(5, " "c)
        End If
        strReturn = strReturn & " " & prmUnit

        Return strReturn
    End Function
    ' 型TsutiHeikinTaiiValueの変数内容をコピーする
    Public Sub CopyProperty(ByVal prmDAT As TsutiHeikinTaiiValue)
        ' Copies all 25 properties one by one, and a null prmDAT throws. Any property added to the
        ' class must also be added here and in WriteXML, or it is silently lost on copy or save.
        Me.TDFK = prmDAT.TDFK
        Me.HonSinBoy = prmDAT.HonSinBoy
        Me.HonSinGir = prmDAT.HonSinGir
        Me.HonTaiBoy = prmDAT.HonTaiBoy
        Me.HonTaiGir = prmDAT.HonTaiGir
        Me.HonZakBoy = prmDAT.HonZakBoy
        Me.HonZakGir = prmDAT.HonZakGir
        Me.OkiSinBoy = prmDAT.OkiSinBoy
        Me.OkiSinGir = prmDAT.OkiSinGir
        Me.OkiTaiBoy = prmDAT.OkiTaiBoy
        Me.OkiTaiGir = prmDAT.OkiTaiGir
        Me.OkiZakBoy = prmDAT.OkiZakBoy
        Me.OkiZakGir = prmDAT.OkiZakGir
        Me.ZenSinBoy = prmDAT.ZenSinBoy
        Me.ZenSinGir = prmDAT.ZenSinGir
        Me.ZenTaiBoy = prmDAT.ZenTaiBoy
        Me.ZenTaiGir = prmDAT.ZenTaiGir
        Me.ZenZakBoy = prmDAT.ZenZakBoy
        Me.ZenZakGir = prmDAT.ZenZakGir
        Me.KomokuSinUmu = prmDAT.KomokuSinUmu
        Me.KomokuTaiUmu = prmDAT.KomokuTaiUmu
        Me.KomokuZakUmu = prmDAT.KomokuZakUmu
        Me.KomokuHonUmu = prmDAT.KomokuHonUmu
        Me.KomokuOkiUmu = prmDAT.KomokuOkiUmu
        Me.KomokuZenUmu = prmDAT.KomokuZenUmu
    End Sub

    ' 集計票XMLデータ書き込み
    Public Sub WriteXML(ByVal XML As TsutiXml, _
                        ByVal prmParent As System.Xml.XmlElement, _
                        ByVal strTag As String)
        Dim elParent As System.Xml.XmlElement

        ' タグ名
        elParent = XML.WriteTag(prmParent, strTag, -1)

        ' 都道府県
        XML.WriteProperty(elParent, "TDFK", TDFK, -1)

        ' 平均体位一覧表（本土）
        XML.WriteProperty(elParent, "HonSinBoy", HonSinBoy, -1)
        XML.WriteProperty(elParent, "HonSinGir", HonSinGir, -1)
        XML.WriteProperty(elParent, "HonTaiBoy", HonTaiBoy, -1)
        XML.WriteProperty(elParent, "HonTaiGir", HonTaiGir, -1)
        XML.WriteProperty(elParent, "HonZakBoy", HonZakBoy, -1)
        XML.WriteProperty(elParent, "HonZakGir", HonZakGir, -1)

        ' 平均体位一覧表（沖縄県）
        XML.WriteProperty(elParent, "OkiSinBoy", OkiSinBoy, -1)
        XML.WriteProperty(elParent, "OkiSinGir", OkiSinGir, -1)
        XML.WriteProperty(elParent, "OkiTaiBoy", OkiTaiBoy, -1)
        XML.WriteProperty(elParent, "OkiTaiGir", OkiTaiGir, -1)
        XML.WriteProperty(elParent, "OkiZakBoy", OkiZakBoy, -1)
        XML.WriteProperty(elParent, "OkiZakGir", OkiZakGir, -1)

        ' 平均体位一覧表（全国）
        XML.WriteProperty(elParent, "ZenSinBoy", ZenSinBoy, -1)
        XML.WriteProperty(elParent, "ZenSinGir", ZenSinGir, -1)
        XML.WriteProperty(elParent, "ZenTaiBoy", ZenTaiBoy, -1)
        XML.WriteProperty(elParent, "ZenTaiGir", ZenTaiGir, -1)
        XML.WriteProperty(elParent, "ZenZakBoy", ZenZakBoy, -1)
        XML.WriteProperty(elParent, "ZenZakGir", ZenZakGir, -1)

        ' 報告書作成コメント
        '   [身長]
        XML.WriteProperty(elParent, "KomokuSinUmu", Me.KomokuSinUmu, -1)
        '   [体重]
        XML.WriteProperty(elParent, "KomokuTaiUmu", Me.KomokuTaiUmu, -1)
        '   [座高]
        XML.WriteProperty(elParent, "KomokuZakUmu", Me.KomokuZakUmu, -1)
        '   [本土との平均体位一覧比較]
        XML.WriteProperty(elParent, "KomokuHonUmu", Me.KomokuHonUmu, -1)
        '   [沖縄県との平均体位一覧比較]
        XML.WriteProperty(elParent, "KomokuOkiUmu", Me.KomokuOkiUmu, -1)
        '   [全国との平均体位一覧比較]
        XML.WriteProperty(elParent, "KomokuZenUmu", Me.KomokuZenUmu, -1)

    End Sub
End Class

'TsutiHeikinTaiiクラス：平均体位（TSUTI_HEIKINTAII_DAT)データ保持
Public Class TsutiHeikinTaii

    'プロパティー
    '  FontSize：フォントサイズ [TSUTI_FONT_SIZE_DAT用]
    Public Property FontSize As Single
    '  Title：タイトル [TSUTI_HEIKINTAII_DAT用]
    Public Property Title As String
    '  TitleFontSize：タイトルのフォントサイズ [TSUTI_FONT_SIZE_DAT用]
    Public Property TitleFontSize As Single
    '  TDFK：都道府県[TSUTI_HEIKINTAII_DAT用]
    Public Property TDFK As String
    '  TitleHyoji：タイトル表示有無[TSUTI_HEIKINTAII_DAT用]
    Public Property TitleHyoji As Boolean
    '  MidashiHyoji：見出し表示有無[TSUTI_HEIKINTAII_DAT用]
    Public Property MidashiHyoji As Boolean
    '  HonOkiZenSize:　本土|沖縄県|全国用
    Public Property HonOkiZenSize As Single
    '  KomokuSize:　報告書作成コメント(項目数)
    Public Property KomokuSize As Single
    '  TitleSize1:　１行目タイトル用
    Public Property TitleSize1 As Single
    '  TitleSize2:　２行目タイトル用
    Public Property TitleSize2 As Single
    'Item.TenkaiHoko [TSUTI_HEIKINTAII_DAT用]
    Public Property TenkaiHoko As mdlDefine.EnumTateYoko

    ' 型TsutiHeikinTaiiの変数内容をコピーする
    Public Sub CopyProperty(ByVal prmDAT As TsutiHeikinTaii)
        ' Copies the 11 layout properties. TsutiHeikinTaiiValue is not part of this class and must
        ' be copied separately.
        Me.FontSize = prmDAT.FontSize
        Me.Title = prmDAT.Title
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.TDFK = prmDAT.TDFK
        Me.TitleHyoji = prmDAT.TitleHyoji
        Me.MidashiHyoji = prmDAT.MidashiHyoji
        Me.HonOkiZenSize = prmDAT.HonOkiZenSize
        Me.KomokuSize = prmDAT.KomokuSize
        Me.TitleSize1 = prmDAT.TitleSize1
        Me.TitleSize2 = prmDAT.TitleSize2
        Me.TenkaiHoko = prmDAT.TenkaiHoko
    End Sub

    ''' <summary>
    ''' 平均体位の表。行は本校・都道府県・全国、列は身長・体重・座高の男女(項目の有無はprmValue)。縦展開は入れ替え
    ''' </summary>
    Public Sub SetEntity(ByVal ENT As Entity, ByVal prmValue As TsutiHeikinTaiiValue)
        ' strKomoku and strUnit are parallel arrays indexed 0 to 2, so a measurement index picks
        ' both its heading and its unit.
        Dim strKomoku() As String = {"身長", "体重", "座高"}
        Dim strUnit() As String = {"㎝", "㎏", "㎝"}
        Dim lstKomoku As New List(Of Integer)
        ' Indexes are added in fixed order regardless of flag order. For example, height and
        ' sitting height on gives {0, 2}, which makes four data columns.
        If prmValue.KomokuSinUmu Then lstKomoku.Add(0)
        If prmValue.KomokuTaiUmu Then lstKomoku.Add(1)
        If prmValue.KomokuZakUmu Then lstKomoku.Add(2)
        Dim grd As New TsutiGrid
        ' The title spans one label column plus two columns per selected measurement, so {0, 2}
        ' gives a span of 5. A non-positive TitleSize1 is passed as -1 rather than as a size.
        If TitleHyoji Then grd.AddRow(If(TitleSize1 > 0, CInt(TitleSize1), -1), New TsutiGrid.Cell(Title, TitleFontSize, Nothing, ContentAlignment.MiddleLeft, lstKomoku.Count * 2 + 1))
        If MidashiHyoji Then
            ' Both heading rows start with an empty cell over the label column. This keeps their
            ' measurement cells lined up with the data cells below.
            Dim r1 As List(Of TsutiGrid.Cell) = grd.AddRow(If(TitleSize2 > 0, CInt(TitleSize2), -1), New TsutiGrid.Cell(String.Empty, FontSize))
            Dim r2 As List(Of TsutiGrid.Cell) = grd.AddRow(If(TitleSize2 > 0, CInt(TitleSize2), -1), New TsutiGrid.Cell(String.Empty, FontSize))
            For Each k As Integer In lstKomoku
                ' Each measurement heading spans two columns, and the Nothing that follows fills
                ' the spanned slot. This keeps r1 the same length as r2, which adds a male and a
                ' female cell per measurement.
                r1.Add(New TsutiGrid.Cell(strKomoku(k) & "(" & strUnit(k) & ")", FontSize, Nothing, ContentAlignment.MiddleCenter, 2))
                r1.Add(Nothing)
                r2.Add(New TsutiGrid.Cell("男", FontSize))
                r2.Add(New TsutiGrid.Cell("女", FontSize))
            Next
        End If
        ' Each tuple holds the row's flag, the prefix used in the bound field name, and the label
        ' shown in the first cell. Only the prefecture row shows a different label (the TDFK
        ' property) from its prefix. Rows keep this fixed order, and rows whose flag is False are
        ' skipped.
        For Each t As Tuple(Of Boolean, String, String) In {Tuple.Create(prmValue.KomokuHonUmu, "本校", "本校"), Tuple.Create(prmValue.KomokuOkiUmu, "都道府県", TDFK), Tuple.Create(prmValue.KomokuZenUmu, "全国", "全国")}
            If Not t.Item1 Then Continue For
            ' If no measurement is selected, each data row holds only its label cell, and the
            ' heading rows hold only their empty cell.
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1, New TsutiGrid.Cell(t.Item3, FontSize))
            For Each k As Integer In lstKomoku
                For Each strSei As String In {"男", "女"}
                    ' Data cells do not read the Hon, Oki or Zen string properties. Each cell is
                    ' bound by a field name built from prefix, measurement and sex, for example
                    ' "全国_体重_女", and is right-aligned.
                    r.Add(TsutiGrid.Value(New TsutiValueInfo(0, "小学校児童の平均体位") With {.Field = t.Item2 & "_" & strKomoku(k) & "_" & strSei}, FontSize, ContentAlignment.MiddleRight))
                Next
            Next
        Next
        ' Only one entry is added to ColWidth. A non-positive HonOkiZenSize becomes -1.
        grd.ColWidth.Add(If(HonOkiZenSize > 0, CInt(HonOkiZenSize), -1))
        ' The flag is True only when TenkaiHoko equals Tate, so any other value keeps the
        ' horizontal layout.
        grd.SetEntity(ENT, TenkaiHoko = EnumTateYoko.Tate)
    End Sub

    ' 集計票XMLデータ書き込み
    Public Sub WriteXML(ByVal XML As TsutiXml, _
                        ByVal prmParent As System.Xml.XmlElement, _
                        ByVal strTag As String)
        Dim elParent As System.Xml.XmlElement

        ' タグ名
        elParent = XML.WriteTag(prmParent, strTag, -1)

        ' フォントサイズ
        XML.WriteProperty(elParent, "FontSize", Me.FontSize, -1)
        ' タイトル
        XML.WriteProperty(elParent, "Title", Me.Title, -1)
        ' タイトルのフォントサイズ
        XML.WriteProperty(elParent, "TitleFontSize", Me.TitleFontSize, -1)
        ' 都道府県
        XML.WriteProperty(elParent, "TDFK", Me.TDFK, -1)
        ' タイトルの表示有無
        XML.WriteProperty(elParent, "TitleHyoji", Me.TitleHyoji, -1)
        ' 見出しの表示有無
        XML.WriteProperty(elParent, "MidashiHyoji", Me.MidashiHyoji, -1)
        ' 本土|沖縄県|全国用サイズ
        XML.WriteProperty(elParent, "HonOkiZenSize", Me.HonOkiZenSize, -1)
        ' 報告書作成コメント(項目数)サイズ
        XML.WriteProperty(elParent, "KomokuSize", Me.KomokuSize, -1)
        ' １行目タイトル用サイズ
        XML.WriteProperty(elParent, "TitleSize1", Me.TitleSize1, -1)
        ' ２行目タイトル用サイズ
        XML.WriteProperty(elParent, "TitleSize2", Me.TitleSize2, -1)
        ' 展開方向
        XML.WriteProperty(elParent, "TenkaiHoko", Me.TenkaiHoko, -1)

    End Sub
End Class
