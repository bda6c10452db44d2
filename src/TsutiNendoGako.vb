''' <summary>
''' Holds text, a font size, a Keisen flag and KeisenType settings, copied and written to XML in the
''' same way as TsutiNenKumi but without a title.
''' </summary>
Public Class TsutiNendoGako
    Public Property Text As String
    Public Property FontSize As Single
    Public Property Keisen As Boolean
    Public Property KeisenType As New TsutiKeisenType

    Public Sub CopyProperty(prmDAT As TsutiNendoGako)

        Me.Text = prmDAT.Text
        Me.FontSize = prmDAT.FontSize
        Me.Keisen = prmDAT.Keisen
        ' Builds a new TsutiKeisenType from the source's rather than sharing the source's
        ' instance.
        Me.KeisenType = New TsutiKeisenType(prmDAT.KeisenType)

    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)

        Dim childNode As System.Xml.XmlElement

        childNode = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(childNode, "Text", Me.Text, -1)
        XML.WriteProperty(childNode, "FontSize", Me.FontSize, -1)
        XML.WriteProperty(childNode, "Keisen", Me.Keisen, -1)

        ' The KeisenType is passed childNode as its parent, so it sits under this element as
        ' "KeisenType".
        Call Me.KeisenType.WriteXML(XML, childNode, "KeisenType")

    End Sub

End Class
