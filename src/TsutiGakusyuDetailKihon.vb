''' <summary>
''' Holds font sizes and text alignments for five areas (subject name, Kanten, Komoku, Hyoka,
''' Hyotei), plus one KantenKintoWarituke value, with a copy routine and an XML writer. CopyProperty
''' takes over all eleven values from another instance. WriteXML emits those same eleven values
''' inside a new child element whose name the caller supplies.
''' </summary>
Public Class TsutiGakusyuDetailKihon

    '*** Font
    Public Property SubjectNameFontSize As Single
    Public Property KantenFontSize As Single
    Public Property KomokuFontSize As Single
    Public Property HyokaFontSize As Single
    Public Property HyoteiFontSize As Single

    Public Property SubjectNameTextAlign As ContentAlignment
    Public Property KantenTextAlign As ContentAlignment
    Public Property KomokuTextAlign As ContentAlignment
    Public Property HyokaTextAlign As ContentAlignment
    Public Property HyoteiTextAlign As ContentAlignment
    '                    欄の均等割付
    Public Property KantenKintoWarituke As Integer = -1

    Public Sub CopyProperty(ByVal prmDAT As TsutiGakusyuDetailKihon)
        Me.SubjectNameFontSize = prmDAT.SubjectNameFontSize
        Me.KantenFontSize = prmDAT.KantenFontSize
        Me.KomokuFontSize = prmDAT.KomokuFontSize
        Me.HyokaFontSize = prmDAT.HyokaFontSize
        Me.HyoteiFontSize = prmDAT.HyoteiFontSize

        Me.SubjectNameTextAlign = prmDAT.SubjectNameTextAlign
        Me.KantenTextAlign = prmDAT.KantenTextAlign
        Me.KomokuTextAlign = prmDAT.KomokuTextAlign
        Me.HyokaTextAlign = prmDAT.HyokaTextAlign
        Me.HyoteiTextAlign = prmDAT.HyoteiTextAlign
        Me.KantenKintoWarituke = prmDAT.KantenKintoWarituke
    End Sub

    ''' <summary>
    ''' Unlike TsutiGakusyuDetailGaki.WriteXML, this method puts every value under a child element
    ''' named strTag, created by WriteTag on prmParent. The caller chooses that tag name, so several
    ''' instances can sit under one parent with different tags.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As Xml.XmlElement, ByVal strTag As String)
        Dim xEle As Xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)

        XML.WriteProperty(xEle, "SubjectNameFontSize", Me.SubjectNameFontSize, -1)
        XML.WriteProperty(xEle, "KantenFontSize", Me.KantenFontSize, -1)
        XML.WriteProperty(xEle, "KomokuFontSize", Me.KomokuFontSize, -1)
        XML.WriteProperty(xEle, "HyokaFontSize", Me.HyokaFontSize, -1)
        XML.WriteProperty(xEle, "HyoteiFontSize", Me.HyoteiFontSize, -1)

        XML.WriteProperty(xEle, "SubjectNameTextAlign", Me.SubjectNameTextAlign, -1)
        XML.WriteProperty(xEle, "KantenTextAlign", Me.KantenTextAlign, -1)
        XML.WriteProperty(xEle, "KomokuTextAlign", Me.KomokuTextAlign, -1)
        XML.WriteProperty(xEle, "HyokaTextAlign", Me.HyokaTextAlign, -1)
        XML.WriteProperty(xEle, "HyoteiTextAlign", Me.HyoteiTextAlign, -1)
        XML.WriteProperty(xEle, "KantenKintoWarituke", Me.KantenKintoWarituke, -1)

    End Sub
End Class
