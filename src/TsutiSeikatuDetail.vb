''' <summary>
'''生活所見　詳細項目の設定を単票・見開きの設定で分けたクラス
''' </summary>
Public Class TsutiSeikatuDetailKihon
    ''' <summary>観点のフォントサイズ</summary>
    Public Property KantenFontSize As Single
    ''' <summary>項目のフォントサイズ</summary>
    Public Property KomokuFontSize As Single
    ''' <summary>評価のフォントサイズ</summary>
    Public Property HyokaFontSize As Single
    ''' <summary>観点の文字列位置(左,中,右)</summary>
    Public Property KantenTextAlign As ContentAlignment
    ''' <summary>項目の文字列位置(左,中,右)</summary>
    Public Property KomokuTextAlign As ContentAlignment
    ''' <summary>評価の文字列位置(左,中,右)</summary>
    Public Property HyokaTextAlign As ContentAlignment
    ''' <summary>観点の均等割付する ...-1:しない  0:均等両端揃え  0以上:均等割付の幅指定</summary>
    Public Property KantenKintoWarituke As Integer = -1
    ''' <summary>dataコントロールをコピーする</summary>
    ''' <param name="prmDAT">TsutiSeikatuDetailKihon</param>
    Public Sub CopyPropery(ByVal prmDAT As TsutiSeikatuDetailKihon)
        ' Every property copied here is a value type (Single, the ContentAlignment enum and
        ' Integer), so after the copy this instance shares no state with prmDAT; prmDAT must not
        ' be Nothing, since its members are read without a check.
        Me.KantenFontSize = prmDAT.KantenFontSize
        Me.KomokuFontSize = prmDAT.KomokuFontSize
        Me.HyokaFontSize = prmDAT.HyokaFontSize
        Me.KantenTextAlign = prmDAT.KantenTextAlign
        Me.KomokuTextAlign = prmDAT.KomokuTextAlign
        Me.HyokaTextAlign = prmDAT.HyokaTextAlign
        ' The source value replaces the -1 default outright, so copying from an instance that
        ' still holds -1 leaves the even-spacing option off here too.
        Me.KantenKintoWarituke = prmDAT.KantenKintoWarituke
    End Sub
    ''' <summary>情報をXMLに書き込む</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As xml.XmlElement, ByVal strTag As String)

        ' A child element named strTag is created under prmParent and every value is written into
        ' it, so one parent can hold several of these settings blocks side by side, each told
        ' apart by its tag.
        Dim Ele As xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(Ele, "KantenFontSize", Me.KantenFontSize, -1)
        XML.WriteProperty(Ele, "KomokuFontSize", Me.KomokuFontSize, -1)
        XML.WriteProperty(Ele, "HyokaFontSize", Me.HyokaFontSize, -1)
        XML.WriteProperty(Ele, "KantenTextAlign", Me.KantenTextAlign, -1)
        XML.WriteProperty(Ele, "KomokuTextAlign", Me.KomokuTextAlign, -1)
        XML.WriteProperty(Ele, "HyokaTextAlign", Me.HyokaTextAlign, -1)
        XML.WriteProperty(Ele, "KantenKintoWarituke", Me.KantenKintoWarituke, -1)
    End Sub
End Class

''' <summary>
'''生活所見　詳細項目の設定を単票・見開きの設定で分けたクラス
''' </summary>
Public Class TsutiSeikatuDetailGaki
    ''' <summary>評価列数</summary>
    Public Property RetsuSu As Integer
    ''' <summary>表示･非表示</summary>
    Public Property Hyoji As Boolean
    ''' <summary>評価表示記号</summary>
    Public Property HyokaKigo As New List(Of String)
    ''' <summary>評価表示テキスト</summary>
    Public Property HyokaText As New List(Of String)

    ''' <summary>２列目の列選択(合計・学期一覧)</summary>
    Public Property Retsu2Type As mdlDefine.Enum2RetsuType
    ''' <summary>学期名称</summary>
    Public Property GakkiMei As String
    '----------案内文------------------------------
    ''' <summary>案内文の表示内容</summary>
    Public Property HyokaSetsumei As String
    ''' <summary>案内文を印刷するしない</summary>
    Public Property HyokaSetsumeiUmu As Boolean
    ''' <summary>案内文のフォントサイズ</summary>
    Public Property HyokaSetsumeiFontSize As Single
    ''' <summary>collectionの生成</summary>
    Public Sub New()
        ' Four empty slots are added to each list so that both always hold indexes 0 to 3 before
        ' CopyProperty or WriteXML index into them; without this, either method would fail on the
        ' first index.
        Dim i As Integer
        For i = 0 To 3
            HyokaKigo.Add(String.Empty)
            HyokaText.Add(String.Empty)
        Next
    End Sub
    ''' <summary>dataコントロールをコピーする</summary>
    ''' <param name="prmDAT">TsutiSeikatuDetailGaki</param>
    Public Sub CopyProperty(ByVal prmDAT As TsutiSeikatuDetailGaki)
        Me.RetsuSu = prmDAT.RetsuSu
        Me.Hyoji = prmDAT.Hyoji
        ' Values are written into the existing slots by index rather than replacing the lists, so
        ' this instance keeps its own List objects; both instances need at least four entries, and
        ' any entries past index 3 are neither copied nor cleared.
        Dim i As Integer
        For i = 0 To 3
            Me.HyokaKigo(i) = prmDAT.HyokaKigo(i)
        Next
        For i = 0 To 3
            Me.HyokaText(i) = prmDAT.HyokaText(i)
        Next
        Me.Retsu2Type = prmDAT.Retsu2Type
        Me.GakkiMei = prmDAT.GakkiMei
        Me.HyokaSetsumei = prmDAT.HyokaSetsumei
        Me.HyokaSetsumeiUmu = prmDAT.HyokaSetsumeiUmu
        Me.HyokaSetsumeiFontSize = prmDAT.HyokaSetsumeiFontSize
    End Sub
    ''' <summary>情報をXMLに書き込む</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As xml.XmlElement)

        ' Unlike TsutiSeikatuDetailKihon.WriteXML, no child element is made: the values go
        ' straight into prmParent, so the caller must supply the element this set belongs in.
        XML.WriteProperty(prmParent, "RetsuSu", Me.RetsuSu, -1)
        XML.WriteProperty(prmParent, "Hyoji", Me.Hyoji, -1)
        ' Each of the four symbols is written under the same name with its slot number 0 to 3 as
        ' the last argument, in place of the -1 passed for single values, and the four texts below
        ' follow the same pattern.
        For i As Integer = 0 To 3
            XML.WriteProperty(prmParent, "HyokaKigo", Me.HyokaKigo(i), i)
        Next
        For i As Integer = 0 To 3
            XML.WriteProperty(prmParent, "HyokaText", Me.HyokaText(i), i)
        Next
        XML.WriteProperty(prmParent, "Retsu2Type", Me.Retsu2Type, -1)
        XML.WriteProperty(prmParent, "GakkiMei", Me.GakkiMei, -1)
        XML.WriteProperty(prmParent, "HyokaSetsumei", Me.HyokaSetsumei, -1)
        XML.WriteProperty(prmParent, "HyokaSetsumeiUmu", Me.HyokaSetsumeiUmu, -1)
        XML.WriteProperty(prmParent, "HyokaSetsumeiFontSize", Me.HyokaSetsumeiFontSize, -1)
    End Sub

End Class
