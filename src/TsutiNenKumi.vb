''' <summary>
''' Holds a title, title and body font sizes, a Keisen flag and KeisenType settings. CopyProperty
''' fills this instance from another one, and WriteXML writes the values as one child element
''' through TsutiXml, with the KeisenType nested inside it.
''' </summary>
Public Class TsutiNenKumi
    Public Property Title As String
    Public Property TitleFontSize As Single
    Public Property FontSize As Single
    Public Property Keisen As Boolean
    Public Property KeisenType As New TsutiKeisenType

    ''' <summary>
    ''' 値を複製する
    ''' </summary>
    ''' <param name="prmDAT">複製元</param>
    Public Sub CopyProperty(prmDAT As TsutiNenKumi)

        Me.Title = prmDAT.Title
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.FontSize = prmDAT.FontSize
        Me.Keisen = prmDAT.Keisen
        ' A new TsutiKeisenType is built from the source's, so the two objects never hold the same
        ' KeisenType instance.
        Me.KeisenType = New TsutiKeisenType(prmDAT.KeisenType)

    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)

        Dim childNode As System.Xml.XmlElement

        childNode = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(childNode, "Title", Me.Title, -1)
        XML.WriteProperty(childNode, "TitleFontSize", Me.TitleFontSize, -1)
        XML.WriteProperty(childNode, "FontSize", Me.FontSize, -1)
        XML.WriteProperty(childNode, "Keisen", Me.Keisen, -1)

        Call Me.KeisenType.WriteXML(XML, childNode, "KeisenType")

    End Sub

End Class
