' Holds one set of layout settings: two title texts with their font sizes, three show/hide flags,
' detail font sizes, a character count, two vertical-or-horizontal choices and column, row and
' term cell sizes. CopyProperty overwrites every setting from another instance, and WriteXML
' writes the same settings as named entries under a new element through a TsutiXml writer. Both
' methods list all eighteen properties, so a new property must be added to each of them or it will
' be lost on copy or save.
Imports TsutiClass.TsutiCommon

Public Class TsutiGakusyuSyoken
    ''タイトル学
    Public Property TitleGakFontSize As Single
    ''タイトル学
    Public Property TitleEngFontSize As Single
    ''タイトル学
    Public Property TitleGak As String
    ''タイトル学
    Public Property TitleEng As String
    ''観点別評価／評定
    Public Property TitleHyoji As Boolean
    ''観点見出し表示
    Public Property MidashiHyoji As Boolean
    ''学期
    Public Property GakkiHyoji As Boolean

    ''学期見出し
    Public Property DtlMidashiFontSize As Single
    ''学期見出し
    Public Property DtlGakkiFontSize As Single
    ''説明
    Public Property DtlTextFontSize As Single
    ''文字数
    Public Property MojiSu As Integer
    ''タイトル欄
    Public Property Title As String
    ''学期ラベル
    Public Property GakkiLabel As mdlDefine.EnumTateYoko = mdlDefine.EnumTateYoko.Yoko
    ''展開方向
    Public Property TenkaiHoko As mdlDefine.EnumTateYoko = mdlDefine.EnumTateYoko.Tate
    ''列幅
    Public Property ColumnWidth As Single

    ''' <summary>
    ''' Only GakiWidth and GakiHeight have non-zero defaults (16 and 12); every other numeric
    ''' setting starts at zero until it is assigned or copied.
    ''' </summary>
    Public Property GakiWidth As Single = 16
    Public Property RowHeight As Single

    Public Property GakiHeight As Single = 12

    ''' <summary>
    ''' The copy is member by member: numbers, flags and enum values are copied, and the strings are
    ''' shared, which is harmless because .NET strings are immutable. After the call this instance
    ''' matches prmDAT in all eighteen settings.
    ''' </summary>
    Public Overloads Sub CopyProperty(ByVal prmDAT As TsutiGakusyuSyoken)

        '' 項目ごとにコピーする

        TitleGakFontSize = prmDAT.TitleGakFontSize          'タイトル学
        TitleEngFontSize = prmDAT.TitleEngFontSize          'タイトル学
        TitleGak = prmDAT.TitleGak                          'タイトル学
        TitleEng = prmDAT.TitleEng                          'タイトル学
        TitleHyoji = prmDAT.TitleHyoji                      '観点別評価／評定
        MidashiHyoji = prmDAT.MidashiHyoji                  '観点見出し表示
        GakkiHyoji = prmDAT.GakkiHyoji                      '学期
        DtlMidashiFontSize = prmDAT.DtlMidashiFontSize      '学期見出し
        DtlGakkiFontSize = prmDAT.DtlGakkiFontSize          '学期見出し
        DtlTextFontSize = prmDAT.DtlTextFontSize            '説明
        MojiSu = prmDAT.MojiSu                              '文字数
        GakkiLabel = prmDAT.GakkiLabel                      '学期ラベル
        TenkaiHoko = prmDAT.TenkaiHoko                      '展開方向
        Title = prmDAT.Title                                'タイトル
        ColumnWidth = prmDAT.ColumnWidth                    '列幅
        GakiWidth = prmDAT.GakiWidth                        '学期幅
        RowHeight = prmDAT.RowHeight                        '行の高さ
        GakiHeight = prmDAT.GakiHeight                      '学期の高さ
    End Sub

    ''' <summary>
    ''' Each setting is written under a key spelled exactly like its property name, so renaming a
    ''' key here changes the stored tag name.
    ''' </summary>
    Public Overloads Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)

        ' The new element is created first so all settings go under strTag instead of straight
        ' into prmParent.
        Dim objXML As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)

        XML.WriteProperty(objXML, "TitleGakFontSize", TitleGakFontSize, -1)
        XML.WriteProperty(objXML, "TitleEngFontSize", TitleEngFontSize, -1)
        XML.WriteProperty(objXML, "TitleGak", TitleGak, -1)
        XML.WriteProperty(objXML, "TitleEng", TitleEng, -1)
        XML.WriteProperty(objXML, "TitleHyoji", TitleHyoji, -1)
        XML.WriteProperty(objXML, "MidashiHyoji", MidashiHyoji, -1)
        XML.WriteProperty(objXML, "GakkiHyoji", GakkiHyoji, -1)
        XML.WriteProperty(objXML, "DtlMidashiFontSize", DtlMidashiFontSize, -1)
        XML.WriteProperty(objXML, "DtlGakkiFontSize", DtlGakkiFontSize, -1)
        XML.WriteProperty(objXML, "DtlTextFontSize", DtlTextFontSize, -1)
        XML.WriteProperty(objXML, "MojiSu", MojiSu, -1)
        XML.WriteProperty(objXML, "Title", Title, -1)
        XML.WriteProperty(objXML, "GakkiLabel", GakkiLabel, -1)
        XML.WriteProperty(objXML, "TenkaiHoko", TenkaiHoko, -1)
        XML.WriteProperty(objXML, "ColumnWidth", ColumnWidth, -1)
        XML.WriteProperty(objXML, "GakiWidth", GakiWidth, -1)
        XML.WriteProperty(objXML, "RowHeight", RowHeight, -1)
        XML.WriteProperty(objXML, "GakiHeight", GakiHeight, -1)

    End Sub

End Class
