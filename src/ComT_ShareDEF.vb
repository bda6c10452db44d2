' Holds layout settings and working data for a form: font sizes, character counts and alignments
' for subject, item and evaluation text, per-term display flags and row heights, plus per-grade
' page work areas. Each settings class copies field by field from another instance and writes its
' values through TsutiXml.WriteProperty. TsutiWorks builds a fixed tree: seven TsutiWork entries,
' each with four TsutiWorkPage objects, and each page starts with two TsutiSubWork1 items and one
' TsutiSubWork2. TsutiWaku is a label that paints a blue border over its normal drawing.
Option Strict Off
Option Explicit On

Public Class TsutiTokuGakuDetailKihon
    Public Property SubjectNameFontSize As Single
    Public Property KomokuFontSize As Single
    Public Property KomokuMojisu As Integer
    Public Property HyokaFontSize As Single
    Public Property HyokaMojisu As Integer
    Public Property SubjectNameTextAlign As System.Drawing.ContentAlignment
    Public Property KomokuTextAlign As System.Drawing.ContentAlignment
    Public Property HyokaTextAlign As System.Drawing.ContentAlignment

    ''' <summary>
    ''' このクラスのプロパティをコピーする
    ''' </summary>
    ''' <param name="prmDAT">コピー元</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiTokuGakuDetailKihon)

        ' All eight properties are Single, Integer or enum value types, so after the copy this
        ' instance shares no state with prmDAT; a Nothing prmDAT throws NullReferenceException
        ' here.
        SubjectNameFontSize = prmDAT.SubjectNameFontSize
        KomokuFontSize = prmDAT.KomokuFontSize
        KomokuMojisu = prmDAT.KomokuMojisu
        HyokaFontSize = prmDAT.HyokaFontSize
        HyokaMojisu = prmDAT.HyokaMojisu

        SubjectNameTextAlign = prmDAT.SubjectNameTextAlign
        KomokuTextAlign = prmDAT.KomokuTextAlign
        HyokaTextAlign = prmDAT.HyokaTextAlign
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)

        ' All eight properties go under the element returned by WriteTag for strTag, not under
        ' prmParent, so each call nests its values under its own tag.
        Dim prm As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)

        XML.WriteProperty(prm, "SubjectNameFontSize", SubjectNameFontSize, -1)
        XML.WriteProperty(prm, "KomokuFontSize", KomokuFontSize, -1)
        XML.WriteProperty(prm, "KomokuMojisu", KomokuMojisu, -1)
        XML.WriteProperty(prm, "HyokaFontSize", HyokaFontSize, -1)
        XML.WriteProperty(prm, "HyokaMojisu", HyokaMojisu, -1)
        XML.WriteProperty(prm, "SubjectNameTextAlign", SubjectNameTextAlign, -1)
        XML.WriteProperty(prm, "KomokuTextAlign", KomokuTextAlign, -1)
        XML.WriteProperty(prm, "HyokaTextAlign", HyokaTextAlign, -1)

    End Sub
End Class

