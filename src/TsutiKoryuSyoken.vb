''' <summary>
''' Holds the settings of another report section: title and Midashi text, which parts are shown,
''' font sizes, character count, layout direction, and column and row sizes. The constructor fills
''' in defaults. CopyProperty takes every setting from another instance, and WriteXML stores each
''' setting under one child element through TsutiXml.
''' </summary>
Public Class TsutiKoryuSyoken
    Public Property Title As String          'タイトル
    Public Property Midashi As String
    Public Property TitleFontSize As Single                  'タイトルフォントサイズ
    Public Property TitleHyoji As Boolean               'タイトル表示
    Public Property MidashiHyoji As Boolean             '見出し表示
    Public Property GakkiHyoji As Boolean               '学期表示

    Public Property DtlMidashiFontSize As Single            '詳細見出しフォントサイズ
    Public Property DtlGakkiFontSize As Single              '詳細学期フォントサイズ
    Public Property DtlTextFontSize As Single               '詳細テキストフォントサイズ
    Public Property GakkiLabel As mdlDefine.EnumTateYoko    '学期表示位置
    Public Property MojiSu As Integer                       '文字数
    ''' <summary>
    ''' Starts as Tate, unlike the Yoko default in TsutiKateiRenraku, and the constructor leaves it
    ''' unchanged.
    ''' </summary>
    Public Property TenkaiHoko As mdlDefine.EnumTateYoko = mdlDefine.EnumTateYoko.Tate  '展開方向
    Public Property ColumnWidth As Single                   '文字列入り欄幅
    ''' <summary>
    ''' GakiWidth and GakiHeight get their starting values only from these initializers, which run
    ''' before the constructor body, because the constructor does not set them.
    ''' </summary>
    Public Property GakiWidth As Single = 16                '学期入り列幅
    Public Property RowHeight As Single                     '行高さ
    Public Property GakiHeight As Single = 12               '行高さ

    ''' <summary>
    ''' Sets defaults for every property except TenkaiHoko, GakiWidth and GakiHeight. TitleHyoji
    ''' starts True, while MidashiHyoji and GakkiHyoji start False, so by default only the title is
    ''' shown.
    ''' </summary>
    Public Sub New()
        Title = "【交流学級担任からの所見】"
        Midashi = "交流学級担任からの所見"
        TitleFontSize = 11
        TitleHyoji = True
        MidashiHyoji = False
        GakkiHyoji = False
        DtlMidashiFontSize = 10
        DtlGakkiFontSize = 10
        DtlTextFontSize = 9
        GakkiLabel = mdlDefine.EnumTateYoko.Yoko        '学期表示位置
        ' MojiSu starts at 300; nothing in this class limits or checks it.
        MojiSu = 300                       '文字数
        ColumnWidth = 100                                 '文字列入り欄幅
        RowHeight = 12                                     '行高さ

    End Sub


    '==========================================================================================
    '     データコピー
    '==========================================================================================
    Public Sub CopyProperty(prmDAT As TsutiKoryuSyoken)
        ' Copies all sixteen settings one by one; prmDAT must not be Nothing.
        Me.Title = prmDAT.Title
        Me.Midashi = prmDAT.Midashi
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.TitleHyoji = prmDAT.TitleHyoji
        Me.MidashiHyoji = prmDAT.MidashiHyoji
        Me.GakkiHyoji = prmDAT.GakkiHyoji
        Me.DtlMidashiFontSize = prmDAT.DtlMidashiFontSize
        Me.DtlGakkiFontSize = prmDAT.DtlGakkiFontSize
        Me.DtlTextFontSize = prmDAT.DtlTextFontSize
        Me.GakkiLabel = prmDAT.GakkiLabel
        Me.MojiSu = prmDAT.MojiSu
        Me.TenkaiHoko = prmDAT.TenkaiHoko
        Me.ColumnWidth = prmDAT.ColumnWidth
        Me.GakiWidth = prmDAT.GakiWidth
        Me.RowHeight = prmDAT.RowHeight
        Me.GakiHeight = prmDAT.GakiHeight
    End Sub

    '==========================================================================================
    '       XML書き込み処理
    '==========================================================================================
    Public Sub WriteXML(XML As TsutiXml, prmParent As Xml.XmlElement, strTag As String)
        ' Writes all sixteen settings under one child element named strTag, keyed by property
        ' name, so any reader of the data must use the same names.
        Dim objENT As Xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(objENT, "Title", Me.Title, -1)
        XML.WriteProperty(objENT, "Midashi", Me.Midashi, -1)
        XML.WriteProperty(objENT, "TitleFontSize", Me.TitleFontSize, -1)
        XML.WriteProperty(objENT, "TitleHyoji", Me.TitleHyoji, -1)
        XML.WriteProperty(objENT, "MidashiHyoji", Me.MidashiHyoji, -1)
        XML.WriteProperty(objENT, "GakkiHyoji", Me.GakkiHyoji, -1)
        XML.WriteProperty(objENT, "DtlMidashiFontSize", Me.DtlMidashiFontSize, -1)
        XML.WriteProperty(objENT, "DtlGakkiFontSize", Me.DtlGakkiFontSize, -1)
        XML.WriteProperty(objENT, "DtlTextFontSize", Me.DtlTextFontSize, -1)
        XML.WriteProperty(objENT, "GakkiLabel", Me.GakkiLabel, -1)
        XML.WriteProperty(objENT, "MojiSu", Me.MojiSu, -1)
        XML.WriteProperty(objENT, "TenkaiHoko", Me.TenkaiHoko, -1)
        XML.WriteProperty(objENT, "ColumnWidth", Me.ColumnWidth, -1)
        XML.WriteProperty(objENT, "GakiWidth", Me.GakiWidth, -1)
        XML.WriteProperty(objENT, "RowHeight", Me.RowHeight, -1)
        XML.WriteProperty(objENT, "GakiHeight", Me.GakiHeight, -1)
    End Sub
End Class
