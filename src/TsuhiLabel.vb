' Holds one label's display settings: its text, its title, their font sizes, underline flags with
' a TsutiKeisenType for each, and a count used to divide a title. CopyProperty copies these
' settings from another instance. WriteXML stores them as child elements of a TsutiXml document.
' The element names equal the property names, which are the names TsutiXml.LoadTag looks up by
' reflection when reading a file back.
Imports System.Xml

Public Class TsuhiLabel

    ''' <summary>
    ''' 実際に表示する文字列
    ''' </summary>
    Public Property Text As String

    ''' <summary>
    '''  F4フォームにおいて表示する文字列(「普通郡」など)
    ''' </summary>
    Public Property Title As String

    ''' <summary>
    '''  F4フォームにおいて表示する文字列(「普通郡」など)のフォントサイズ
    ''' </summary>
    Public Property TitleFontSize As Single

    ''' <summary>
    ''' テキストのフォントサイズ
    ''' </summary>
    Public Property FontSize As Single

    ''' <summary>
    ''' 下線を引くならTrue
    ''' </summary>
    Public Property TitleKeisen As Boolean

    ''' <summary>
    ''' Titleに引く下線の種類
    ''' </summary>
    Public Property TitleKeisenType As New TsutiKeisenType

    ''' <summary>
    ''' 下線を引くならTrue
    ''' </summary>
    Public Property Keisen As Boolean

    ''' <summary>
    ''' Keisenに引く下線の種類
    ''' </summary>
    Public Property KeisenType As New TsutiKeisenType

    ''' <summary>
    ''' 案内書類でTitleと外2と括弧内文字列を区切る時の割り付け数　Hanreikit系
    ''' </summary>
    Public Property KintoWarituke As Integer = -1


    ''' ----------------------------------------
    ''' <summary>
    '''   受け渡し用クラスからプロパティを
    '''   コピーする。
    ''' </summary>
    ''' <param name="prmDAT"> コピー元 </param>
    ''' ----------------------------------------
    Public Sub CopyProperty(prmDAT As TsuhiLabel)

        Text = prmDAT.Text
        Title = prmDAT.Title
        TitleFontSize = prmDAT.TitleFontSize
        FontSize = prmDAT.FontSize
        TitleKeisen = prmDAT.TitleKeisen
        ' A new TsutiKeisenType is built from the source's value, so this label gets its own
        ' instance and does not keep the source's reference.
        TitleKeisenType = New TsutiKeisenType(prmDAT.TitleKeisenType)
        Keisen = prmDAT.Keisen
        KeisenType = New TsutiKeisenType(prmDAT.KeisenType)
        KintoWarituke = prmDAT.KintoWarituke

    End Sub

#Region "書込"

    Public Sub WriteXML(ByVal XML As TsutiXml, _
                        ByVal prmParent As XmlElement, _
                        ByVal strTag As String)

        ' No index is passed, so the element gets no index attribute, and a Nothing parent places
        ' it directly under ROOT.
        Dim elTsuhiLabel As XmlElement = XML.WriteTag(prmParent, strTag)

        ' WriteProperty turns each value into text, so Singles become their string form and
        ' Booleans become "True" or "False". SetProperty's reader accepts only the exact "True" as
        ' True.
        XML.WriteProperty(elTsuhiLabel, "Text", Me.Text)
        XML.WriteProperty(elTsuhiLabel, "Title", Me.Title)
        XML.WriteProperty(elTsuhiLabel, "TitleFontSize", Me.TitleFontSize)
        XML.WriteProperty(elTsuhiLabel, "FontSize", Me.FontSize)

        XML.WriteProperty(elTsuhiLabel, "TitleKeisen", Me.TitleKeisen)
        ' The default of -1 is written too, so a label that never set KintoWarituke reads back as
        ' -1.
        XML.WriteProperty(elTsuhiLabel, "KintoWarituke", Me.KintoWarituke)
        ' The underline type writes its own nested element under this label's element, which
        ' LoadTag later reaches by recursion.
        Me.TitleKeisenType.WriteXML(XML, elTsuhiLabel, "TitleKeisenType")


        XML.WriteProperty(elTsuhiLabel, "Keisen", Me.Keisen)
        Me.KeisenType.WriteXML(XML, elTsuhiLabel, "KeisenType")

    End Sub

#End Region

End Class
