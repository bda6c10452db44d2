''' <summary>
''' Holds a set of ten values (flags, strings, two font sizes and two ContentAlignment values) and
''' copies or writes them out. The copy constructor builds a new instance from another one, while
''' CopyProperty overwrites an existing one. WriteXML passes each value to TsutiXml.WriteProperty.
''' </summary>
Public Class TsutiSyuketsuDetail
    Property Hyoji As Boolean
    Property Title As String
    Property Field As String
    Property FontSize1 As Single
    Property FontSize2 As Single
    Property TextAlign1 As System.Drawing.ContentAlignment
    Property TextAlign2 As System.Drawing.ContentAlignment
    Property SampleText As String
    Property SlashFlg As Boolean
    ''' <summary>
    ''' ﾜｰｸ領域
    ''' </summary>
    Property Work As String

    Sub New()
    End Sub

    ''' <summary>
    ''' Copies all ten properties from prmSource; strings are shared by reference. A Nothing
    ''' prmSource throws NullReferenceException.
    ''' </summary>
    Sub New(prmSource As TsutiSyuketsuDetail)
        MyClass.Hyoji = prmSource.Hyoji
        MyClass.Title = prmSource.Title
        MyClass.Field = prmSource.Field
        MyClass.FontSize1 = prmSource.FontSize1
        MyClass.FontSize2 = prmSource.FontSize2
        MyClass.TextAlign1 = prmSource.TextAlign1
        MyClass.TextAlign2 = prmSource.TextAlign2
        MyClass.SampleText = prmSource.SampleText
        MyClass.SlashFlg = prmSource.SlashFlg
        MyClass.Work = prmSource.Work
    End Sub

    ''' <summary>
    ''' Same field-by-field copy as the constructor, but into this existing instance, so every
    ''' holder of this reference sees the new values; a new property must be added here, in the
    ''' constructor and in WriteXML.
    ''' </summary>
    Sub CopyProperty(prmDAT As TsutiSyuketsuDetail)
        Me.Hyoji = prmDAT.Hyoji
        Me.Title = prmDAT.Title
        Me.Field = prmDAT.Field
        Me.FontSize1 = prmDAT.FontSize1
        Me.FontSize2 = prmDAT.FontSize2
        Me.TextAlign1 = prmDAT.TextAlign1
        Me.TextAlign2 = prmDAT.TextAlign2
        Me.SampleText = prmDAT.SampleText
        Me.SlashFlg = prmDAT.SlashFlg
        Me.Work = prmDAT.Work
    End Sub

    Public Sub WriteXML(XML As TsutiXml, prmParent As System.Xml.XmlElement)
        ' The key comes from NameOf, so renaming a property changes what is written.
        XML.WriteProperty(prmParent, NameOf(Hyoji), MyClass.Hyoji, -1)
        XML.WriteProperty(prmParent, NameOf(Title), MyClass.Title, -1)
        XML.WriteProperty(prmParent, NameOf(Field), MyClass.Field, -1)
        XML.WriteProperty(prmParent, NameOf(FontSize1), MyClass.FontSize1, -1)
        XML.WriteProperty(prmParent, NameOf(FontSize2), MyClass.FontSize2, -1)
        XML.WriteProperty(prmParent, NameOf(TextAlign1), MyClass.TextAlign1, -1)
        XML.WriteProperty(prmParent, NameOf(TextAlign2), MyClass.TextAlign2, -1)
        XML.WriteProperty(prmParent, NameOf(SampleText), MyClass.SampleText, -1)
        XML.WriteProperty(prmParent, NameOf(SlashFlg), MyClass.SlashFlg, -1)
        XML.WriteProperty(prmParent, NameOf(Work), MyClass.Work, -1)
    End Sub
End Class
