''' <summary>
''' Holds a set of display settings, grouped by name prefix into text values, Single font sizes and
''' Booleans ending in Umu, with an Integer and image fields for the Waku group and a lone FinPrint
''' flag. CopyProperty overwrites every property of this instance from another instance. WriteXML
''' writes the values under a new element through the TsutiXml helper. The two methods share no
''' state beyond the properties themselves, and neither needs to run before the other. A property
''' added to the class has to be added to both methods by hand, or it is left out of copies or of
''' the XML.
''' </summary>
Public Class TsutiSyuBunsyo
    ''' <summary>
    ''' The groups are not uniform: Gakunen has only a flag and a size, Jido and SeiYMD have a title
    ''' and sizes but no text value of their own, and the Bunsyo groups each carry text, size and
    ''' flag.
    ''' </summary>
    Public Property Title As String
    Public Property TitleFontSize As Single
    Public Property TitleUmu As Boolean
    ''' <summary>
    ''' This is the only font name in the class; every other group carries just a size.
    ''' </summary>
    Public Property TitleFontName As String

    Public Property SyuryoYMD As String
    Public Property SyuryoYMDFontSize As Single
    Public Property SyuryoYMDUmu As Boolean

    Public Property GakunenUmu As Boolean
    Public Property GakunenFontSize As Single

    Public Property GakoTitle As String
    Public Property GakoTitleFontSize As Single
    Public Property Gako As String
    Public Property GakoFontSize As Single
    Public Property GakoUmu As Boolean

    Public Property Kocho As String
    Public Property KochoFontSize As Single
    Public Property KochoUmu As Boolean
    Public Property KochoTitle As String
    Public Property KochoTitleFontSize As Single

    Public Property JidoFontSize As Single
    Public Property JidoUmu As Boolean
    Public Property JidoTitle As String
    Public Property JidoTitleFontSize As Single

    Public Property SeiYMDFontSize As Single
    Public Property SeiYMDUmu As Boolean
    Public Property SeiYMDTitle As String
    Public Property SeiYMDTitleFontSize As Single

    Public Property Bunsyo1 As String
    Public Property Bunsyo1FontSize As Single
    Public Property Bunsyo1Umu As Boolean
    Public Property Bunsyo2 As String
    Public Property Bunsyo2FontSize As Single
    Public Property Bunsyo2Umu As Boolean
    Public Property Bunsyo3 As String
    Public Property Bunsyo3FontSize As Single
    Public Property Bunsyo3Umu As Boolean
    Public Property Bunsyo4 As String
    Public Property Bunsyo4FontSize As Single
    Public Property Bunsyo4Umu As Boolean

    Public Property WakuLine As Integer
    Public Property WakuLineUmu As Boolean
    ''' <summary>
    ''' WakuImage and WakuImageFileName are separate properties, and CopyProperty copies each on its
    ''' own.
    ''' </summary>
    Public Property WakuImage As String
    Public Property WakuImageFileName As String
    Public Property WakuImageUmu As Boolean

    Public Property FinPrint As Boolean

    ''' <summary>
    ''' Assigns each property from prmDAT in turn. Every property here is a String or a value type,
    ''' and strings are immutable, so later changes to either instance do not show in the other. If
    ''' prmDAT is Nothing, the first read raises NullReferenceException before anything on Me has
    ''' changed. Passing Me itself does no harm, since each assignment writes back the value it
    ''' read.
    ''' </summary>
    Public Sub CopyProperty(prmDAT As TsutiSyuBunsyo)
        Me.Title = prmDAT.Title
        Me.TitleFontSize = prmDAT.TitleFontSize
        Me.TitleUmu = prmDAT.TitleUmu
        Me.TitleFontName = prmDAT.TitleFontName

        Me.SyuryoYMD = prmDAT.SyuryoYMD
        Me.SyuryoYMDFontSize = prmDAT.SyuryoYMDFontSize
        Me.SyuryoYMDUmu = prmDAT.SyuryoYMDUmu

        Me.GakunenUmu = prmDAT.GakunenUmu
        Me.GakunenFontSize = prmDAT.GakunenFontSize

        Me.GakoTitle = prmDAT.GakoTitle
        Me.GakoTitleFontSize = prmDAT.GakoTitleFontSize
        Me.Gako = prmDAT.Gako
        Me.GakoFontSize = prmDAT.GakoFontSize
        Me.GakoUmu = prmDAT.GakoUmu

        Me.Kocho = prmDAT.Kocho
        Me.KochoFontSize = prmDAT.KochoFontSize
        Me.KochoUmu = prmDAT.KochoUmu
        Me.KochoTitle = prmDAT.KochoTitle
        Me.KochoTitleFontSize = prmDAT.KochoTitleFontSize

        Me.JidoFontSize = prmDAT.JidoFontSize
        Me.JidoUmu = prmDAT.JidoUmu
        Me.JidoTitle = prmDAT.JidoTitle
        Me.JidoTitleFontSize = prmDAT.JidoTitleFontSize

        Me.SeiYMDFontSize = prmDAT.SeiYMDFontSize
        Me.SeiYMDUmu = prmDAT.SeiYMDUmu
        Me.SeiYMDTitle = prmDAT.SeiYMDTitle
        Me.SeiYMDTitleFontSize = prmDAT.SeiYMDTitleFontSize

        Me.Bunsyo1 = prmDAT.Bunsyo1
        Me.Bunsyo1FontSize = prmDAT.Bunsyo1FontSize
        Me.Bunsyo1Umu = prmDAT.Bunsyo1Umu
        Me.Bunsyo2 = prmDAT.Bunsyo2
        Me.Bunsyo2FontSize = prmDAT.Bunsyo2FontSize
        Me.Bunsyo2Umu = prmDAT.Bunsyo2Umu
        Me.Bunsyo3 = prmDAT.Bunsyo3
        Me.Bunsyo3FontSize = prmDAT.Bunsyo3FontSize
        Me.Bunsyo3Umu = prmDAT.Bunsyo3Umu
        Me.Bunsyo4 = prmDAT.Bunsyo4
        Me.Bunsyo4FontSize = prmDAT.Bunsyo4FontSize
        Me.Bunsyo4Umu = prmDAT.Bunsyo4Umu

        Me.WakuLine = prmDAT.WakuLine
        Me.WakuLineUmu = prmDAT.WakuLineUmu
        Me.WakuImage = prmDAT.WakuImage
        Me.WakuImageFileName = prmDAT.WakuImageFileName
        Me.WakuImageUmu = prmDAT.WakuImageUmu

        ' FinPrint is copied like the rest, so a copy takes the source's value of it too.
        Me.FinPrint = prmDAT.FinPrint
    End Sub

    ''' <summary>
    ''' Creates one child element named strTag under prmParent and writes the values into it in
    ''' declaration order. The key strings are literals, so renaming a property leaves its key in
    ''' the XML unchanged unless the literal is edited too.
    ''' </summary>
    Public Sub WriteXML(XML As TsutiXml, prmParent As System.Xml.XmlElement, strTag As String)
        ' Every later WriteProperty call targets Child rather than prmParent, so all values end up
        ' nested under the strTag element.
        Dim Child As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)
        ' Each call passes the key string, the current value and -1, the same third argument used
        ' when the tag was created.
        XML.WriteProperty(Child, "Title", Me.Title, -1)
        XML.WriteProperty(Child, "TitleFontSize", Me.TitleFontSize, -1)
        XML.WriteProperty(Child, "TitleUmu", Me.TitleUmu, -1)
        XML.WriteProperty(Child, "TitleFontName", Me.TitleFontName, -1)

        XML.WriteProperty(Child, "SyuryoYMD", Me.SyuryoYMD, -1)
        XML.WriteProperty(Child, "SyuryoYMDFontSize", Me.SyuryoYMDFontSize, -1)
        XML.WriteProperty(Child, "SyuryoYMDUmu", Me.SyuryoYMDUmu, -1)

        XML.WriteProperty(Child, "GakunenUmu", Me.GakunenUmu, -1)
        XML.WriteProperty(Child, "GakunenFontSize", Me.GakunenFontSize, -1)

        XML.WriteProperty(Child, "GakoTitle", Me.GakoTitle, -1)
        XML.WriteProperty(Child, "GakoTitleFontSize", Me.GakoTitleFontSize, -1)
        XML.WriteProperty(Child, "Gako", Me.Gako, -1)
        XML.WriteProperty(Child, "GakoFontSize", Me.GakoFontSize, -1)
        XML.WriteProperty(Child, "GakoUmu", Me.GakoUmu, -1)

        XML.WriteProperty(Child, "Kocho", Me.Kocho, -1)
        XML.WriteProperty(Child, "KochoFontSize", Me.KochoFontSize, -1)
        XML.WriteProperty(Child, "KochoUmu", Me.KochoUmu, -1)
        XML.WriteProperty(Child, "KochoTitle", Me.KochoTitle, -1)
        XML.WriteProperty(Child, "KochoTitleFontSize", Me.KochoTitleFontSize, -1)

        XML.WriteProperty(Child, "JidoFontSize", Me.JidoFontSize, -1)
        XML.WriteProperty(Child, "JidoUmu", Me.JidoUmu, -1)
        XML.WriteProperty(Child, "JidoTitle", Me.JidoTitle, -1)
        XML.WriteProperty(Child, "JidoTitleFontSize", Me.JidoTitleFontSize, -1)

        XML.WriteProperty(Child, "SeiYMDFontSize", Me.SeiYMDFontSize, -1)
        XML.WriteProperty(Child, "SeiYMDUmu", Me.SeiYMDUmu, -1)
        XML.WriteProperty(Child, "SeiYMDTitle", Me.SeiYMDTitle, -1)
        XML.WriteProperty(Child, "SeiYMDTitleFontSize", Me.SeiYMDTitleFontSize, -1)

        XML.WriteProperty(Child, "Bunsyo1", Me.Bunsyo1, -1)
        XML.WriteProperty(Child, "Bunsyo1FontSize", Me.Bunsyo1FontSize, -1)
        XML.WriteProperty(Child, "Bunsyo1Umu", Me.Bunsyo1Umu, -1)
        XML.WriteProperty(Child, "Bunsyo2", Me.Bunsyo2, -1)
        XML.WriteProperty(Child, "Bunsyo2FontSize", Me.Bunsyo2FontSize, -1)
        XML.WriteProperty(Child, "Bunsyo2Umu", Me.Bunsyo2Umu, -1)
        XML.WriteProperty(Child, "Bunsyo3", Me.Bunsyo3, -1)
        XML.WriteProperty(Child, "Bunsyo3FontSize", Me.Bunsyo3FontSize, -1)
        XML.WriteProperty(Child, "Bunsyo3Umu", Me.Bunsyo3Umu, -1)
        XML.WriteProperty(Child, "Bunsyo4", Me.Bunsyo4, -1)
        XML.WriteProperty(Child, "Bunsyo4FontSize", Me.Bunsyo4FontSize, -1)
        XML.WriteProperty(Child, "Bunsyo4Umu", Me.Bunsyo4Umu, -1)

        ' WakuLine is the only Integer written; every other value here is a String, Single or
        ' Boolean.
        XML.WriteProperty(Child, "WakuLine", Me.WakuLine, -1)
        XML.WriteProperty(Child, "WakuLineUmu", Me.WakuLineUmu, -1)
        ' WakuImage has no call here, although CopyProperty copies it; only the file name is
        ' written.
        XML.WriteProperty(Child, "WakuImageFileName", Me.WakuImageFileName, -1)
        XML.WriteProperty(Child, "WakuImageUmu", Me.WakuImageUmu, -1)

        ' FinPrint is written last, so it is the final entry under Child; a new property written
        ' after this call keeps the XML order in step with the declarations.
        XML.WriteProperty(Child, "FinPrint", Me.FinPrint, -1)

    End Sub

End Class