Public Class TsutiTokuGakuDetailGaki
    Public Property Hyoji As Boolean
    Public Property GakkiMei As String


    ''' <summary>
    ''' RowCount and every RowHeight start at -1 instead of the Integer default of 0; CopyProperty
    ''' and WriteXML pass these values on unchanged.
    ''' </summary>
    Public Property RowCount As Integer = -1
    Public Property RowHeight1 As Integer = -1
    Public Property RowHeight2 As Integer = -1
    Public Property RowHeight3 As Integer = -1
    Public Property RowHeight4 As Integer = -1
    Public Property RowHeight5 As Integer = -1
    Public Property RowHeight6 As Integer = -1
    Public Property RowHeight7 As Integer = -1
    Public Property RowHeight8 As Integer = -1
    Public Property RowHeight9 As Integer = -1
    Public Property RowHeight10 As Integer = -1
    Public Property RowHeight11 As Integer = -1
    Public Property RowHeight12 As Integer = -1
    Public Property RowHeight13 As Integer = -1

    Public Property RowHeight14 As Integer = -1
    Public Property RowHeight15 As Integer = -1

    ''' <summary>
    ''' このクラスのプロパティをコピーする
    ''' </summary>
    ''' <param name="prmDAT">コピー元</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiTokuGakuDetailGaki)

        Hyoji = prmDAT.Hyoji
        ' Only the string reference is copied, but .NET strings are immutable, so a later
        ' assignment on either object never changes the other's GakkiMei.
        GakkiMei = prmDAT.GakkiMei

        RowCount = prmDAT.RowCount

        RowHeight1 = prmDAT.RowHeight1
        RowHeight2 = prmDAT.RowHeight2
        RowHeight3 = prmDAT.RowHeight3
        RowHeight4 = prmDAT.RowHeight4
        RowHeight5 = prmDAT.RowHeight5
        RowHeight6 = prmDAT.RowHeight6
        RowHeight7 = prmDAT.RowHeight7
        RowHeight8 = prmDAT.RowHeight8
        RowHeight9 = prmDAT.RowHeight9
        RowHeight10 = prmDAT.RowHeight10
        RowHeight11 = prmDAT.RowHeight11
        RowHeight12 = prmDAT.RowHeight12
        RowHeight13 = prmDAT.RowHeight13
        RowHeight14 = prmDAT.RowHeight14
        RowHeight15 = prmDAT.RowHeight15

    End Sub

    ''' <summary>
    ''' Unlike the WriteXML above, no element of its own is created: all seventeen values are
    ''' written straight under prmParent, so the caller must pass an element meant only for them, or
    ''' they will sit beside the parent's other properties.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement)

        XML.WriteProperty(prmParent, "Hyoji", Hyoji, -1)
        XML.WriteProperty(prmParent, "GakkiMei", GakkiMei, -1)

        XML.WriteProperty(prmParent, "RowCount", RowCount, -1)
        XML.WriteProperty(prmParent, "RowHeight1", RowHeight1, -1)
        XML.WriteProperty(prmParent, "RowHeight2", RowHeight2, -1)
        XML.WriteProperty(prmParent, "RowHeight3", RowHeight3, -1)
        XML.WriteProperty(prmParent, "RowHeight4", RowHeight4, -1)
        XML.WriteProperty(prmParent, "RowHeight5", RowHeight5, -1)
        XML.WriteProperty(prmParent, "RowHeight6", RowHeight6, -1)
        XML.WriteProperty(prmParent, "RowHeight7", RowHeight7, -1)
        XML.WriteProperty(prmParent, "RowHeight8", RowHeight8, -1)
        XML.WriteProperty(prmParent, "RowHeight9", RowHeight9, -1)
        XML.WriteProperty(prmParent, "RowHeight10", RowHeight10, -1)
        XML.WriteProperty(prmParent, "RowHeight11", RowHeight11, -1)
        XML.WriteProperty(prmParent, "RowHeight12", RowHeight12, -1)
        XML.WriteProperty(prmParent, "RowHeight13", RowHeight13, -1)
        XML.WriteProperty(prmParent, "RowHeight14", RowHeight14, -1)
        XML.WriteProperty(prmParent, "RowHeight15", RowHeight15, -1)

    End Sub
End Class

Public Class TsutiWaku
    Inherits Label

    Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
        ' The base label draws its background and text first, so the border is painted on top; the
        ' Using block disposes the pen after each paint.
        MyBase.OnPaint(e)
        Using p As New Pen(Color.Blue, 4)
            ' The 4-pixel stroke is centered on the rectangle's outline, and its right and bottom
            ' edges lie at Width and Height, so part of the stroke falls outside the client area
            ' and is clipped.
            e.Graphics.DrawRectangle(p, Me.ClientRectangle)
        End Using
    End Sub
End Class

Public Class TsutiWorks
    Inherits List(Of TsutiWork)

    Sub New()
        ' Creates seven entries for Nen 0 to 6 in order, so each entry's Nen equals its list
        ' index: Me(3).Nen is 3.
        For i As Integer = 0 To 6
            Me.Add(New TsutiWork(i))
        Next
    End Sub
End Class
Public Class TsutiWork
    Public Property Nen As Integer
    ''' <summary>
    ''' All four pages are built along with each TsutiWork, so none of them is Nothing after
    ''' construction unless a caller assigns Nothing.
    ''' </summary>
    Public Property HYOSHI As New TsutiWorkPage
    Public Property GAKUSYU As New TsutiWorkPage
    Public Property SEIKATSU As New TsutiWorkPage
    Public Property SYURYOSYO As New TsutiWorkPage
    Public Sub New(ByVal prmNen As Integer)
        Nen = prmNen
    End Sub
End Class

Public Class TsutiWorkPage
    Public Property pudtWK1 As New List(Of TsutiSubWork1)
    Public Property pudtWK2 As New TsutiSubWork2
    Public Sub New()
        ' After construction pudtWK1 holds exactly two entries, so indexes 0 and 1 can be read
        ' without a bounds check unless the list is later changed.
        Me.pudtWK1.Add(New TsutiSubWork1)
        Me.pudtWK1.Add(New TsutiSubWork1)
    End Sub
End Class

Public Class TsutiSubWork1
    ''' <summary>
    ''' Both sizes stay at the Integer default of 0 until a caller sets them.
    ''' </summary>
    Public Property SizeSyukketsu As Integer
    Public Property SizeSyukketsuB As Integer

End Class

Public Class TsutiSubWork2

    Public Property GakkiCnt1 As Integer
    Public Property GakkiCnt2 As Integer
    Public Property KomokuCnt1 As Integer
    Public Property KomokuCnt2 As Integer
    Public Property HeiA1 As Integer
    Public Property HeiA2 As Integer
    Public Property WidA1 As Integer
    Public Property WidA2 As Integer
    Public Property HeiB1 As Integer
    Public Property HeiB2 As Integer
    Public Property WidB1 As Integer
    Public Property WidB2 As Integer
    Public Property GakkiLabel1 As Integer
    Public Property GakkiLabel2 As Integer
    Public Property TenkaiHoko1 As Integer
    Public Property TenkaiHoko2 As Integer

End Class
