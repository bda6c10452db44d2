''' <summary>
''' Holds the header settings for one layout: caption texts, show/hide flags, font sizes, text
''' alignments, row heights and column widths, plus a blank type and two option flags. GakiHeight is
''' the only property with logic; it is derived from the title-row height and the term-row height,
''' and its setter splits a requested total between the two. CopyProperty overwrites every stored
''' setting from another instance. WriteXML emits the same settings as named values under one new
''' tag. The two stored heights, not GakiHeight, are what get copied and written, so GakiHeight is
''' always rebuilt from them.
''' </summary>
Public Class TsutiTokuGakuHeaderKihon
    '/************************************************************************************/
    '/* コメント：ヘッダー項目クラス                                                     */
    '/* 履　歴：2012/07/04  V00.00 新規作成                                              */
    '/************************************************************************************/

    Private _Title As String
    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(ByVal value As String)
            _Title = value
        End Set
    End Property
    ''' <summary>
    ''' 個別版固有のオプション
    ''' </summary>
    Public Property KobetsuOption As Boolean = False
    Public Property SubjectName As String
    Public Property Komoku As String
    Public Property Hyoka As String
    Public Property TitleUmu As Boolean
    Public Property SubjectNameUmu As Boolean
    Public Property KomokuUmu As Boolean
    Public Property MidashiUmu As Boolean
    Public Property HyokaUmu As Boolean
    Public Property TitleFontSize As Single
    Public Property SubjectNameFontSize As Single
    Public Property KomokuFontSize As Single
    Public Property HyokaFontSize As Single
    Public Property GakkiFontSize As Single
    Public Property TitleTextAlign As ContentAlignment
    Public Property SubjectNameTextAlign As ContentAlignment
    Public Property KomokuTextAlign As ContentAlignment
    Public Property HyokaTextAlign As ContentAlignment
    Public Property GakkiTextAlign As ContentAlignment
    ''' <summary>
    ''' 学期欄行高さ
    ''' </summary>
    Public Property GakiHeight As Integer
        Get
            ' The combined height is not stored; it is always the sum of the two row heights, so
            ' changing either of them changes this value.
            Return HdrHeight_Midashi + HdrHeight_Gakki
        End Get
        Set(ByVal value As Integer)
            ' Keeps the current HdrHeight_Gakki and gives the title row the remainder, but never
            ' less than 8. The title row is pinned to 8 and the term row absorbs the rest. With
            ' HdrHeight_Gakki = 20, setting 50 gives Midashi 30 and Gakki 20. Setting 25 gives 25
            ' - 20 = 5 < 8, so Midashi becomes 8 and Gakki becomes 17. In both branches the sum
            ' equals the value set, so reading GakiHeight returns it unchanged.
            If value - HdrHeight_Gakki < 8 Then
                HdrHeight_Midashi = 8
                HdrHeight_Gakki = value - 8
            Else
                HdrHeight_Midashi = value - HdrHeight_Gakki
            End If
        End Set
    End Property
    ''' <summary>
    ''' 見出し行の高さ
    ''' </summary>
    Public Property HdrHeight_Midashi As Integer
    ''' <summary>
    ''' 学期欄行の高さ
    ''' </summary>
    Public Property HdrHeight_Gakki As Integer
    ''' <summary>
    ''' 見出し行「教科名称」欄の横幅
    ''' </summary>
    Public Property HdrWidth_Subject As Integer
    ''' <summary>
    ''' 見出し行「内容」欄の横幅
    ''' </summary>
    Public Property HdrWidth_Naiyo As Integer
    ''' <summary>
    ''' 見出し行「評価」欄の横幅
    ''' </summary>
    Public Property HdrWidth_Hyoka As Integer
    Public Property GakkiNowFlg As Boolean
    Public Property BlankType As EnumBlankType

    ''' <summary>
    ''' インスタンスが保持する設定情報をコピーする
    ''' </summary>
    ''' <param name="prmDAT">[IN]コピーされる値</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiTokuGakuHeaderKihon)
        '/* 項目のセット */

        Title = prmDAT.Title
        ' Every value is read from prmDAT, so passing Nothing raises an exception at the first
        ' read, before this instance has changed.
        SubjectName = prmDAT.SubjectName
        Komoku = prmDAT.Komoku
        Hyoka = prmDAT.Hyoka
        KobetsuOption = prmDAT.KobetsuOption

        TitleUmu = prmDAT.TitleUmu
        SubjectNameUmu = prmDAT.SubjectNameUmu
        KomokuUmu = prmDAT.KomokuUmu
        MidashiUmu = prmDAT.MidashiUmu
        HyokaUmu = prmDAT.HyokaUmu

        TitleFontSize = prmDAT.TitleFontSize
        SubjectNameFontSize = prmDAT.SubjectNameFontSize
        KomokuFontSize = prmDAT.KomokuFontSize
        HyokaFontSize = prmDAT.HyokaFontSize
        GakkiFontSize = prmDAT.GakkiFontSize
        TitleTextAlign = prmDAT.TitleTextAlign
        SubjectNameTextAlign = prmDAT.SubjectNameTextAlign
        KomokuTextAlign = prmDAT.KomokuTextAlign
        HyokaTextAlign = prmDAT.HyokaTextAlign
        GakkiTextAlign = prmDAT.GakkiTextAlign

        ' The two heights are assigned directly rather than through GakiHeight, so the minimum of
        ' 8 is not reapplied. The copy ends up with exactly the source's split and the same
        ' combined height.
        HdrHeight_Gakki = prmDAT.HdrHeight_Gakki
        HdrHeight_Midashi = prmDAT.HdrHeight_Midashi
        HdrWidth_Subject = prmDAT.HdrWidth_Subject
        HdrWidth_Naiyo = prmDAT.HdrWidth_Naiyo
        HdrWidth_Hyoka = prmDAT.HdrWidth_Hyoka
        GakkiNowFlg = prmDAT.GakkiNowFlg
        BlankType = prmDAT.BlankType
    End Sub

    ''' <summary>
    ''' ヘッダー項目をXMLに出力する
    ''' </summary>
    ''' <param name="XML">XMLクラス</param>
    ''' <param name="prmParent">親ノード</param>
    ''' <param name="strTag">タグ名</param>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim e As System.Xml.XmlElement
        ' Creates the child element under prmParent first. Every property below is written into
        ' that element under a key equal to its property name, so renaming a key changes the
        ' output format.
        e = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(e, "Title", Title, -1)
        XML.WriteProperty(e, "KobetsuOption", KobetsuOption, -1)
        XML.WriteProperty(e, "SubjectName", SubjectName, -1)
        XML.WriteProperty(e, "Komoku", Komoku, -1)
        XML.WriteProperty(e, "Hyoka", Hyoka, -1)
        XML.WriteProperty(e, "TitleUmu", TitleUmu, -1)
        XML.WriteProperty(e, "SubjectNameUmu", SubjectNameUmu, -1)
        XML.WriteProperty(e, "KomokuUmu", KomokuUmu, -1)
        XML.WriteProperty(e, "MidashiUmu", MidashiUmu, -1)
        XML.WriteProperty(e, "HyokaUmu", HyokaUmu, -1)
        XML.WriteProperty(e, "TitleFontSize", TitleFontSize, -1)
        XML.WriteProperty(e, "SubjectNameFontSize", SubjectNameFontSize, -1)
        XML.WriteProperty(e, "KomokuFontSize", KomokuFontSize, -1)
        XML.WriteProperty(e, "HyokaFontSize", HyokaFontSize, -1)
        XML.WriteProperty(e, "GakkiFontSize", GakkiFontSize, -1)
        XML.WriteProperty(e, "TitleTextAlign", TitleTextAlign, -1)
        XML.WriteProperty(e, "SubjectNameTextAlign", SubjectNameTextAlign, -1)
        XML.WriteProperty(e, "KomokuTextAlign", KomokuTextAlign, -1)
        XML.WriteProperty(e, "HyokaTextAlign", HyokaTextAlign, -1)
        XML.WriteProperty(e, "GakkiTextAlign", GakkiTextAlign, -1)
        ' GakiHeight itself is not written. A reader restores it from these two heights, which
        ' reproduce both the combined value and its split.
        XML.WriteProperty(e, "HdrHeight_Gakki", HdrHeight_Gakki, -1)
        XML.WriteProperty(e, "HdrHeight_Midashi", HdrHeight_Midashi, -1)
        XML.WriteProperty(e, "HdrWidth_Subject", HdrWidth_Subject, -1)
        XML.WriteProperty(e, "HdrWidth_Naiyo", HdrWidth_Naiyo, -1)
        XML.WriteProperty(e, "HdrWidth_Hyoka", HdrWidth_Hyoka, -1)
        XML.WriteProperty(e, "GakkiNowFlg", GakkiNowFlg, -1)
        XML.WriteProperty(e, "BlankType", BlankType, -1)
    End Sub

End Class
