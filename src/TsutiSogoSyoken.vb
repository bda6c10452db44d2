' Holds the settings of one section: Title and Midashi text with their visibility flags, the title
' and detail font sizes, the GakkiLabel and TenkaiHoko orientations, MojiSu, and widths and
' heights for the column, row and Gaki cells. CopyProperty takes all sixteen values from another
' instance. WriteXML writes the same sixteen values under a child element whose tag the caller
' chooses.
Imports System.Xml

Imports PRJ_TsutiSakusei.mdlDefine
Public Class TsutiSogoSyoken
    Public Property Title As String
    Public Property Midashi As String
    Public Property TitleFontSize As Single
    Public Property TitleHyoji As Boolean
    Public Property MidashiHyoji As Boolean
    Public Property GakkiHyoji As Boolean
    Public Property DtlMidashiFontSize As Single
    Public Property DtlGakkiFontSize As Single
    Public Property DtlTextFontSize As Single
    Public Property GakkiLabel As EnumTateYoko
    ''' <summary>
    ''' TenkaiHoko starts as Tate. GakkiLabel has no initializer, so it holds the enum's default
    ''' value until it is set or copied.
    ''' </summary>
    Public Property TenkaiHoko As EnumTateYoko = EnumTateYoko.Tate
    Public Property MojiSu As Integer
    Public Property ColumnWidth As Single
    ''' <summary>
    ''' GakiWidth and GakiHeight start at 16 and 12, while ColumnWidth and RowHeight start at zero.
    ''' A new instance therefore has only these two dimensions set.
    ''' </summary>
    Public Property GakiWidth As Single = 16.0F
    Public Property RowHeight As Single
    Public Property GakiHeight As Single = 12.0F
    ''' <summary>
    ''' Every property is a string, number, flag or enum. After this copy, the two instances can be
    ''' changed independently.
    ''' </summary>
    Public Sub CopyProperty(prmDAT As TsutiSogoSyoken)
        Title = prmDAT.Title
        Midashi = prmDAT.Midashi
        TitleFontSize = prmDAT.TitleFontSize
        TitleHyoji = prmDAT.TitleHyoji
        MidashiHyoji = prmDAT.MidashiHyoji
        TenkaiHoko = prmDAT.TenkaiHoko
        GakkiHyoji = prmDAT.GakkiHyoji
        DtlMidashiFontSize = prmDAT.DtlMidashiFontSize
        DtlGakkiFontSize = prmDAT.DtlGakkiFontSize
        DtlTextFontSize = prmDAT.DtlTextFontSize
        GakkiLabel = prmDAT.GakkiLabel
        MojiSu = prmDAT.MojiSu
        ColumnWidth = prmDAT.ColumnWidth
        GakiWidth = prmDAT.GakiWidth
        RowHeight = prmDAT.RowHeight
        GakiHeight = prmDAT.GakiHeight
    End Sub
    '記録 XML書き込み
    Public Sub WriteXML(XML As TsutiXml, prmParent As XmlElement, strTag As String)
        ' Creates its own child element named by strTag, so one instance can be written under
        ' different tags.
        Dim newNode As XmlElement = XML.WriteTag(prmParent, strTag)
        XML.WriteProperty(newNode, "Title", Title)
        XML.WriteProperty(newNode, "Midashi", Midashi)
        XML.WriteProperty(newNode, "TitleFontSize", TitleFontSize)
        XML.WriteProperty(newNode, "TitleHyoji", TitleHyoji)
        XML.WriteProperty(newNode, "MidashiHyoji", MidashiHyoji)
        XML.WriteProperty(newNode, "GakkiHyoji", GakkiHyoji)
        XML.WriteProperty(newNode, "DtlMidashiFontSize", DtlMidashiFontSize)
        XML.WriteProperty(newNode, "DtlGakkiFontSize", DtlGakkiFontSize)
        XML.WriteProperty(newNode, "DtlTextFontSize", DtlTextFontSize)
        XML.WriteProperty(newNode, "GakkiLabel", GakkiLabel)
        XML.WriteProperty(newNode, "MojiSu", MojiSu)
        XML.WriteProperty(newNode, "TenkaiHoko", TenkaiHoko)
        XML.WriteProperty(newNode, "ColumnWidth", ColumnWidth)
        XML.WriteProperty(newNode, "GakiWidth", GakiWidth)
        XML.WriteProperty(newNode, "RowHeight", RowHeight)
        XML.WriteProperty(newNode, "GakiHeight", GakiHeight)
    End Sub
End Class
