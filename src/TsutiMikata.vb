''' <summary>
''' Holds the settings for one text block, such as orientation, font, an optional title and ruled
''' lines, and lets them be copied, saved to XML and laid out into an Entity. SetEntity builds a
''' TsutiGrid with an optional title row and one body row, passes it to the Entity, and then applies
''' the font name and vertical flag to the Entity's cells.
''' </summary>
Public Class TsutiMikata
    ''' <summary>改行</summary>
    Public Property TextHoko As mdlDefine.EnumTateYoko
    ''' <summary>フォント名</summary>
    Public Property FontName As String
    ''' <summary>タイトル有り無し</summary>
    Public Property TitleUmu As Boolean
    ''' <summary>タイトル</summary>
    Public Property Title As String
    ''' <summary>タイトルフォントサイズ</summary>
    Public Property TitleFontSize As Single
    ''' <summary>タイトル・フィールド高さ</summary>
    Public Property TitleHeight As Integer

    ''' <summary>テキスト</summary>
    Public Property Text As String
    ''' <summary>フォントサイズ</summary>
    Public Property FontSize As Single

    ''' <summary>罫線</summary>
    Public Property Keisen As Boolean
    ''' <summary>罫線パターン</summary>
    Public Property KeisenType As New TsutiKeisenType()
    ''' <summary>印字エリアにロード</summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiMikata)
        Me.TextHoko = prmDAT.TextHoko
        Me.FontName = prmDAT.FontName
        Me.Title = prmDAT.Title
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.TitleUmu = prmDAT.TitleUmu
        Me.TitleHeight = prmDAT.TitleHeight

        Me.Text = prmDAT.Text
        Me.FontSize = prmDAT.FontSize

        Me.Keisen = prmDAT.Keisen
        ' A new TsutiKeisenType is built from the source's pattern, so this object does not hold
        ' the same instance as prmDAT.
        Me.KeisenType = New TsutiKeisenType(prmDAT.KeisenType)
    End Sub
    ''' <summary>XMLへ出力</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim objTag As Xml.XmlElement
        objTag = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(objTag, "TextHoko", Me.TextHoko, -1)
        XML.WriteProperty(objTag, "FontName", Me.FontName, -1)
        XML.WriteProperty(objTag, "Title", Me.Title, -1)
        XML.WriteProperty(objTag, "TitleFontSize", Me.TitleFontSize, -1)
        XML.WriteProperty(objTag, "TitleUmu", Me.TitleUmu, -1)
        XML.WriteProperty(objTag, "TitleHeight", Me.TitleHeight, -1)

        XML.WriteProperty(objTag, "Text", Me.Text, -1)
        XML.WriteProperty(objTag, "FontSize", Me.FontSize, -1)
        XML.WriteProperty(objTag, "Keisen", Me.Keisen, -1)
        ' KeisenType writes its own values, with this object's tag as the parent and KeisenType as
        ' the name.
        Me.KeisenType.WriteXML(XML, objTag, "KeisenType")

    End Sub
    ''' <summary>見出し(有りのとき)と文章の表</summary>
    Public Sub SetEntity(ByVal ENT As Entity)
        Dim grd As New TsutiGrid
        ' If TitleHeight is not positive, the row height is three times the title font size,
        ' rounded by CInt; for example, 10.5 gives 31.5, which rounds to 32.
        If TitleUmu Then grd.AddRow(If(TitleHeight > 0, TitleHeight, CInt(TitleFontSize * 3)), New TsutiGrid.Cell(Title, TitleFontSize, Nothing, ContentAlignment.MiddleLeft))
        grd.AddRow(-1, TsutiGrid.Value(New TsutiValueInfo(0, "通知表の見方"), FontSize, ContentAlignment.TopLeft))
        ' When Keisen is off, a new default TsutiKeisenType is passed instead of the stored
        ' pattern.
        grd.SetEntity(ENT, False, If(Keisen, KeisenType, New TsutiKeisenType))
        ' If there is no font name, the method stops here, so the TextHoko orientation is not
        ' applied to the cells either.
        If String.IsNullOrEmpty(FontName) Then Exit Sub
        ' Every cell in ENT.Cells gets the font and the vertical flag.
        For Each objCell As Entity.CellInfo In ENT.Cells
            objCell.FontName = FontName
            objCell.Vertical = (TextHoko = EnumTateYoko.Tate)
        Next
    End Sub
End Class
