''' <summary>
''' Holds the settings for a text block tied to a tag name: a title, font sizes, ruled lines, a
''' column-width ratio and a row height. These settings can be copied from another instance or saved
''' to XML, and both paths cover the same nine properties, with KeisenType handled as a nested
''' object.
''' </summary>
Public Class TsutiMokuhyo
    ''' <summary>テキスト</summary>
    Public Property Text As String
    ''' <summary>タグ名</summary>
    Public Property Target As String
    ''' <summary>タイトル</summary>
    Public Property Title As String
    ''' <summary>タイトルフォントサイズ</summary>
    Public Property TitleFontSize As Single
    ''' <summary>フォントサイズ</summary>
    Public Property FontSize As Single

    ''' <summary>罫線</summary>
    Public Property Keisen As Boolean
    ''' <summary>罫線パターン</summary>
    Public Property KeisenType As New TsutiKeisenType()
    ''' <summary>行幅（列内に指定した比率になるよう列幅に対する比率を保持）</summary>
    Public Property ColumnWidth As Single
    ''' <summary>行高さ</summary>
    Public Property RowHeight As Single
    ''' <summary>印字エリアにロード</summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiMokuhyo)
        Me.Text = prmDAT.Text
        Me.Target = prmDAT.Target
        Me.Title = prmDAT.Title
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.FontSize = prmDAT.FontSize

        Me.Keisen = prmDAT.Keisen
        ' A new instance is built from the source's pattern, so the two objects do not share one
        ' TsutiKeisenType.
        Me.KeisenType = New TsutiKeisenType(prmDAT.KeisenType)
        Me.ColumnWidth = prmDAT.ColumnWidth
        Me.RowHeight = prmDAT.RowHeight

    End Sub
    ''' <summary>XMLへ出力</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim objTag As Xml.XmlElement
        ' Every value is written under a new element named by strTag, including the nested
        ' KeisenType output.
        objTag = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(objTag, "Text", Me.Text, -1)
        XML.WriteProperty(objTag, "Target", Me.Target, -1)
        XML.WriteProperty(objTag, "Title", Me.Title, -1)
        XML.WriteProperty(objTag, "TitleFontSize", Me.TitleFontSize, -1)
        XML.WriteProperty(objTag, "FontSize", Me.FontSize, -1)

        XML.WriteProperty(objTag, "Keisen", Me.Keisen, -1)
        Me.KeisenType.WriteXML(XML, objTag, "KeisenType")

        ' ColumnWidth is saved as the stored ratio, in the same order CopyProperty copies it.
        XML.WriteProperty(objTag, "ColumnWidth", Me.ColumnWidth, -1)
        XML.WriteProperty(objTag, "RowHeight", Me.RowHeight, -1)

    End Sub
End Class
