' Holds the display settings of one detail entry that belongs to a parent TsutiSogoGakusyu, copies
' them from another entry, and writes them as flat properties into an XML element. Setting Hyoji
' reaches into shared parent state: once the parent reports Loaded, it resets the parent's
' Detail(0), Detail(1) and Detail(2) to sizes 25, 25 and 50 with SizeType 2. Size and SizeEx both
' set the same backing field, but only SizeEx changes SizeType.
Imports System.Xml

Imports PRJ_TsutiSakusei.mdlDefine

Public Class TsutiSogoGakusyuDetail
    Private _Hyoji As Boolean
    Private _Parent As TsutiSogoGakusyu
    Private _Size As Single

    Public Property Hyoji As Boolean
        Get
            Return _Hyoji
        End Get
        Set(value As Boolean)
            _Hyoji = value
            ' This reset runs on every Hyoji assignment after load, including those made by
            ' CopyProperty. It needs the parent to have at least three Detail entries.
            If _Parent.Loaded Then
                _Parent.Detail(0).Size = 25.0F
                _Parent.Detail(1).Size = 25.0F
                _Parent.Detail(2).Size = 50.0F
                _Parent.Detail(0).SizeType = 2
                _Parent.Detail(1).SizeType = 2
                _Parent.Detail(2).SizeType = 2
            End If
        End Set
    End Property
    Public Property Title As String
    Public Property Field As String
    Public Property LinkFlg As Boolean
    Public Property SizeFlg As Boolean
    Public Property SizeType As Integer = 0
    Public Property Size As Single
        Get
            Return (_Size)
        End Get
        Set(value As Single)
            _Size = value
        End Set
    End Property
    Public Property DtlMidashiFontSize As Single
    Public Property DtlTextFontSize As Single
    Public Property MojiSu As Integer

    Public Sub New(prmParent As TsutiSogoGakusyu)
        _Parent = prmParent
    End Sub

    Public Property SizeEx As Single
        Get
            Return Size
        End Get
        Set(value As Single)
            ' Writes the same field as Size, then sets SizeType to 1. The plain Size setter leaves
            ' SizeType as it was.
            _Size = value
            SizeType = 1
        End Set
    End Property

    Public Sub CopyProperty(prmDAT As TsutiSogoGakusyuDetail)
        ' If the parent is loaded, this assignment triggers the size reset. If this entry is one
        ' of Detail(0..2), the next Size and SizeType copies then overwrite its reset values with
        ' the source's values.
        Hyoji = prmDAT.Hyoji
        Title = prmDAT.Title
        Field = prmDAT.Field
        LinkFlg = prmDAT.LinkFlg
        SizeFlg = prmDAT.SizeFlg
        SizeType = prmDAT.SizeType
        Size = prmDAT.Size
        DtlMidashiFontSize = prmDAT.DtlMidashiFontSize
        DtlTextFontSize = prmDAT.DtlTextFontSize
        MojiSu = prmDAT.MojiSu
    End Sub
    '記録 XML書き込み
    Public Sub WriteXML(XML As TsutiXml, prmParent As XmlElement)
        ' Properties go straight into prmParent. No child tag is created here, so the caller must
        ' supply the element for this entry.
        XML.WriteProperty(prmParent, "Hyoji", Hyoji)
        XML.WriteProperty(prmParent, "Title", Title)
        XML.WriteProperty(prmParent, "Field", Field)
        XML.WriteProperty(prmParent, "LinkFlg", LinkFlg)
        XML.WriteProperty(prmParent, "SizeFlg", SizeFlg)
        XML.WriteProperty(prmParent, "SizeType", SizeType)
        XML.WriteProperty(prmParent, "Size", Size)
        XML.WriteProperty(prmParent, "DtlMidashiFontSize", DtlMidashiFontSize)
        XML.WriteProperty(prmParent, "DtlTextFontSize", DtlTextFontSize)
        XML.WriteProperty(prmParent, "MojiSu", MojiSu)
    End Sub
End Class
