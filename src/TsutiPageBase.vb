''' <summary>
''' 表紙・学習・生活のページ設定の共通部分。図形名と同じ名前のメソッド(図形, 帳票種類, 初期化中)が
''' 図形を設定する。
''' </summary>
Public MustInherit Class TsutiPageBase
    ''' <summary>CopyPropertyとWriteXMLの対象外</summary>
    Public Property Nen As Int32
    Public Property Report As EnumReport
    Protected MustOverride ReadOnly Property PageNo As Integer

    '出欠の記録・認印(表紙・生活で使う)
    Public Property SyukketsuUmu As Boolean
    Public Property Syukketsu As New TsutiSyuketsu
    Public Property Syukketsu_Detail As List(Of TsutiSyuketsuDetail) = Enumerable.Range(0, 8).Select(Function(i) New TsutiSyuketsuDetail).ToList
    Public Property MitomeinUmu As Boolean
    Public Property Mitomein As New TsutiMitomein
    Private _MitomeinUmuKocho, _MitomeinUmuTannin, _MitomeinUmuHogosya As Boolean
    ''' <summary>設定すると認印の校長印の欄の表示も変わる(Exは値だけ)</summary>
    Public Property MitomeinUmuKocho As Boolean
        Get
            Return _MitomeinUmuKocho
        End Get
        Set(value As Boolean)
            _MitomeinUmuKocho = value
            Mitomein.SetVisibleFlag("校長印", value)
        End Set
    End Property
    Public WriteOnly Property MitomeinUmuKochoEx As Boolean
        Set(value As Boolean)
            _MitomeinUmuKocho = value
        End Set
    End Property
    Public Property MitomeinUmuTannin As Boolean
        Get
            Return _MitomeinUmuTannin
        End Get
        Set(value As Boolean)
            _MitomeinUmuTannin = value
            Mitomein.SetVisibleFlag("担任印", value)
        End Set
    End Property
    Public WriteOnly Property MitomeinUmuTanninEx As Boolean
        Set(value As Boolean)
            _MitomeinUmuTannin = value
        End Set
    End Property
    Public Property MitomeinUmuHogosya As Boolean
        Get
            Return _MitomeinUmuHogosya
        End Get
        Set(value As Boolean)
            _MitomeinUmuHogosya = value
            Mitomein.SetVisibleFlag("保護者印", value)
        End Set
    End Property
    Public WriteOnly Property MitomeinUmuHogosyaEx As Boolean
        Set(value As Boolean)
            _MitomeinUmuHogosya = value
        End Set
    End Property

    Public Sub MakeupEntities(ByVal DAT As TsutiRectangle, ByVal prmEntityPage As EntityPage, ByVal prmInitialize As Boolean)
        If String.IsNullOrEmpty(DAT.Name) Then Exit Sub
        '追加項目は学年の追加項目が作る
        If DAT.Name.IndexOf("_追加_") <> -1 Then
            G_Tsuika(prmEntityPage.Nen).MakeEntity(DAT, prmEntityPage)
            Exit Sub
        End If
        Dim wkEnt As Entity = prmEntityPage.AddNew(DAT.Name, DAT.Location, DAT.Size, DAT.OrderNo)
        wkEnt.Transparent = DAT.Transparent
        wkEnt.OriginalPage = PageNo
        UpdateEntity(wkEnt, prmInitialize)
    End Sub

    Public Sub UpdateEntity(ByVal ENT As Entity)
        UpdateEntity(ENT, False)
    End Sub

    ''' <summary>図形名のメソッドで図形を設定する。メソッドが無い・失敗したときは非表示</summary>
    Private Sub UpdateEntity(ByVal ENT As Entity, ByVal prmInitialize As Boolean)
        Try
            Me.GetType.InvokeMember(ENT.Name, Reflection.BindingFlags.InvokeMethod, Nothing, Me, {ENT, Me.Report, prmInitialize})
        Catch ex As Exception
            ENT.Visible = False
        End Try
        If prmInitialize = False Then ENT.RaiseUpdatedEvent()
    End Sub

    ''' <summary>表示、編集画面、非表示にするときに落とすプロパティ(カンマ区切り)</summary>
    Protected Shared Sub SetItem(ByVal ENT As Entity, ByVal blnVisible As Boolean, ByVal strEditForm As String, ByVal strVisibleProperty As String)
        ENT.Visible = blnVisible
        ENT.EditForm = strEditForm
        ENT.VisibleProperty = strVisibleProperty
    End Sub

    ''' <summary>画像の図形(画像は画像フォルダのgako配下。未保存の追加画像はそのファイル)</summary>
    Protected Shared Sub SetImage(ByVal ENT As Entity, ByVal strFileName As String, ByVal intSetting As Integer, ByVal strAddFile As String)
        ENT.EntityType = Entity.図形タイプ.イメージ
        ENT.ZoomImage = True
        If intSetting = 1 Then
            ENT.ImageFile = strAddFile
        ElseIf intSetting <> 2 AndAlso Not String.IsNullOrEmpty(strFileName) Then
            ENT.ImageFile = IO.Path.Combine(ComShare.GL.Path.P_ImagePass, "gako", IO.Path.GetFileName(strFileName))
        Else
            ENT.ImageFile = String.Empty
        End If
    End Sub

    ''' <summary>学期名の図形(学期名情報)・児童情報の図形</summary>
    Protected Shared Sub SetGakkimei(ByVal ENT As Entity, ByVal objInfo As TsutiGakkimeiInfo, ByVal blnVisible As Boolean, ByVal strEditForm As String, ByVal prmInitialize As Boolean)
        objInfo.SetEntity(ENT, prmInitialize)
        SetItem(ENT, blnVisible, strEditForm, "JidoGakkimeiInfoUmu")
    End Sub
    Protected Shared Sub SetJidoInfo(ByVal ENT As Entity, ByVal objInfo As TsutiJidoInfo, ByVal blnVisible As Boolean, ByVal strEditForm As String, ByVal prmInitialize As Boolean)
        objInfo.SetEntity(ENT, prmInitialize)
        SetItem(ENT, blnVisible, strEditForm, "JidoGakkimeiInfoUmu")
    End Sub

    ''' <summary>出欠の記録・出欠備考・認印の図形</summary>
    Protected Sub SetSyukketsu(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal strEditForm As String, ByVal prmInitialize As Boolean)
        Syukketsu.SetEntity(ENT, prmReport, Syukketsu_Detail, prmInitialize)
        SetItem(ENT, SyukketsuUmu, strEditForm, "SyukketsuUmu")
    End Sub
    Protected Sub SetSyukketsuBiko(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal strEditForm As String, ByVal prmInitialize As Boolean)
        Syukketsu.SetEntityBiko(ENT, prmReport, prmInitialize)
        SetItem(ENT, SyukketsuUmu AndAlso Syukketsu.BikoUmu, strEditForm, "SyukketsuUmu")
    End Sub
    Protected Sub SetMitomein(ByVal ENT As Entity, ByVal strEditForm As String, ByVal prmInitialize As Boolean)
        Mitomein.SetEntity(ENT, Mitomein.Report, MitomeinUmuKocho, MitomeinUmuTannin, MitomeinUmuHogosya, prmInitialize)
        SetItem(ENT, MitomeinUmu, strEditForm, "MitomeinUmu")
    End Sub

    ''' <summary>出欠の記録・認印の設定のコピーと保存</summary>
    Protected Sub CopySyukketsu(ByVal prmDAT As TsutiPageBase)
        SyukketsuUmu = prmDAT.SyukketsuUmu
        Syukketsu.CopyProperty(prmDAT.Syukketsu, True)
        For i As Integer = 0 To Syukketsu_Detail.Count - 1
            Syukketsu_Detail(i).CopyProperty(prmDAT.Syukketsu_Detail(i))
        Next
    End Sub
    Protected Sub CopyMitomein(ByVal prmDAT As TsutiPageBase)
        MitomeinUmu = prmDAT.MitomeinUmu
        MitomeinUmuKocho = prmDAT.MitomeinUmuKocho
        MitomeinUmuTannin = prmDAT.MitomeinUmuTannin
        MitomeinUmuHogosya = prmDAT.MitomeinUmuHogosya
        Mitomein.CopyProperty(prmDAT.Mitomein, True)
    End Sub
    Protected Sub WriteSyukketsu(ByVal XML As TsutiXml, ByVal e As System.Xml.XmlElement)
        XML.WriteProperty(e, "SyukketsuUmu", SyukketsuUmu)
        Syukketsu.WriteXML(XML, e, "Syukketsu")
        For i As Integer = 0 To Syukketsu_Detail.Count - 1
            Syukketsu_Detail(i).WriteXML(XML, XML.WriteTag(e, "Syukketsu_Detail", i))
        Next
    End Sub
    Protected Sub WriteMitomein(ByVal XML As TsutiXml, ByVal e As System.Xml.XmlElement)
        XML.WriteProperty(e, "MitomeinUmu", MitomeinUmu)
        XML.WriteProperty(e, "MitomeinUmuKocho", MitomeinUmuKocho)
        XML.WriteProperty(e, "MitomeinUmuTannin", MitomeinUmuTannin)
        XML.WriteProperty(e, "MitomeinUmuHogosya", MitomeinUmuHogosya)
        Mitomein.WriteXML(XML, e, "Mitomein")
    End Sub

    ''' <summary>名前付きのプロパティを書き出す</summary>
    Protected Sub WriteProperties(ByVal XML As TsutiXml, ByVal e As System.Xml.XmlElement, ByVal ParamArray strNames() As String)
        For Each strName As String In strNames
            XML.WriteProperty(e, strName, CallByName(Me, strName, CallType.Get))
        Next
    End Sub
    ''' <summary>名前付きのプロパティをコピーする</summary>
    Protected Sub CopyProperties(ByVal prmDAT As Object, ByVal ParamArray strNames() As String)
        For Each strName As String In strNames
            CallByName(Me, strName, CallType.Let, CallByName(prmDAT, strName, CallType.Get))
        Next
    End Sub
End Class
