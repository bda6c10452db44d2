''' <summary>
''' 身体測定所見エリアの属性（基本設定）の定義
''' </summary>
Public Class TsutiShintaiSokutei
    ''' <summary>タイトル文字列</summary>
    Public Property Title As String
    ''' <summary>タイトルのフォントサイズ</summary>
    Public Property TitleFontSize As Single
    ''' <summary>項目の行と欄のフォントサイズ</summary>
    Public Property FontSize As Single
    ''' <summary>学期欄の幅</summary>
    Public Property GakkiSize As Single
    ''' <summary>学期欄表示するしない</summary>
    Public Property GakkiHyoji As Boolean
    ''' <summary>項目欄の幅</summary>
    Public Property KomokuSize As Single
    ''' <summary>項目表示するしない</summary>
    Public Property KomokuHyoji As Boolean
    ''' <summary>dataコントロールをコピーする</summary>
    ''' <param name="prmDAT">TsutiShintaiSokutei</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiShintaiSokutei)
        ' Title is a string and the rest are Single or Boolean values, so the copy leaves no
        ' mutable object shared with prmDAT, which must not be Nothing.
        Me.Title = prmDAT.Title
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.FontSize = prmDAT.FontSize
        Me.GakkiSize = prmDAT.GakkiSize
        Me.GakkiHyoji = prmDAT.GakkiHyoji
        Me.KomokuSize = prmDAT.KomokuSize
        Me.KomokuHyoji = prmDAT.KomokuHyoji
    End Sub
    ''' <summary>情報をXMLに書き込む</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As xml.XmlElement, ByVal strTag As String)

        ' The settings go into a new child element named strTag under prmParent, and the seven
        ' values are written in the same order in which they are copied above.
        Dim Ele As xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(Ele, "Title", Me.Title, -1)
        XML.WriteProperty(Ele, "TitleFontSize", Me.TitleFontSize, -1)
        XML.WriteProperty(Ele, "FontSize", Me.FontSize, -1)
        XML.WriteProperty(Ele, "GakkiSize", Me.GakkiSize, -1)
        XML.WriteProperty(Ele, "GakkiHyoji", Me.GakkiHyoji, -1)
        XML.WriteProperty(Ele, "KomokuSize", Me.KomokuSize, -1)
        XML.WriteProperty(Ele, "KomokuHyoji", Me.KomokuHyoji, -1)
    End Sub
End Class
''' <summary>
''' 身体測定所見項目の定義
''' </summary>
Public Class TsutiShintaiSokuteiKomoku
    ''' <summary>項目表示するしない</summary>
    Public Property Hyoji As Boolean
    ''' <summary>項目タイトル</summary>
    Public Property Title As String
    ''' <summary>項目入力内容</summary>
    Public Property Field As String
    ''' <summary>所見の入力と連動する場合’Ｔrue</summary>
    Public Property LinkFlg As Boolean

    ''' <summary>左の単位１（身長・体重）</summary>
    Public Property TanniL1 As String
    ''' <summary>左の単位２（身長・体重）</summary>
    Public Property TanniL2 As String
    ''' <summary>左の単位３（身長・体重）</summary>
    Public Property TanniL3 As String

    ''' <summary>右の単位１（身長・体重）</summary>
    Public Property TanniR1 As String
    ''' <summary>右の単位２（身長・体重）</summary>
    Public Property TanniR2 As String
    ''' <summary>右の単位３（身長・体重）</summary>
    Public Property TanniR3 As String

    ''' <summary>項目タイプ</summary>
    Public Property KomokuType As mdlDefine.EnumKomokuShintaiSokutei

    ''' <summary>dataコントロールをコピーする</summary>
    ''' <param name="prmDAT">TsutiShintaiSokuteiKomoku</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiShintaiSokuteiKomoku)

        ' Ten properties are taken over one by one from prmDAT, which must not be Nothing; strings
        ' are immutable, so neither instance can change the other's text through the shared
        ' references.
        Me.Hyoji = prmDAT.Hyoji
        Me.Title = prmDAT.Title
        Me.Field = prmDAT.Field
        Me.LinkFlg = prmDAT.LinkFlg
        Me.TanniL1 = prmDAT.TanniL1
        Me.TanniL2 = prmDAT.TanniL2
        Me.TanniL3 = prmDAT.TanniL3

        Me.TanniR1 = prmDAT.TanniR1
        Me.TanniR2 = prmDAT.TanniR2
        Me.TanniR3 = prmDAT.TanniR3

    End Sub
    ''' <summary>情報をXMLに書き込む</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As xml.XmlElement)

        ' Values are written straight into prmParent with no child element of their own, so the
        ' caller picks the element for each item; writing two items into one parent would place
        ' both sets of same-named values in that element.
        XML.WriteProperty(prmParent, "Hyoji", Me.Hyoji, -1)
        XML.WriteProperty(prmParent, "Title", Me.Title, -1)
        XML.WriteProperty(prmParent, "Field", Me.Field, -1)
        XML.WriteProperty(prmParent, "LinkFlg", Me.LinkFlg, -1)
        ' Each unit string is written under its own name with -1, the value used here for every
        ' non-indexed property, so the six units stay separate entries rather than one indexed
        ' list.
        XML.WriteProperty(prmParent, "TanniL1", Me.TanniL1, -1)
        XML.WriteProperty(prmParent, "TanniL2", Me.TanniL2, -1)
        XML.WriteProperty(prmParent, "TanniL3", Me.TanniL3, -1)
        XML.WriteProperty(prmParent, "TanniR1", Me.TanniR1, -1)
        XML.WriteProperty(prmParent, "TanniR2", Me.TanniR2, -1)
        XML.WriteProperty(prmParent, "TanniR3", Me.TanniR3, -1)
    End Sub
End Class
''' <summary>
''' 身体測定所見学期用の項目とフィールドの定義
''' </summary>
Public Class TsutiShintaiSokuteiGaki
    ''' <summary>学期表示･非表示</summary>
    Public Property Hyoji As Boolean
    ''' <summary>タイトル名称</summary>
    Public Property Title As String
    ''' <summary>学期番号　1,2,3</summary>
    Public Property Gakki As Integer
    ''' <summary>dataコントロールをコピーする</summary>
    ''' <param name="prmDAT">TsutiShintaiSokuteiGaki</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiShintaiSokuteiGaki)
        ' Gakki is copied as given; nothing here limits it to the 1 to 3 named in its summary, so
        ' any integer passes through unchanged.
        Me.Hyoji = prmDAT.Hyoji
        Me.Title = prmDAT.Title
        Me.Gakki = prmDAT.Gakki
    End Sub
    ''' <summary>情報をXMLに書き込む</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As xml.XmlElement)
        ' As with the item class, the three values go straight into prmParent, so the caller
        ' creates and names the element for each term.
        XML.WriteProperty(prmParent, "Hyoji", Me.Hyoji, -1)
        XML.WriteProperty(prmParent, "Title", Me.Title, -1)
        XML.WriteProperty(prmParent, "Gakki", Me.Gakki, -1)
    End Sub
End Class
