' Holds the settings of a report's 修了証 page and turns them into layout entities. The Umu flags
' decide what is shown, and sub-objects such as SyuBunsyo, Syukketsu, Mitomein and ShintaiSokutei
' carry the content; CopyProperty moves these settings between instances and WriteXML stores them
' as XML. MakeupEntities creates one entity per layout rectangle and uses reflection to call the
' public method whose name equals the entity's name, which fills that entity in; UpdateEntity
' reruns the same method on an existing entity. After each such call VisibleLastGakiOnly may hide
' entities that depend on the current term. The constructor pre-fills the detail lists to fixed
' sizes, and the copy loops and index properties depend on those sizes.
Imports System.Drawing.Imaging
Imports System.Xml
Imports System.IO

Public Class TsutiSyuryosyo
    Public Property Nen As Int32
    Public Property Report As mdlDefine.EnumReport
    Public Property Pattern As mdlDefine.EnumPattern
    ' ===修了証設定===
    Public Property SyuryosyoUmu As Boolean '修了証の有無
    ''' <summary>
    ''' Derived from SyuBunsyo rather than stored here. The getter is true when either the image
    ''' frame or the line frame is on. Setting true turns on exactly one of them: the image frame if
    ''' WakuImageFileName is non-empty, otherwise the line frame. Setting false clears both, so
    ''' through this setter at most one frame kind is ever on.
    ''' </summary>
    Public Property WakuUmu As Boolean
        Get
            Return SyuBunsyo.WakuImageUmu Or SyuBunsyo.WakuLineUmu
        End Get
        Set(value As Boolean)
            If value = True Then
                If String.IsNullOrEmpty(SyuBunsyo.WakuImageFileName) = False Then
                    SyuBunsyo.WakuImageUmu = True
                    SyuBunsyo.WakuLineUmu = False
                Else
                    SyuBunsyo.WakuImageUmu = False
                    SyuBunsyo.WakuLineUmu = True
                End If
            Else
                SyuBunsyo.WakuImageUmu = False
                SyuBunsyo.WakuLineUmu = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' Carries the fields read by the text-entity builders below, such as fonts, texts, frame
    ''' settings and FinPrint.
    ''' </summary>
    Public Property SyuBunsyo As New TsutiSyuBunsyo                     '修了証_文章
    Public Property MikataUmu As Boolean '通知表の見方の有無
    Public Property Mikata As New TsutiMikata                           '修了証_通知表の見方
    Public Property SyukketsuUmu As Boolean '出欠の記録の有無
    Public Property Syukketsu As New TsutiSyuketsu                      '修了証_出欠の記録
    ''' <summary>
    ''' Filled with eight entries by the constructor; the copy loops index the source by this list's
    ''' count.
    ''' </summary>
    Public Property Syukketsu_Detail As New List(Of TsutiSyuketsuDetail)    '修了証_出欠の記録
    Public Property MitomeinUmu As Boolean '認印の有無
    ''' <summary>
    ''' Besides storing the flag, the setter pushes it into Mitomein under the "校長印" key, so the
    ''' seal table follows this value.
    ''' </summary>
    Public Property MitomeinUmuKocho As Boolean
        Set(value As Boolean)
            _MitomeinUmuKocho = value
            Mitomein.SetVisibleFlag("校長印", value)
        End Set
        Get
            Return _MitomeinUmuKocho
        End Get
    End Property
    ''' <summary>
    ''' Sets only the backing field and leaves Mitomein's visible flag untouched, so the two can
    ''' deliberately differ.
    ''' </summary>
    Public WriteOnly Property MitomeinUmuKochoEx As Boolean
        Set(value As Boolean)
            _MitomeinUmuKocho = value
        End Set
    End Property
    Private _MitomeinUmuKocho As Boolean
    ''' <summary>
    ''' Like MitomeinUmuKocho, but keyed "担任印" in Mitomein.
    ''' </summary>
    Public Property MitomeinUmuTannin As Boolean
        Set(value As Boolean)
            _MitomeinUmuTannin = value
            Mitomein.SetVisibleFlag("担任印", value)
        End Set
        Get
            Return _MitomeinUmuTannin
        End Get
    End Property
    ''' <summary>
    ''' Backing-field-only setter; Mitomein is not informed.
    ''' </summary>
    Public WriteOnly Property MitomeinUmuTanninEx As Boolean
        Set(value As Boolean)
            _MitomeinUmuTannin = value
        End Set
    End Property
    Private _MitomeinUmuTannin As Boolean
    ''' <summary>
    ''' Like MitomeinUmuKocho, but keyed "保護者印" in Mitomein.
    ''' </summary>
    Public Property MitomeinUmuHogosya As Boolean
        Set(value As Boolean)
            _MitomeinUmuHogosya = value
            Mitomein.SetVisibleFlag("保護者印", value)
        End Set
        Get
            Return _MitomeinUmuHogosya
        End Get
    End Property
    ''' <summary>
    ''' Backing-field-only setter; Mitomein is not informed.
    ''' </summary>
    Public WriteOnly Property MitomeinUmuHogosyaEx As Boolean
        Set(value As Boolean)
            _MitomeinUmuHogosya = value
        End Set
    End Property
    Private _MitomeinUmuHogosya As Boolean
    Public Property Mitomein As New TsutiMitomein                       '修了証_認印
    Public Property KateiRenrakuUmu As Boolean '家庭からの連絡の有無
    Public Property KateiRenraku As New TsutiKateiRenraku               '修了証_家庭からの連絡
    Public Property HeikinTaiiUmu As Boolean                           '平均体位の有無
    Public Property HeikinTaii As New TsutiHeikinTaii                   '修了証_小学校児童の平均体位
    Public Property HeikinTaiiValue As New TsutiHeikinTaiiValue         '修了証_小学校児童の平均体位の値
    Public Property ShintaiSokuteiUmu As Boolean                           '身体測定記録の有無
    Public Property ShintaiSokutei As New TsutiShintaiSokutei           '修了証_身体測定の記録
    ''' <summary>
    ''' Five entries come from the constructor; only those with Hyoji set become columns in
    ''' 修了証_身体測定の記録.
    ''' </summary>
    Public Property ShintaiSokutei_Detail_Komoku As New List(Of TsutiShintaiSokuteiKomoku)    '修了証_身体測定の記録
    ''' <summary>
    ''' Three entries come from the constructor; only those with Hyoji set become rows in
    ''' 修了証_身体測定の記録.
    ''' </summary>
    Public Property ShintaiSokutei_Detail_Gakki As New List(Of TsutiShintaiSokuteiGaki)    '修了証_身体測定の記録
    ''' <summary>
    ''' Fixed-index views into ShintaiSokutei_Detail_Gakki; they throw ArgumentOutOfRangeException
    ''' if the list has fewer than three entries.
    ''' </summary>
    Public ReadOnly Property ShintaiSokuteiGaki0 As TsutiShintaiSokuteiGaki
        Get
            Return ShintaiSokutei_Detail_Gakki(0)
        End Get
    End Property
    Public ReadOnly Property ShintaiSokuteiGaki1 As TsutiShintaiSokuteiGaki
        Get
            Return ShintaiSokutei_Detail_Gakki(1)
        End Get
    End Property
    Public ReadOnly Property ShintaiSokuteiGaki2 As TsutiShintaiSokuteiGaki
        Get
            Return ShintaiSokutei_Detail_Gakki(2)
        End Get
    End Property
    Public Property GakkimeiInfoUmu As Boolean '学期名情報の有無
    Public Property JidoInfoUmu As Boolean '児童情報の有無
    Public Property JidoGakkimeiInfoUmu As Boolean '児童情報、学期名の有無
    Public Property GakkimeiInfo As New TsutiGakkimeiInfo               '学期名の項目（担任、校長名）
    Public Property JidoInfo As New TsutiJidoInfo                       '児童の項目（学年、クラス番号、学籍番号、児童名）

    ''' <summary>
    ''' Layout rectangles. None of them is copied by CopyProperty or written by WriteXML.
    ''' </summary>
    Public Property TitleRect As New Rectangle
    Public Property Bunsyo1Rect As New Rectangle
    Public Property GakunenRect As New Rectangle
    Public Property Bunsyo2Rect As New Rectangle
    Public Property Bunsyo3Rect As New Rectangle
    Public Property Bunsyo4Rect As New Rectangle
    Public Property SyuryoYMDRect As New Rectangle
    Public Property GakoRect As New Rectangle
    Public Property KochoTitleRect As New Rectangle
    Public Property KochoRect As New Rectangle
    Public Property JidoTitleRect As New Rectangle
    Public Property JidoRect As New Rectangle
    Public Property WakuRect As New Rectangle
    Public Property GazoRect As New Rectangle
    Public Property GakkimeiRect As New Rectangle
    Public Property JidoInfoRect As New Rectangle
    Public Property HeikinTaiiRect As New Rectangle
    Public Property ShintaiSokuteiRect As New Rectangle
    Public Property SyukketsuRect As New Rectangle
    Public Property SyukketsuBikoRect As New Rectangle
    Public Property MitomeinRect As New Rectangle
    Public Property KateiRenrakuRect As New Rectangle
    Public Property MikataRect As New Rectangle
    Public Property Yobi As New TsutiYobiItem
    '============================================================
    '[イニシャライズ]
    '============================================================
    Public Sub New()


        ' Eight attendance detail rows. The auto-property's backing field is used directly here,
        ' which the language permits inside the class.
        For i = 0 To 7
            _Syukketsu_Detail.Add(New TsutiSyuketsuDetail)
        Next

        ' Five measurement items.
        For i = 0 To 4
            ShintaiSokutei_Detail_Komoku.Add(New TsutiShintaiSokuteiKomoku)
        Next

        ' Three term entries, matching the three ShintaiSokuteiGaki index properties.
        For i = 0 To 2
            ShintaiSokutei_Detail_Gakki.Add(New TsutiShintaiSokuteiGaki)
        Next

    End Sub

    ''' <summary>
    ''' DAT情報を自分にコピーする
    ''' </summary>
    ''' <param name="prmDAT"></param>
    ''' <remarks></remarks>
    Public Sub CopyProperty(ByVal prmDAT As TsutiSyuryosyo, ByVal prmAll As Boolean)
        ' Copies every setting group from prmDAT except Nen, the rectangles and Yobi. The detail
        ' loops run over this instance's list counts and index the source with the same positions,
        ' so prmDAT's lists must be at least as long.
        Dim arrGaki() As Integer = {1, 2, 3, 9}
        Me.Report = prmDAT.Report
        Me.Pattern = prmDAT.Pattern
        Me.SyuryosyoUmu = prmDAT.SyuryosyoUmu
        Me.SyuBunsyo.CopyProperty(prmDAT.SyuBunsyo)
        Me.MikataUmu = prmDAT.MikataUmu
        Me.Mikata.CopyProperty(prmDAT.Mikata)
        Me.SyukketsuUmu = prmDAT.SyukketsuUmu
        ' The True argument is passed straight through to TsutiSyuketsu.CopyProperty.
        Me.Syukketsu.CopyProperty(prmDAT.Syukketsu, True)
        For i = 0 To Me.Syukketsu_Detail.Count - 1
            Me.Syukketsu_Detail(i).CopyProperty(prmDAT.Syukketsu_Detail(i))
        Next
        Me.MitomeinUmu = prmDAT.MitomeinUmu
        ' These go through the property setters, so each flag is pushed into Me.Mitomein before
        ' Mitomein.CopyProperty applies the source's own Mitomein state on the next step.
        Me.MitomeinUmuKocho = prmDAT.MitomeinUmuKocho
        Me.MitomeinUmuTannin = prmDAT.MitomeinUmuTannin
        Me.MitomeinUmuHogosya = prmDAT.MitomeinUmuHogosya
        Me.Mitomein.CopyProperty(prmDAT.Mitomein, True)
        Me.KateiRenrakuUmu = prmDAT.KateiRenrakuUmu
        Me.KateiRenraku.CopyProperty(prmDAT.KateiRenraku)
        Me.HeikinTaiiUmu = prmDAT.HeikinTaiiUmu
        ' TDFK is copied even when prmAll is False; the rest of HeikinTaii and all of
        ' HeikinTaiiValue are copied only for a full copy.
        Me.HeikinTaii.TDFK = prmDAT.HeikinTaii.TDFK
        If prmAll = True Then
            Me.HeikinTaii.CopyProperty(prmDAT.HeikinTaii)
            Me.HeikinTaiiValue.CopyProperty(prmDAT.HeikinTaiiValue)
        End If
        Me.ShintaiSokuteiUmu = prmDAT.ShintaiSokuteiUmu
        Me.ShintaiSokutei.CopyProperty(prmDAT.ShintaiSokutei)
        For i = 0 To Me.ShintaiSokutei_Detail_Komoku.Count - 1
            Me.ShintaiSokutei_Detail_Komoku(i).CopyProperty(prmDAT.ShintaiSokutei_Detail_Komoku(i))
        Next
        For i = 0 To Me.ShintaiSokutei_Detail_Gakki.Count - 1
            Me.ShintaiSokutei_Detail_Gakki(i).CopyProperty(prmDAT.ShintaiSokutei_Detail_Gakki(i))
        Next
        Me.GakkimeiInfoUmu = prmDAT.GakkimeiInfoUmu
        Me.JidoInfoUmu = prmDAT.JidoInfoUmu
        Me.JidoGakkimeiInfoUmu = prmDAT.JidoGakkimeiInfoUmu
        Me.GakkimeiInfo.CopyProperty(prmDAT.GakkimeiInfo)
        Me.JidoInfo.CopyProperty(prmDAT.JidoInfo)
    End Sub
    ''' <summary>
    ''' Copies only the settings group that feeds the named entity. Every SyuBunsyo-based entity
    ''' name maps to the same group, so copying one of them copies the whole SyuBunsyo. Names not
    ''' listed, including 修了証_児童情報 and 修了証_学期名, copy nothing. Unlike the full copy, HeikinTaiiValue
    ''' is never copied here.
    ''' </summary>
    Public Sub CopyProperty(ByVal prmDAT As TsutiSyuryosyo, ByVal prmName As String)
        Select Case prmName
            Case "修了証_タイトル", "修了証_画像", "修了証_学校名", "修了証_学校名タイトル", "修了証_学年", _
                 "修了証_校長名", "修了証_校長名タイトル", "修了証_児童名", "修了証_児童名タイトル", "修了証_修了年月日", _
                 "修了証_生年月日", _
                 "修了証_文章1", "修了証_文章2", "修了証_文章3", "修了証_文章4", "修了証_枠"
                Me.SyuryosyoUmu = prmDAT.SyuryosyoUmu
                Me.SyuBunsyo.CopyProperty(prmDAT.SyuBunsyo)
            Case "修了証_通知表の見方"
                Me.MikataUmu = prmDAT.MikataUmu
                Me.Mikata.CopyProperty(prmDAT.Mikata)
            Case "修了証_身体測定の記録"
                Me.ShintaiSokuteiUmu = prmDAT.ShintaiSokuteiUmu
                Me.ShintaiSokutei.CopyProperty(prmDAT.ShintaiSokutei)
                For i = 0 To Me.ShintaiSokutei_Detail_Komoku.Count - 1
                    Me.ShintaiSokutei_Detail_Komoku(i).CopyProperty(prmDAT.ShintaiSokutei_Detail_Komoku(i))
                Next
                For i = 0 To Me.ShintaiSokutei_Detail_Gakki.Count - 1
                    Me.ShintaiSokutei_Detail_Gakki(i).CopyProperty(prmDAT.ShintaiSokutei_Detail_Gakki(i))
                Next
            Case "修了証_小学校児童の平均体位"
                Me.HeikinTaiiUmu = prmDAT.HeikinTaiiUmu
                Me.HeikinTaii.CopyProperty(prmDAT.HeikinTaii)
            ' The remarks entity reads from the same Syukketsu data, so both names copy the whole
            ' attendance group.
            Case "修了証_出欠の記録", "修了証_出欠備考"
                Me.SyukketsuUmu = prmDAT.SyukketsuUmu
                Me.Syukketsu.CopyProperty(prmDAT.Syukketsu, True)
                For i = 0 To Me.Syukketsu_Detail.Count - 1
                    Me.Syukketsu_Detail(i).CopyProperty(prmDAT.Syukketsu_Detail(i))
                Next
            Case "修了証_認印"
                Me.MitomeinUmu = prmDAT.MitomeinUmu
                ' Uses the notifying setters, so Mitomein's visible flags are updated before
                ' Mitomein itself is copied.
                Me.MitomeinUmuKocho = prmDAT.MitomeinUmuKocho
                Me.MitomeinUmuTannin = prmDAT.MitomeinUmuTannin
                Me.MitomeinUmuHogosya = prmDAT.MitomeinUmuHogosya
                Me.Mitomein.CopyProperty(prmDAT.Mitomein, True)
            Case "修了証_家庭からの連絡"
                Me.KateiRenrakuUmu = prmDAT.KateiRenrakuUmu
                Me.KateiRenraku.CopyProperty(prmDAT.KateiRenraku)
        End Select
    End Sub
    '============================================================
    '[XMLライト]
    '============================================================
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As XmlElement)
        ' Writes everything under one SYURYOSYO element. Scalar flags become properties, and each
        ' sub-object writes itself under the tag name given here. Renaming a tag or property name
        ' changes the stored XML. Nen, the rectangles and Yobi are not written.
        Dim arrGaki() As Integer = {1, 2, 3, 9}
        Dim objParent As XmlElement = XML.WriteTag(prmParent, "SYURYOSYO")
        XML.WriteProperty(objParent, "Report", Report)
        XML.WriteProperty(objParent, "Pattern", Pattern)
        XML.WriteProperty(objParent, "SyuryosyoUmu", SyuryosyoUmu)
        Me.SyuBunsyo.WriteXML(XML, objParent, "SyuBunsyo")
        XML.WriteProperty(objParent, "MikataUmu", MikataUmu)
        Me.Mikata.WriteXML(XML, objParent, "Mikata")
        XML.WriteProperty(objParent, "SyukketsuUmu", SyukketsuUmu)
        Me.Syukketsu.WriteXML(XML, objParent, "Syukketsu")
        For i = 0 To Me.Syukketsu_Detail.Count - 1
            ' Each list entry gets its own child element tagged with the list name plus index i,
            ' for example Syukketsu_Detail 0 through 7 for the default eight rows.
            Dim objChild As XmlElement = XML.WriteTag(objParent, "Syukketsu_Detail", i)
            Me.Syukketsu_Detail(i).WriteXML(XML, objChild)
        Next
        XML.WriteProperty(objParent, "MitomeinUmu", MitomeinUmu)
        XML.WriteProperty(objParent, "MitomeinUmuKocho", MitomeinUmuKocho)
        XML.WriteProperty(objParent, "MitomeinUmuTannin", MitomeinUmuTannin)
        XML.WriteProperty(objParent, "MitomeinUmuHogosya", MitomeinUmuHogosya)
        Me.Mitomein.WriteXML(XML, objParent, "Mitomein")
        XML.WriteProperty(objParent, "KateiRenrakuUmu", KateiRenrakuUmu)
        Me.KateiRenraku.WriteXML(XML, objParent, "KateiRenraku")
        XML.WriteProperty(objParent, "HeikinTaiiUmu", HeikinTaiiUmu)
        Me.HeikinTaii.WriteXML(XML, objParent, "HeikinTaii")
        Me.HeikinTaiiValue.WriteXML(XML, objParent, "HeikinTaiiValue")
        XML.WriteProperty(objParent, "ShintaiSokuteiUmu", ShintaiSokuteiUmu)
        Me.ShintaiSokutei.WriteXML(XML, objParent, "ShintaiSokutei")
        For i = 0 To Me.ShintaiSokutei_Detail_Komoku.Count - 1
            Dim objChild As XmlElement = XML.WriteTag(objParent, "ShintaiSokutei_Detail_Komoku", i)
            Me.ShintaiSokutei_Detail_Komoku(i).WriteXML(XML, objChild)
        Next
        For i = 0 To Me.ShintaiSokutei_Detail_Gakki.Count - 1
            Dim objChild As XmlElement = XML.WriteTag(objParent, "ShintaiSokutei_Detail_Gakki", i)
            Me.ShintaiSokutei_Detail_Gakki(i).WriteXML(XML, objChild)
        Next
        XML.WriteProperty(objParent, "GakkimeiInfoUmu", GakkimeiInfoUmu)
        XML.WriteProperty(objParent, "JidoInfoUmu", JidoInfoUmu)
        XML.WriteProperty(objParent, "JidoGakkimeiInfoUmu", JidoGakkimeiInfoUmu)
        Me.GakkimeiInfo.WriteXML(XML, objParent, "GakkimeiInfo")
        Me.JidoInfo.WriteXML(XML, objParent, "JidoInfo")
    End Sub

    ''' <summary>
    ''' Builds one entity from a layout rectangle. An empty name is skipped. Names containing "_追加_"
    ''' are handed to the G_Tsuika entry for the page's Nen. Any other name is added to the page and
    ''' then filled by the method of this class with exactly that name.
    ''' </summary>
    Public Sub MakeupEntities(ByVal DAT As TsutiRectangle, ByVal prmEntityPage As EntityPage, ByVal prmInitialize As Boolean)
        If String.IsNullOrEmpty(DAT.Name) Then Exit Sub
        If DAT.Name.IndexOf("_追加_") = -1 Then
            Dim wkEnt As Entity = prmEntityPage.AddNew(DAT.Name, DAT.Location, DAT.Size, DAT.OrderNo)
            wkEnt.Transparent = DAT.Transparent
            ' Marks the entity as coming from page 4.
            wkEnt.OriginalPage = 4
            Try
                ' Reflection dispatch: the entity name must equal a public Sub here that takes
                ' (Entity, EnumReport, Boolean). A name with no matching method makes InvokeMember
                ' throw, and the catch then hides the entity instead of failing the whole page.
                ' Me.Report is passed, not any report from the page.
                Me.GetType.InvokeMember(DAT.Name, Reflection.BindingFlags.InvokeMethod, Nothing, Me, {wkEnt, Me.Report, prmInitialize})
                VisibleLastGakiOnly(wkEnt)
            Catch ex As Exception
                wkEnt.Visible = False
            End Try
        Else
            ' Additional items are built elsewhere and do not go through the reflection dispatch
            ' or the term filter.
            mdlGlobals.G_Tsuika(prmEntityPage.Nen).MakeEntity(DAT, prmEntityPage)
        End If
    End Sub

    ''' <summary>
    ''' Reruns the entity's builder with prmInitialize False, so the builder raises the entity's
    ''' updated event. As in MakeupEntities, any exception, including a missing method, leaves the
    ''' entity hidden.
    ''' </summary>
    Public Sub UpdateEntity(ByVal ENT As Entity)
        Try
            Me.GetType.InvokeMember(ENT.Name, Reflection.BindingFlags.InvokeMethod, Nothing, Me, {ENT, Me.Report, False})
            VisibleLastGakiOnly(ENT)
        Catch ex As Exception
            ENT.Visible = False
        End Try
    End Sub
    ''' <summary>
    ''' Hides the listed term-dependent entities outside the last term when SyuBunsyo.FinPrint is
    ''' set. The last term is 3 under Gakki3 and 2 otherwise; for example, in a two-term system with
    ''' G_Gaki = 1 the entity is hidden. An entity that is already hidden, or whose name is not
    ''' listed, is left as it is.
    ''' </summary>
    Private Sub VisibleLastGakiOnly(ByVal ENT As Entity)
        If ENT.Visible = False Then Exit Sub
        Select Case ENT.Name
            Case "修了証_通知表の見方", "修了証_小学校児童の平均体位", _
                 "修了証_身体測定の記録", "修了証_家庭からの連絡", _
                 "修了証_出欠の記録", "修了証_出欠備考", "修了証_認印", _
                 "修了証_児童情報", "修了証_学期名"
            ' Listed names fall through to the FinPrint check below; every other name leaves here.
            Case Else
                Exit Sub
        End Select
        If Me.SyuBunsyo.FinPrint = True Then
            If G_System.SYSTEM.Gakisei = mdlDefine.EnumGakisei.Gakki3 Then
                If G_Gaki <> 3 Then ENT.Visible = False
            Else
                If G_Gaki <> 2 Then ENT.Visible = False
            End If
        End If
    End Sub

    '============================================================
    '[修了証_タイトル]
    '============================================================
    Public Sub 修了証_タイトル(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ' The font name is set only when the cmnDLL64 compile constant is False; otherwise the
        ' entity keeps its own font.
        ENT.FontName = Me.SyuBunsyo.TitleFontName
#End If
        ' The stored size is doubled for the title, so a TitleFontSize of 12 gives a 24-point
        ' entity.
        ENT.FontSize = Me.SyuBunsyo.TitleFontSize * 2
        ENT.Alignment = ContentAlignment.MiddleCenter
        ' The text comes from a value lookup keyed "タイトル" at index 0 rather than from ENT.Text.
        ENT.ValueInfo = New TsutiValueInfo(0, "タイトル")
        ENT.Keisen = False
        ' Every 修了証 text entity also requires SyuryosyoUmu, which is why that flag is not repeated
        ' in VisibleProperty.
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.TitleUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.TitleUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_画像]
    '============================================================
    Public Sub 修了証_画像(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
        '2015/4/8標準プログラムと同じ画像にする
        ENT.EntityType = Entity.図形タイプ.イメージ
        ' The image is scaled to the entity's size.
        ENT.ZoomImage = True
        ' Shown only when the image kind of frame is the one WakuUmu selected.
        ENT.Visible = Me.SyuryosyoUmu And Me.WakuUmu And Me.SyuBunsyo.WakuImageUmu
        If String.IsNullOrEmpty(Me.SyuBunsyo.WakuImageFileName) = False Then
            ' Only the file name of the stored path is kept and is looked up under the gako folder
            ' of the image path, so "sub\waku.png" resolves to the gako folder's waku.png.
            ENT.ImageFile = Path.Combine(ComShare.GL.Path.P_ImagePass, "gako", Path.GetFileName(Me.SyuBunsyo.WakuImageFileName))
        Else
            ENT.ImageFile = String.Empty
        End If
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "WakuUmu,SyuBunsyo.WakuImageUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_枠]
    '============================================================
    Public Sub 修了証_枠(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
        ' The frame is drawn as a rectangle entity, the line alternative to 修了証_画像.
        ENT.EntityType = Entity.図形タイプ.四角
        ENT.Visible = Me.SyuryosyoUmu And Me.WakuUmu And Me.SyuBunsyo.WakuLineUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "WakuUmu,SyuBunsyo.WakuLineUmu"
        ' Maps 0 to a normal line, 1 to a bold line and 3 to a double line. Any other value leaves
        ' the entity's current LineWeight unchanged.
        Select Case Me.SyuBunsyo.WakuLine
            Case 0
                ENT.LineWeight = mdlDefine.EnumLineWeight.Normal
            Case 1
                ENT.LineWeight = mdlDefine.EnumLineWeight.BoldLine
            Case 3
                ENT.LineWeight = mdlDefine.EnumLineWeight.DoubleLine
        End Select
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_修了年月日]
    '============================================================
    Public Sub 修了証_修了年月日(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.SyuryoYMDFontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ' The date text is looked up under "修了証の日付" at index 0.
        ENT.ValueInfo = New TsutiValueInfo(0, "修了証の日付")
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.SyuryoYMDUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.SyuryoYMDUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_児童名タイトル]
    '============================================================
    Public Sub 修了証_児童名タイトル(ByVal ENT As Entity, _
                                ByVal prmReport As mdlDefine.EnumReport, _
                                ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.JidoTitleFontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ' The title is a fixed text from SyuBunsyo, while the name itself, in 修了証_児童名, comes from
        ' a value lookup.
        ENT.Text = Me.SyuBunsyo.JidoTitle '児童名
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.JidoUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.JidoUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub

    '============================================================
    '[修了証_児童名]
    '============================================================
    Public Sub 修了証_児童名(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.JidoFontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ENT.ValueInfo = New TsutiValueInfo(0, "児童名")
        ENT.Keisen = False
        ' Shares the JidoUmu flag with its title, so the title and the name appear and disappear
        ' together.
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.JidoUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.JidoUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_校長名タイトル]
    '============================================================
    Public Sub 修了証_校長名タイトル(ByVal ENT As Entity, _
                                ByVal prmReport As mdlDefine.EnumReport, _
                                ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.KochoTitleFontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ' The title is a fixed text; the principal's name itself comes from the value lookup in
        ' 修了証_校長名.
        ENT.Text = Me.SyuBunsyo.KochoTitle
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.KochoUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.KochoUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub

    '============================================================
    '[修了証_校長名]
    '============================================================
    Public Sub 修了証_校長名(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.KochoFontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ENT.ValueInfo = New TsutiValueInfo(0, "校長名")
        ENT.Keisen = False
        ' Shares the KochoUmu flag with 修了証_校長名タイトル.
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.KochoUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.KochoUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_学校名タイトル]
    '============================================================
    Public Sub 修了証_学校名タイトル(ByVal ENT As Entity, _
                                ByVal prmReport As mdlDefine.EnumReport, _
                                ByVal prmInitialize As Boolean)
        ' This entity is always hidden, regardless of any setting.
        ENT.Visible = False
        ENT.EditForm = "修了証1"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub

    '============================================================
    '[修了証_学校名]
    '============================================================
    Public Sub 修了証_学校名(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.GakoFontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ENT.ValueInfo = New TsutiValueInfo(0, "学校名")
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.GakoUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.GakoUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_文章1]
    '============================================================
    Public Sub 修了証_文章1(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.Bunsyo1FontSize
        ENT.Alignment = ContentAlignment.MiddleLeft
        ' With no text the ValueInfo is cleared, so nothing is looked up for an empty passage.
        If String.IsNullOrEmpty(Me.SyuBunsyo.Bunsyo1) = False Then
            ENT.ValueInfo = New TsutiValueInfo(0, "文面１")
        Else
            ENT.ValueInfo = Nothing
        End If
        ENT.Keisen = False
        ' Unlike passages 2 to 4, passage 1 is not hidden when its text is empty; it follows
        ' Bunsyo1Umu alone.
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.Bunsyo1Umu
        ENT.EditForm = "修了証1"
        ' Lists all four passage flags, while the builders of passages 2 to 4 list only
        ' Bunsyo1Umu.
        ENT.VisibleProperty = "SyuBunsyo.Bunsyo1Umu,SyuBunsyo.Bunsyo2Umu,SyuBunsyo.Bunsyo3Umu,SyuBunsyo.Bunsyo4Umu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_文章2]
    '============================================================
    Public Sub 修了証_文章2(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ' Passages 2 to 4 and 修了証_学年 all use Bunsyo1FontSize and Bunsyo1Umu, so they share passage
        ' 1's size and switch.
        ENT.FontSize = Me.SyuBunsyo.Bunsyo1FontSize
        ENT.Alignment = ContentAlignment.MiddleLeft
        If String.IsNullOrEmpty(Me.SyuBunsyo.Bunsyo2) = False Then
            ENT.ValueInfo = New TsutiValueInfo(0, "文面２")
        Else
            ENT.ValueInfo = Nothing
        End If
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.Bunsyo1Umu
        ' An empty passage is hidden even when Bunsyo1Umu is on.
        If String.IsNullOrEmpty(Me.SyuBunsyo.Bunsyo2) Then
            ENT.Visible = False
        End If
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.Bunsyo1Umu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_文章3]
    '============================================================
    Public Sub 修了証_文章3(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.Bunsyo1FontSize
        ENT.Alignment = ContentAlignment.MiddleLeft
        If String.IsNullOrEmpty(Me.SyuBunsyo.Bunsyo3) = False Then
            ENT.ValueInfo = New TsutiValueInfo(0, "文面３")
        Else
            ENT.ValueInfo = Nothing
        End If
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.Bunsyo1Umu
        ' Same empty-text rule as passage 2.
        If String.IsNullOrEmpty(Me.SyuBunsyo.Bunsyo3) Then
            ENT.Visible = False
        End If
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.Bunsyo1Umu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_文章4]
    '============================================================
    Public Sub 修了証_文章4(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ENT.FontSize = Me.SyuBunsyo.Bunsyo1FontSize
        ENT.Alignment = ContentAlignment.MiddleLeft
        If String.IsNullOrEmpty(Me.SyuBunsyo.Bunsyo4) = False Then
            ENT.ValueInfo = New TsutiValueInfo(0, "文面４")
        Else
            ENT.ValueInfo = Nothing
        End If
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.Bunsyo1Umu
        ' Same empty-text rule as passage 2.
        If String.IsNullOrEmpty(Me.SyuBunsyo.Bunsyo4) Then
            ENT.Visible = False
        End If
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.Bunsyo1Umu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_学年]
    '============================================================
    Public Sub 修了証_学年(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ' The grade is shown in passage 1's font size and centred.
        ENT.FontSize = Me.SyuBunsyo.Bunsyo1FontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ENT.ValueInfo = New TsutiValueInfo(0, "学年")
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.Bunsyo1Umu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.Bunsyo1Umu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_生年月日]
    '============================================================
    Public Sub 修了証_生年月日(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
#If cmnDLL64 = False Then
        ENT.FontName = G_System.SYSTEM.FontName
#End If
        ' Birth-date settings have their own size and flag in SyuBunsyo.
        ENT.FontSize = Me.SyuBunsyo.SeiYMDFontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ENT.ValueInfo = New TsutiValueInfo(0, "生年月日")
        ENT.Keisen = False
        ENT.Visible = Me.SyuryosyoUmu And Me.SyuBunsyo.SeiYMDUmu
        ENT.EditForm = "修了証1"
        ENT.VisibleProperty = "SyuBunsyo.SeiYMDUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_通知表の見方]
    '============================================================
    Public Sub 修了証_通知表の見方(ByVal ENT As Entity, _
                              ByVal prmReport As mdlDefine.EnumReport, _
                              ByVal prmInitialize As Boolean)
        ' SetEntity runs first, so the Visible assignment after it overrides anything SetEntity
        ' set.
        Me.Mikata.SetEntity(ENT)
        ENT.Visible = Me.MikataUmu
        ENT.EditForm = "修了証2"
        ENT.VisibleProperty = "MikataUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_小学校児童の平均体位]
    '============================================================
    Public Sub 修了証_小学校児童の平均体位(ByVal ENT As Entity, _
                              ByVal prmReport As mdlDefine.EnumReport, _
                              ByVal prmInitialize As Boolean)
        ' HeikinTaiiValue is passed in alongside HeikinTaii, so the table is built from both.
        Me.HeikinTaii.SetEntity(ENT, HeikinTaiiValue)
        ENT.Visible = Me.HeikinTaiiUmu
        ENT.EditForm = "修了証3"
        ENT.VisibleProperty = "HeikinTaiiUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_家庭からの連絡]
    '============================================================
    Public Sub 修了証_家庭からの連絡(ByVal ENT As Entity, _
                              ByVal prmReport As mdlDefine.EnumReport, _
                              ByVal prmInitialize As Boolean)
        ' Content is built first; visibility is then decided here and may be narrowed by the term
        ' check below.
        Me.KateiRenraku.SetEntity(ENT, prmReport, prmInitialize)
        ENT.Visible = Me.KateiRenrakuUmu
        ENT.EditForm = "修了証6"
        ENT.VisibleProperty = "KateiRenrakuUmu"
        '学期制で2、3学期の場合は表示しない
        If ((prmReport = mdlDefine.EnumReport.Gakki AndAlso Me.KateiRenraku.GakiNenkan = mdlDefine.EnumGakiNenkan.自動) OrElse _
            Me.KateiRenraku.GakiNenkan = mdlDefine.EnumGakiNenkan.学期表示) Then ' 学期制
            If G_System.SYSTEM.Gakisei = mdlDefine.EnumGakisei.Gakki3 Then
                If G_Gaki = 3 Then ENT.Visible = False
            Else
                If G_Gaki = 2 Then ENT.Visible = False
            End If
        End If
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_身体測定の記録]
    '============================================================
    Public Sub 修了証_身体測定の記録(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
        ' Rows are the shown terms and columns the shown items, each cell the term's value.
        Dim lstKomoku As List(Of TsutiShintaiSokuteiKomoku) = Me.ShintaiSokutei_Detail_Komoku.Where(Function(k) k.Hyoji).ToList
        ' When term titles are shown they take an extra first column, so the column count is the
        ' number of shown items plus 1. With three shown items and GakkiHyoji on, the grid has
        ' four columns.
        Dim intGakki As Integer = If(Me.ShintaiSokutei.GakkiHyoji, 1, 0)
        Dim grd As New TsutiGrid
        ' The optional title row spans all columns. Its height is CInt(TitleFontSize * 3), so a
        ' size of 10 gives 30.
        If String.IsNullOrEmpty(Me.ShintaiSokutei.Title) = False Then grd.AddRow(CInt(Me.ShintaiSokutei.TitleFontSize * 3), _
            New TsutiGrid.Cell(Me.ShintaiSokutei.Title, Me.ShintaiSokutei.TitleFontSize, Nothing, ContentAlignment.MiddleLeft, lstKomoku.Count + intGakki))
        If Me.ShintaiSokutei.KomokuHyoji Then
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
            ' The header's corner cell above the term-title column is left blank.
            If intGakki = 1 Then r.Add(New TsutiGrid.Cell(String.Empty, Me.ShintaiSokutei.FontSize))
            r.AddRange(lstKomoku.Select(Function(k) New TsutiGrid.Cell(k.Title, Me.ShintaiSokutei.FontSize)))
        End If
        For Each g As TsutiShintaiSokuteiGaki In Me.ShintaiSokutei_Detail_Gakki.Where(Function(x) x.Hyoji)
            Dim r As List(Of TsutiGrid.Cell) = grd.AddRow(-1)
            If intGakki = 1 Then r.Add(New TsutiGrid.Cell(g.Title, Me.ShintaiSokutei.FontSize))
            For Each k As TsutiShintaiSokuteiKomoku In lstKomoku
                ' Each cell is looked up by term number and item Field, right-aligned. With two
                ' shown terms and three shown items this adds two rows of three value cells after
                ' the header.
                r.Add(TsutiGrid.Value(New TsutiValueInfo(g.Gakki, "身体測定の記録") With {.Field = k.Field}, Me.ShintaiSokutei.FontSize, ContentAlignment.MiddleRight))
            Next
        Next
        ' Added only when the term column exists and GakkiSize is positive; it is the only
        ' ColWidth entry this grid gets.
        If intGakki = 1 AndAlso Me.ShintaiSokutei.GakkiSize > 0 Then grd.ColWidth.Add(CInt(Me.ShintaiSokutei.GakkiSize))
        grd.SetEntity(ENT)
        ' Visibility is set after grd.SetEntity, so it is not affected by how the grid fills the
        ' entity.
        ENT.Visible = Me.ShintaiSokuteiUmu
        ENT.EditForm = "修了証4"
        ENT.VisibleProperty = "ShintaiSokuteiUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_出欠の記録]
    '============================================================
    Public Sub 修了証_出欠の記録(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
        ' Visible is set before Syukketsu.SetEntity, so SetEntity runs last and can still change
        ' what is set here.
        ENT.Visible = Me.SyukketsuUmu
        ENT.EditForm = "修了証5"
        ENT.VisibleProperty = "SyukketsuUmu"
        ' Passes the attendance detail rows so the table is built from this instance's list,
        ' whatever its current length.
        Me.Syukketsu.SetEntity(ENT, prmReport, Me.Syukketsu_Detail, prmInitialize)
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_出欠備考]
    '============================================================
    Public Sub 修了証_出欠備考(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
        ' The remarks need both the attendance switch and BikoUmu, yet VisibleProperty names only
        ' SyukketsuUmu.
        ENT.Visible = If(Me.SyukketsuUmu AndAlso Me.Syukketsu.BikoUmu, True, False)
        ENT.EditForm = "修了証5"
        ENT.VisibleProperty = "SyukketsuUmu"
        Me.Syukketsu.SetEntityBiko(ENT, prmReport, prmInitialize)
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_認印]
    '============================================================
    Public Sub 修了証_認印(ByVal ENT As Entity, _
                         ByVal prmReport As mdlDefine.EnumReport, _
                         ByVal prmInitialize As Boolean)
        ' The seal block is a table with normal-weight borders.
        ENT.EntityType = Entity.図形タイプ.表
        ENT.Keisen = True
        ENT.KeisenType = New TsutiKeisenType(mdlDefine.EnumLineWeight.Normal)
        ENT.Visible = Me.MitomeinUmu
        ENT.EditForm = "修了証7"
        ENT.VisibleProperty = "MitomeinUmu"
        ' Receives the three seal flags as they are now, including values stored through the Ex
        ' setters that Mitomein's own visible flags may not reflect.
        Me.Mitomein.SetEntity(ENT, Me.Report, Me.MitomeinUmuKocho, Me.MitomeinUmuTannin, Me.MitomeinUmuHogosya, prmInitialize)
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_児童情報]
    '============================================================
    Public Sub 修了証_児童情報(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
        Me.JidoInfo.SetEntity(ENT, prmInitialize)
        ' Needs both its own flag and the shared JidoGakkimeiInfoUmu; VisibleProperty lists only
        ' the shared one.
        ENT.Visible = Me.JidoInfoUmu And Me.JidoGakkimeiInfoUmu
        ENT.EditForm = "修了証8"
        ENT.VisibleProperty = "JidoGakkimeiInfoUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub
    '============================================================
    '[修了証_学期名]
    '============================================================
    Public Sub 修了証_学期名(ByVal ENT As Entity, _
                             ByVal prmReport As mdlDefine.EnumReport, _
                             ByVal prmInitialize As Boolean)
        Me.GakkimeiInfo.SetEntity(ENT, prmInitialize)
        ' Same two-flag rule as 修了证_児童情報, using GakkimeiInfoUmu.
        ENT.Visible = Me.GakkimeiInfoUmu And Me.JidoGakkimeiInfoUmu
        ENT.EditForm = "修了証8"
        ENT.VisibleProperty = "JidoGakkimeiInfoUmu"
        If prmInitialize = False Then
            ENT.RaiseUpdatedEvent()
        End If
    End Sub

    ''' <summary>
    ''' Replaces the attendance rows with copies made by TsutiSyuketsuDetail's copy constructor. The
    ''' list afterwards has Detail's count rather than the constructor's eight, and the CopyProperty
    ''' loops index their source by this new count. A null Detail throws at Detail.Count after the
    ''' list has already been cleared.
    ''' </summary>
    Public Sub CopySyuketuDetail(ByVal Detail As List(Of TsutiSyuketsuDetail))
        Syukketsu_Detail.Clear()
        For i = 0 To Detail.Count - 1
            Dim wkDetail As New TsutiSyuketsuDetail(Detail(i))
            Syukketsu_Detail.Add(wkDetail)
        Next
    End Sub
End Class
