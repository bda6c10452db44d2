''' <summary>
''' Holds one column group's settings: three parallel string lists (HyokaKigo, HyokaText,
''' HyoteiKigo), plus flags, a caption, an explanation text with its font size and alignment, and
''' Dankai. The constructor gives each list six slots. CopyProperty and WriteXML use only slots 1 to
''' 5, so slot 0 is never copied or written. WriteXML writes straight into the parent element it is
''' given and does not create a child tag of its own.
''' </summary>
Public Class TsutiGakusyuDetailGaki

    Public Property RetsuSu As Integer
    Public Property Hyoji As Boolean

    Public Property HyoteiUmu As Boolean
    Public Property HyokaKigo As New List(Of String)
    Public Property HyokaText As New List(Of String)
    Public Property HyoteiKigo As New List(Of String)

    Public Property Retsu2Type As Enum2RetsuType
    Public Property Retsu2TypeSave As Enum2RetsuType
    Public Property GakkiMei As String
    Public Property HyokaSetsumei As String
    Public Property HyokaSetsumeiUmu As Boolean
    Public Property HyokaSetsumeiFontSize As Single
    Public Property HyokaSetsumeiTextAlign As ContentAlignment
    Public Property Dankai As Integer

    Public Sub New()
        ' Six entries are added so that indexes 1 to 5 exist. The lists are never resized
        ' afterwards, so CopyProperty and WriteXML throw if any list is later replaced by one with
        ' fewer than six entries.
        For i As Integer = 0 To 5
            HyokaKigo.Add(String.Empty)
            HyokaText.Add(String.Empty)
            HyoteiKigo.Add(String.Empty)

        Next
    End Sub

    ''' <summary>
    ''' Copies values into this instance's existing lists instead of taking over prmDAT's list
    ''' objects, so later edits to either instance stay separate. prmDAT must not be Nothing.
    ''' </summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiGakusyuDetailGaki)
        Me.RetsuSu = prmDAT.RetsuSu
        Me.Hyoji = prmDAT.Hyoji
        Me.HyoteiUmu = prmDAT.HyoteiUmu
        For i As Integer = 1 To 5
            Me.HyokaKigo(i) = prmDAT.HyokaKigo(i)
        Next
        For i As Integer = 1 To 5
            Me.HyokaText(i) = prmDAT.HyokaText(i)
        Next
        For i As Integer = 1 To 5
            Me.HyoteiKigo(i) = prmDAT.HyoteiKigo(i)
        Next
        Me.Retsu2Type = prmDAT.Retsu2Type
        Me.GakkiMei = prmDAT.GakkiMei
        Me.HyokaSetsumei = prmDAT.HyokaSetsumei
        Me.HyokaSetsumeiUmu = prmDAT.HyokaSetsumeiUmu
        Me.HyokaSetsumeiFontSize = prmDAT.HyokaSetsumeiFontSize
        Me.HyokaSetsumeiTextAlign = prmDAT.HyokaSetsumeiTextAlign
        Me.Dankai = prmDAT.Dankai
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As Xml.XmlElement)
        XML.WriteProperty(prmParent, "RetsuSu", Me.RetsuSu, -1)
        XML.WriteProperty(prmParent, "Hyoji", Me.Hyoji, -1)
        XML.WriteProperty(prmParent, "HyoteiUmu", Me.HyoteiUmu, -1)
        ' The last argument is -1 for single values and the slot number for list entries. Each
        ' list is therefore written as five calls under one name, told apart by the numbers 1 to
        ' 5.
        For i As Integer = 1 To 5
            XML.WriteProperty(prmParent, "HyokaKigo", Me.HyokaKigo(i), i)
        Next
        For i As Integer = 1 To 5
            XML.WriteProperty(prmParent, "HyokaText", Me.HyokaText(i), i)
        Next
        For i As Integer = 1 To 5
            XML.WriteProperty(prmParent, "HyoteiKigo", Me.HyoteiKigo(i), i)
        Next
        XML.WriteProperty(prmParent, "HyokaSetsumei", Me.HyokaSetsumei, -1)
        XML.WriteProperty(prmParent, "HyokaSetsumeiUmu", Me.HyokaSetsumeiUmu, -1)
        XML.WriteProperty(prmParent, "HyokaSetsumeiFontSize", HyokaSetsumeiFontSize, -1)
        XML.WriteProperty(prmParent, "HyokaSetsumeiTextAlign", HyokaSetsumeiTextAlign, -1)
        XML.WriteProperty(prmParent, "Retsu2Type", Me.Retsu2Type, -1)
        XML.WriteProperty(prmParent, "GakkiMei", Me.GakkiMei, -1)
        XML.WriteProperty(prmParent, "Dankai", Me.Dankai, -1)
    End Sub

End Class
