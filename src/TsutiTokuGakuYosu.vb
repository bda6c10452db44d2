''' <summary>
''' Groups the full configuration for one block: a header settings object, a detail settings object,
''' and a list of per-term detail objects. The constructor builds all of them and fills in default
''' texts, sizes, alignments and dimensions. The list gets four entries, and terms are addressed by
''' index 1 to 3. The many RowHeight properties hold no state of their own; each forwards to one row
''' height of one term entry. CopyProperty and WriteXML delegate to the child objects' own methods
''' and visit only terms 1 to 3. WriteXML places the header, the detail settings and the three term
''' elements under a single tag.
''' </summary>
Public Class TsutiTokuGakuYosu
    ''//ヘッダー項目定義
    Public Property HeaderKihon As TsutiTokuGakuHeaderKihon

    ''//明細項目定義
    Public Property DetailKihon As TsutiTokuGakuDetailKihon

    ''//明細項目定義
    Public Property DetailGakki As List(Of TsutiTokuGakuDetailGaki)
    ''' <summary>
    ''' Returns the term entry selected by G_Gaki. The value must lie between 0 and 3, the only
    ''' indexes the constructor creates. Any other value makes the list indexer throw.
    ''' </summary>
    Public ReadOnly Property DetailGakiEx As TsutiTokuGakuDetailGaki
        Get
            Return DetailGakki(G_Gaki)
        End Get
    End Property

#Region "明細行の種類を取得・設定する"
    ''' <summary>
    ''' Each RowHeightT_R pair reads and writes RowHeightR of DetailGakki(T), for terms 1 to 3 and
    ''' rows 1 to 15. Setting one changes the shared term object directly, so it is seen through
    ''' DetailGakki and DetailGakiEx too. If DetailGakki is replaced with a list of fewer than four
    ''' entries, these accessors throw.
    ''' </summary>
    Public Property RowHeight1_1() As Integer
        Get
            Return DetailGakki(1).RowHeight1
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight1 = value

        End Set
    End Property

    Public Property RowHeight1_2() As Integer
        Get
            Return DetailGakki(1).RowHeight2
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight2 = value

        End Set
    End Property

    Public Property RowHeight1_3() As Integer
        Get
            Return DetailGakki(1).RowHeight3
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight3 = value

        End Set
    End Property

    Public Property RowHeight1_4() As Integer
        Get
            Return DetailGakki(1).RowHeight4
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight4 = value

        End Set
    End Property

    Public Property RowHeight1_5() As Integer
        Get
            Return DetailGakki(1).RowHeight5
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight5 = value

        End Set
    End Property

    Public Property RowHeight1_6() As Integer
        Get
            Return DetailGakki(1).RowHeight6
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight6 = value

        End Set
    End Property

    Public Property RowHeight1_7() As Integer
        Get
            Return DetailGakki(1).RowHeight7
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight7 = value

        End Set
    End Property

    Public Property RowHeight1_8() As Integer
        Get
            Return DetailGakki(1).RowHeight8
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight8 = value

        End Set
    End Property

    Public Property RowHeight1_9() As Integer
        Get
            Return DetailGakki(1).RowHeight9
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight9 = value

        End Set
    End Property

    Public Property RowHeight1_10() As Integer
        Get
            Return DetailGakki(1).RowHeight10
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight10 = value

        End Set
    End Property

    Public Property RowHeight1_11() As Integer
        Get
            Return DetailGakki(1).RowHeight11
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight11 = value

        End Set
    End Property

    Public Property RowHeight1_12() As Integer
        Get
            Return DetailGakki(1).RowHeight12
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight12 = value

        End Set
    End Property

    Public Property RowHeight1_13() As Integer
        Get
            Return DetailGakki(1).RowHeight13
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight13 = value

        End Set
    End Property

    Public Property RowHeight1_14() As Integer
        Get
            Return DetailGakki(1).RowHeight14
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight14 = value

        End Set
    End Property

    Public Property RowHeight1_15() As Integer
        Get
            Return DetailGakki(1).RowHeight15
        End Get
        Set(ByVal value As Integer)
            DetailGakki(1).RowHeight15 = value

        End Set
    End Property

    ''' <summary>
    ''' Same forwarding as above, targeting the second term entry.
    ''' </summary>
    Public Property RowHeight2_1() As Integer
        Get
            Return DetailGakki(2).RowHeight1
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight1 = value

        End Set
    End Property

    Public Property RowHeight2_2() As Integer
        Get
            Return DetailGakki(2).RowHeight2
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight2 = value

        End Set
    End Property

    Public Property RowHeight2_3() As Integer
        Get
            Return DetailGakki(2).RowHeight3
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight3 = value

        End Set
    End Property

    Public Property RowHeight2_4() As Integer
        Get
            Return DetailGakki(2).RowHeight4
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight4 = value

        End Set
    End Property

    Public Property RowHeight2_5() As Integer
        Get
            Return DetailGakki(2).RowHeight5
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight5 = value

        End Set
    End Property

    Public Property RowHeight2_6() As Integer
        Get
            Return DetailGakki(2).RowHeight6
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight6 = value

        End Set
    End Property

    Public Property RowHeight2_7() As Integer
        Get
            Return DetailGakki(2).RowHeight7
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight7 = value

        End Set
    End Property

    Public Property RowHeight2_8() As Integer
        Get
            Return DetailGakki(2).RowHeight8
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight8 = value

        End Set
    End Property

    Public Property RowHeight2_9() As Integer
        Get
            Return DetailGakki(2).RowHeight9
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight9 = value

        End Set
    End Property

    Public Property RowHeight2_10() As Integer
        Get
            Return DetailGakki(2).RowHeight10
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight10 = value

        End Set
    End Property

    Public Property RowHeight2_11() As Integer
        Get
            Return DetailGakki(2).RowHeight11
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight11 = value

        End Set
    End Property

    Public Property RowHeight2_12() As Integer
        Get
            Return DetailGakki(2).RowHeight12
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight12 = value

        End Set
    End Property

    Public Property RowHeight2_13() As Integer
        Get
            Return DetailGakki(2).RowHeight13
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight13 = value

        End Set
    End Property

    Public Property RowHeight2_14() As Integer
        Get
            Return DetailGakki(2).RowHeight14
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight14 = value

        End Set
    End Property

    Public Property RowHeight2_15() As Integer
        Get
            Return DetailGakki(2).RowHeight15
        End Get
        Set(ByVal value As Integer)
            DetailGakki(2).RowHeight15 = value

        End Set
    End Property

    ''' <summary>
    ''' Same forwarding as above, targeting the third term entry.
    ''' </summary>
    Public Property RowHeight3_1() As Integer
        Get
            Return DetailGakki(3).RowHeight1
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight1 = value

        End Set
    End Property

    Public Property RowHeight3_2() As Integer
        Get
            Return DetailGakki(3).RowHeight2
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight2 = value

        End Set
    End Property

    Public Property RowHeight3_3() As Integer
        Get
            Return DetailGakki(3).RowHeight3
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight3 = value

        End Set
    End Property

    Public Property RowHeight3_4() As Integer
        Get
            Return DetailGakki(3).RowHeight4
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight4 = value

        End Set
    End Property

    Public Property RowHeight3_5() As Integer
        Get
            Return DetailGakki(3).RowHeight5
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight5 = value

        End Set
    End Property

    Public Property RowHeight3_6() As Integer
        Get
            Return DetailGakki(3).RowHeight6
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight6 = value

        End Set
    End Property

    Public Property RowHeight3_7() As Integer
        Get
            Return DetailGakki(3).RowHeight7
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight7 = value

        End Set
    End Property

    Public Property RowHeight3_8() As Integer
        Get
            Return DetailGakki(3).RowHeight8
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight8 = value

        End Set
    End Property

    Public Property RowHeight3_9() As Integer
        Get
            Return DetailGakki(3).RowHeight9
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight9 = value

        End Set
    End Property

    Public Property RowHeight3_10() As Integer
        Get
            Return DetailGakki(3).RowHeight10
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight10 = value

        End Set
    End Property

    Public Property RowHeight3_11() As Integer
        Get
            Return DetailGakki(3).RowHeight11
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight11 = value

        End Set
    End Property

    Public Property RowHeight3_12() As Integer
        Get
            Return DetailGakki(3).RowHeight12
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight12 = value

        End Set
    End Property

    Public Property RowHeight3_13() As Integer
        Get
            Return DetailGakki(3).RowHeight13
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight13 = value

        End Set
    End Property

    Public Property RowHeight3_14() As Integer
        Get
            Return DetailGakki(3).RowHeight14
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight14 = value

        End Set
    End Property

    Public Property RowHeight3_15() As Integer
        Get
            Return DetailGakki(3).RowHeight15
        End Get
        Set(ByVal value As Integer)
            DetailGakki(3).RowHeight15 = value

        End Set
    End Property
#End Region

#Region "各項目を取得・設定する(ヘッダー項目)"

#End Region

#Region "各項目を取得・設定する(明細項目)"

#End Region

#Region "初期処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        Dim i As Integer

        ' All three child objects are created here before any default is assigned. The property
        ' writes below rely on them being non-null.
        HeaderKihon = New TsutiTokuGakuHeaderKihon
        DetailKihon = New TsutiTokuGakuDetailKihon
        DetailGakki = New List(Of TsutiTokuGakuDetailGaki)
        ' Adds four entries, indexes 0 to 3, so terms can be addressed as 1 to 3. Index 0 is
        ' created but never given defaults, and it is skipped by CopyProperty and WriteXML.
        For i = 0 To 3
            DetailGakki.Add(New TsutiTokuGakuDetailGaki)
        Next

        ' Default caption texts for the title, the subject column, the item column and the
        ' evaluation column.
        HeaderKihon.Title = "【学習のようす】"
        HeaderKihon.SubjectName = "教　　科"
        HeaderKihon.Komoku = "評価項目"
        HeaderKihon.Hyoka = "評価内容"

        HeaderKihon.TitleUmu = True
        HeaderKihon.SubjectNameUmu = True
        ' The item caption is hidden by default, while the title, heading, subject and evaluation
        ' captions are shown.
        HeaderKihon.KomokuUmu = False
        HeaderKihon.MidashiUmu = True
        HeaderKihon.HyokaUmu = True

        HeaderKihon.TitleFontSize = 11
        HeaderKihon.SubjectNameFontSize = 11
        HeaderKihon.KomokuFontSize = 11
        HeaderKihon.HyokaFontSize = 11
        HeaderKihon.GakkiFontSize = 11
        HeaderKihon.TitleTextAlign = ContentAlignment.MiddleLeft
        HeaderKihon.SubjectNameTextAlign = ContentAlignment.MiddleCenter
        HeaderKihon.KomokuTextAlign = ContentAlignment.MiddleCenter
        HeaderKihon.HyokaTextAlign = ContentAlignment.MiddleCenter
        HeaderKihon.GakkiTextAlign = ContentAlignment.MiddleCenter

        ' Both header rows default to 20, so GakiHeight starts at 40. Setting GakiHeight to 30
        ' afterwards would leave Gakki at 20 and give Midashi 10.
        HeaderKihon.HdrHeight_Midashi = 20
        HeaderKihon.HdrHeight_Gakki = 20
        ' Default header column widths: 40 for the subject column and 240 each for the content and
        ' evaluation columns.
        HeaderKihon.HdrWidth_Subject = 40
        HeaderKihon.HdrWidth_Naiyo = 240
        HeaderKihon.HdrWidth_Hyoka = 240
        ' KobetsuOption keeps its initializer value of False and GakkiNowFlg keeps the Boolean
        ' default of False, because neither is assigned here.
        HeaderKihon.BlankType = EnumBlankType.None


        ' Detail defaults: a slightly smaller font for the subject name, font size 8 with a
        ' character limit of 150 for the item and evaluation text, and top-left alignment for the
        ' long text cells.
        DetailKihon.SubjectNameFontSize = 10
        DetailKihon.KomokuFontSize = 8
        DetailKihon.KomokuMojisu = 150
        DetailKihon.HyokaFontSize = 8
        DetailKihon.HyokaMojisu = 150
        DetailKihon.SubjectNameTextAlign = ContentAlignment.MiddleCenter
        DetailKihon.KomokuTextAlign = ContentAlignment.TopLeft
        DetailKihon.HyokaTextAlign = ContentAlignment.TopLeft

        ' Only terms 1 to 3 are made visible and named, each name taken from GetGakiMei for its
        ' index.
        For i = 1 To 3
            DetailGakki(i).Hyoji = True
            DetailGakki(i).GakkiMei = GetGakiMei(i)
        Next

    End Sub
#End Region

    ''' <summary>
    ''' インスタンスが保持する設定情報をコピーする
    ''' </summary>
    ''' <param name="prmDAT">[IN]コピーされる値</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiTokuGakuYosu)
        Dim i As Integer

        ' Each child copies values into the objects this instance already holds. The references
        ' are never replaced, so anything holding this instance's HeaderKihon or DetailGakki
        ' entries sees the new values.
        HeaderKihon.CopyProperty(prmDAT.HeaderKihon)
        DetailKihon.CopyProperty(prmDAT.DetailKihon)
        ' Only terms 1 to 3 are copied; entry 0 keeps its own values. prmDAT.DetailGakki must have
        ' at least four entries, or the source indexer throws.
        For i = 1 To 3
            DetailGakki(i).CopyProperty(prmDAT.DetailGakki(i))
        Next

    End Sub

    ''' <summary>
    ''' 学期数分、各項目を出力する
    ''' </summary>
    ''' <param name="XML">XMLクラス</param>
    ''' <param name="prmParent">親ノード</param>
    ''' <param name="strTag">タグ名</param>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim ary As Integer()
        Dim e As System.Xml.XmlElement
        Dim e2 As System.Xml.XmlElement
        Dim intKey As Integer
        ' Fixed list of term indexes to write, matching the range used by CopyProperty.
        ary = {1, 2, 3}

        ' One parent element is created for the whole block; the header, the detail settings and
        ' each term are written beneath it in that order.
        e = XML.WriteTag(prmParent, strTag, -1)
        HeaderKihon.WriteXML(XML, e, "HeaderKihon")
        DetailKihon.WriteXML(XML, e, "DetailKihon")
        For Each intKey In ary
            ' The term number is passed as the tag's index so the three DetailGakki elements,
            ' which share a name, can be told apart. The header tags above use -1 instead.
            e2 = XML.WriteTag(e, "DetailGakki", intKey)
            DetailGakki(intKey).WriteXML(XML, e2)
        Next

    End Sub

End Class
