''' <summary>
''' 学習のようすの設定。DetailGakkiは学期番号(1～3、9:年間)で引く。
''' </summary>
Public Class TsutiGakusyuYosu
    Public Property HeaderKihon As New TsutiGakusyuHeaderKihon
    Public Property DetailKihon As New TsutiGakusyuDetailKihon
    Public Property DetailGakki As New List(Of TsutiGakusyuDetailGaki)

    Public Sub New()
        For i As Integer = 0 To 9
            DetailGakki.Add(New TsutiGakusyuDetailGaki)
        Next
    End Sub

    Public Sub CopyProperty(ByVal prmDAT As TsutiGakusyuYosu)
        HeaderKihon.CopyProperty(prmDAT.HeaderKihon)
        DetailKihon.CopyProperty(prmDAT.DetailKihon)
        For Each i As Integer In TsutiYosuGaki
            DetailGakki(i).CopyProperty(prmDAT.DetailGakki(i))
        Next
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim e As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag)
        HeaderKihon.WriteXML(XML, e, "HeaderKihon")
        DetailKihon.WriteXML(XML, e, "DetailKihon")
        For Each i As Integer In TsutiYosuGaki
            DetailGakki(i).WriteXML(XML, XML.WriteTag(e, "DetailGakki", i))
        Next
    End Sub

    '保存する学期
    Public Shared ReadOnly TsutiYosuGaki() As Integer = {1, 2, 3, 9}
End Class

''' <summary>
''' 学校生活のようすの設定。DetailGakkiは学期番号(1～3、9:年間)で引き、HyokaKigo1などは
''' 編集中の学期(G_SeikatsuGaki)の値を読み書きする。
''' </summary>
Public Class TsutiSeikatsuYosu
    Public Property HeaderKihon As New TsutiSeikatuHeaderKihon
    Public Property DetailKihon As New TsutiSeikatuDetailKihon
    Public Property DetailGakki As New List(Of TsutiSeikatuDetailGaki)

    Public Sub New()
        For i As Integer = 0 To 9
            DetailGakki.Add(New TsutiSeikatuDetailGaki)
        Next
    End Sub

    Private ReadOnly Property Gaki As TsutiSeikatuDetailGaki
        Get
            Return DetailGakki(G_SeikatsuGaki)
        End Get
    End Property
    Public Property HyokaKigo1 As String
        Get
            Return Gaki.HyokaKigo(1)
        End Get
        Set(value As String)
            Gaki.HyokaKigo(1) = value
        End Set
    End Property
    Public Property HyokaKigo2 As String
        Get
            Return Gaki.HyokaKigo(2)
        End Get
        Set(value As String)
            Gaki.HyokaKigo(2) = value
        End Set
    End Property
    Public Property HyokaKigo3 As String
        Get
            Return Gaki.HyokaKigo(3)
        End Get
        Set(value As String)
            Gaki.HyokaKigo(3) = value
        End Set
    End Property
    Public Property HyokaText1 As String
        Get
            Return Gaki.HyokaText(1)
        End Get
        Set(value As String)
            Gaki.HyokaText(1) = value
        End Set
    End Property
    Public Property HyokaText2 As String
        Get
            Return Gaki.HyokaText(2)
        End Get
        Set(value As String)
            Gaki.HyokaText(2) = value
        End Set
    End Property
    Public Property HyokaText3 As String
        Get
            Return Gaki.HyokaText(3)
        End Get
        Set(value As String)
            Gaki.HyokaText(3) = value
        End Set
    End Property
    Public Property HyokaSetsumei As String
        Get
            Return Gaki.HyokaSetsumei
        End Get
        Set(value As String)
            Gaki.HyokaSetsumei = value
        End Set
    End Property
    Public Property HyokaSetsumeiFontSize As Single
        Get
            Return Gaki.HyokaSetsumeiFontSize
        End Get
        Set(value As Single)
            Gaki.HyokaSetsumeiFontSize = value
        End Set
    End Property
    Public Property HyokaSetsumeiUmu As Boolean
        Get
            Return Gaki.HyokaSetsumeiUmu
        End Get
        Set(value As Boolean)
            Gaki.HyokaSetsumeiUmu = value
        End Set
    End Property
    Public Property Retsu2Type As Enum2RetsuType
        Get
            Return Gaki.Retsu2Type
        End Get
        Set(value As Enum2RetsuType)
            Gaki.Retsu2Type = value
        End Set
    End Property
    '年間の評価の学期名
    Public Property NenkanGakiMei As String
        Get
            Return DetailGakki(9).GakkiMei
        End Get
        Set(value As String)
            DetailGakki(9).GakkiMei = value
        End Set
    End Property

    Public Sub CopyProperty(ByVal prmDAT As TsutiSeikatsuYosu)
        HeaderKihon.CopyProperty(prmDAT.HeaderKihon)
        DetailKihon.CopyPropery(prmDAT.DetailKihon)
        For Each i As Integer In TsutiGakusyuYosu.TsutiYosuGaki
            DetailGakki(i).CopyProperty(prmDAT.DetailGakki(i))
        Next
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim e As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag)
        HeaderKihon.WriteXML(XML, e, "HeaderKihon")
        DetailKihon.WriteXML(XML, e, "DetailKihon")
        For Each i As Integer In TsutiGakusyuYosu.TsutiYosuGaki
            DetailGakki(i).WriteXML(XML, XML.WriteTag(e, "DetailGakki", i))
        Next
    End Sub
End Class

''' <summary>
''' 学校生活のようすの見出しの設定
''' </summary>
Public Class TsutiSeikatuHeaderKihon
    Public Property Title As String
    Public Property Kanten As String
    Public Property Komoku As String
    Public Property Hyoka As String
    Public Property TitleUmu As Boolean
    Public Property KantenUmu As Boolean
    Public Property KomokuUmu As Boolean
    Public Property MidashiUmu As Boolean
    Public Property HyokaUmu As Boolean
    Public Property TitleFontSize As Single
    Public Property KantenFontSize As Single
    Public Property KomokuFontSize As Single
    Public Property HyokaFontSize As Single
    Public Property HdrHeight_Midashi As Integer = 20
    Public Property HdrWidth_Kanten As Integer
    Public Property HdrWidth_Naiyo As Integer
    '評価列の幅(1列表示、3列表示の1列分)
    Public Property HdrWidth_Hyoka1 As Integer
    Public Property HdrWidth_Hyoka3 As Integer
    Public Property GakkiNowFlg As Boolean
    Public Property BlankHyoki_HyokaKigo As EnumBlankType
    Public Property BlankHyoki_HyokaText As EnumBlankType
    Public Property NenkanHyokaFlg As Boolean
    Public Property RetsuNenType As EnumRetsuNenType
    Public Property GakkiDrawType As EnumGakkiDrawType = EnumGakkiDrawType.未定義

    Private Shared ReadOnly _Names() As String = {"Title", "Kanten", "Komoku", "Hyoka", "TitleUmu", "KantenUmu", "KomokuUmu", "MidashiUmu", _
        "HyokaUmu", "TitleFontSize", "KantenFontSize", "KomokuFontSize", "HyokaFontSize", "HdrHeight_Midashi", "HdrWidth_Kanten", _
        "HdrWidth_Naiyo", "HdrWidth_Hyoka1", "HdrWidth_Hyoka3", "GakkiNowFlg", "BlankHyoki_HyokaKigo", "BlankHyoki_HyokaText", _
        "NenkanHyokaFlg", "RetsuNenType", "GakkiDrawType"}

    Public Sub CopyProperty(ByVal prmDAT As TsutiSeikatuHeaderKihon)
        For Each strName As String In _Names
            CallByName(Me, strName, CallType.Let, CallByName(prmDAT, strName, CallType.Get))
        Next
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim e As System.Xml.XmlElement = XML.WriteTag(prmParent, strTag)
        For Each strName As String In _Names
            XML.WriteProperty(e, strName, CallByName(Me, strName, CallType.Get))
        Next
    End Sub
End Class
