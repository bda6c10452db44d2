''' <summary>
''' Holds one display entry of a TsutiMitomein: a show flag, a title and a field text, each with its
''' own font size and alignment, and a flag for the closing line. Changing Hyoji marks the owning
''' TsutiMitomein as changed, so the parent given to the constructor must be set before Hyoji
''' changes. CopyProperty and WriteXML handle the same eight values but not the parent link.
''' </summary>
Public Class TsutiMitomeinDetail
    Public Property Mitomein As TsutiMitomein
    Private _Hyoji As Boolean
    Public Property Hyoji As Boolean
        Set(ByVal value As Boolean)
            ' Setting the current value returns early, so a no-op assignment does not mark the
            ' parent as changed.
            If value = _Hyoji Then Exit Property
            _Hyoji = value
            Me.Mitomein._Changed = True
        End Set
        Get
            Return _Hyoji
        End Get
    End Property
    ''' <summary>誌名</summary>
    Public Property Title As String
    ''' <summary>誌名フォントサイズ</summary>
    Public Property TitleFontSize As Single
    ''' <summary>誌名揃え方向</summary>
    Public Property TitleTextAlign As ContentAlignment

    ''' <summary>枠内</summary>
    Public Property Field As String
    ''' <summary>枠内フォントサイズ</summary>
    Public Property FieldFontSize As Single
    ''' <summary>枠内揃え方向</summary>
    Public Property FieldTextAlign As ContentAlignment

    ''' <summary>最終行に「以上」を表示しない</summary>
    Public Property LastNashiFlg As Boolean

    Public Sub New(ByVal prmParent As TsutiMitomein)
        Me.Mitomein = prmParent
    End Sub
    ''' <summary>印字エリアにロード</summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiMitomeinDetail)
        ' This copy goes through the Hyoji setter, so it can mark this object's own parent as
        ' changed; the other properties are plain assignments.
        Me.Hyoji = prmDAT.Hyoji
        Me.Title = prmDAT.Title
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.TitleTextAlign = prmDAT.TitleTextAlign
        Me.Field = prmDAT.Field
        Me.FieldFontSize = prmDAT.FieldFontSize
        Me.FieldTextAlign = prmDAT.FieldTextAlign
        Me.LastNashiFlg = prmDAT.LastNashiFlg
    End Sub
    ''' <summary>XMLへ出力</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement)
        ' Values are written straight into prmParent with no wrapping tag, so the caller supplies
        ' the element.
        XML.WriteProperty(prmParent, "Hyoji", Me.Hyoji, -1)
        XML.WriteProperty(prmParent, "Title", Me.Title, -1)
        XML.WriteProperty(prmParent, "TitleFontSize", Me.TitleFontSize, -1)
        XML.WriteProperty(prmParent, "TitleTextAlign", Me.TitleTextAlign, -1)
        XML.WriteProperty(prmParent, "Field", Me.Field, -1)
        XML.WriteProperty(prmParent, "FieldFontSize", Me.FieldFontSize, -1)
        XML.WriteProperty(prmParent, "FieldTextAlign", Me.FieldTextAlign, -1)
        XML.WriteProperty(prmParent, "LastNashiFlg", Me.LastNashiFlg, -1)
    End Sub
End Class
