' Holds layout settings for report-card items and turns them into XML or into changes on the
' shared per-year layout collections. The Ayumi, reading-count and term-name classes each pair
' CopyProperty, which pulls values from another instance, with WriteXML, which writes one element
' through TsutiXml. The per-year classes parse line- and tab-separated text into page digits and
' control records. They then push those records into G_Rectangle and G_Entities, indexed by the
' year value. In TsutiAyumi, Setting decides during WriteXML whether the image file is saved,
' replaced or deleted before its name is written.
Imports System.Drawing
Imports ComShare

#Region "通知予定表クラス"
Public Class TsutiAyumi
    Property ENT As Entity
    Property Text As String
    Property Type As mdlDefine.EnumAyumiType
    Property FontSize As Single
    Property FontName As String
    Property Keisen As Boolean
    Property KeisenType As New TsutiKeisenType
    ''' <summary>
    ''' Image state read by WriteXML: 0 works from the current ImageFileName, 1 saves AddImageFile
    ''' as the image, and 2 marks the stored image for deletion.
    ''' </summary>
    Property Setting As Integer = 0
    Property Image As String
    Property ImageFileName As String = String.Empty
    Property AddImageFile As String = String.Empty

    ''' <summary>
    ''' ENT is not copied, so the target keeps its own entity, which WriteXML needs for the year.
    ''' Image state is copied only for Gazo entries. Example: a source with Setting 0 and
    ''' ImageFileName ending in a.png gives AddImageFile = image folder\gako\a.png and Setting 1. A
    ''' source with Setting 1, or any value other than 0 and 2, passes its AddImageFile on with
    ''' Setting 1.
    ''' </summary>
    Sub CopyProperty(prmDAT As TsutiAyumi)
        Text = prmDAT.Text
        Type = prmDAT.Type
        FontSize = prmDAT.FontSize
        FontName = prmDAT.FontName

        Keisen = prmDAT.Keisen
        ' Builds a new TsutiKeisenType from the source, so the target gets its own instance rather
        ' than the source's reference.
        KeisenType = New TsutiKeisenType(prmDAT.KeisenType)

        If Type = EnumAyumiType.Gazo Then
            If prmDAT.Setting = 2 Then
                Setting = 2
            ElseIf prmDAT.Setting = 0 Then
                If Not String.IsNullOrEmpty(prmDAT.ImageFileName) Then
                    AddImageFile = System.IO.Path.Combine(GL.Path.P_ImagePass, "gako", System.IO.Path.GetFileName(prmDAT.ImageFileName))
                    Setting = 1
                Else
                    Setting = 0
                End If
            Else
                AddImageFile = prmDAT.AddImageFile
                Setting = 1
            End If
            Image = prmDAT.Image
        End If
    End Sub

    ''' <summary>
    ''' The save branch runs when Setting is 1, or when Setting is neither 1 nor 2, blnOverWrite is
    ''' False and ImageFileName is set. Example: Setting 0, no overwrite and a file name saves the
    ''' image again under ENT's year and replaces ImageFileName with SaveImage's result. The same
    ''' entry with blnOverWrite True saves nothing.
    ''' </summary>
    Sub WriteXML(XML As TsutiXml, prmParent As Xml.XmlElement, blnOverWrite As Boolean)

        ' 新規追加：画像指定されたもの、上書きＯＫで指定されたものを保存する
        If Setting <> 1 AndAlso (Setting = 2 OrElse blnOverWrite OrElse String.IsNullOrEmpty(ImageFileName)) Then
        Else
            ' For a pending add, the previously stored file is deleted first, so the new file
            ' replaces it rather than leaving it behind.
            If Setting = 1 Then
                If Not String.IsNullOrEmpty(ImageFileName) Then
                    DeleteImage(ImageFileName)
                End If
            End If
            If Setting = 0 Then
                ImageFileName = SaveImage(GetImageFileName(ImageFileName), ENT.EntityPage.Nen, "ayumi")
            Else
                ImageFileName = SaveImage(AddImageFile, ENT.EntityPage.Nen, "ayumi")
            End If

        End If

        ' 削除をセットしたものを削除する
        If Setting = 2 Then
            ' Setting 2 never enters the save branch, so this removes the file stored earlier and
            ' clears the name. The XML below then records no image file.
            DeleteImage(ImageFileName)
            ImageFileName = String.Empty
        End If

        Dim subParent As Xml.XmlElement

        ' Each entry becomes one Ayumi element under prmParent. Setting and AddImageFile are not
        ' written, so only the resolved ImageFileName persists.
        subParent = XML.WriteTag(prmParent, "Ayumi", -1)

        XML.WriteProperty(subParent, "Text", Text, -1)
        XML.WriteProperty(subParent, "Type", Type, -1)
        XML.WriteProperty(subParent, "FontSize", FontSize, -1)
        XML.WriteProperty(subParent, "FontName", FontName, -1)
        XML.WriteProperty(subParent, "Keisen", Keisen, -1)
        KeisenType.WriteXML(XML, subParent, "KeisenType")
        XML.WriteProperty(subParent, "Image", Image, -1)
        XML.WriteProperty(subParent, "ImageFileName", ImageFileName, -1)
    End Sub
End Class

Public Class TsutiBetsuList
    Inherits List(Of TsutiBetsu)

    ''' <summary>
    ''' Creates seven entries for year values 0 through 6, so Me(i) is the entry whose Nen is i.
    ''' </summary>
    Sub New()
        For i = 0 To 6
            Me.Add(New TsutiBetsu(i))
        Next
    End Sub

    ''' <summary>
    ''' 印刷範囲を保如します（TsutiCopyInfo2.CheckRectangleより）
    ''' </summary>
    Sub CheckRectangle()
        ' Index 0 is skipped, so only years 1 to 6 are processed, in ascending order.
        For i = 1 To 6
            Me(i).CheckRectangle()
        Next
    End Sub

    Sub ChangePage()
        For i = 1 To 6
            Me(i).ChangePage()
        Next
    End Sub

End Class


''' <summary>
''' One year's relocation data; Nen is passed down so the detail works on G_Rectangle(Nen) and
''' G_Entities(Nen).
''' </summary>
Public Class TsutiBetsu

    Property Nen As Integer
    Property BetsuDetail As New TsutiBetsuDetail

    Sub New(prmNen As Integer)
        Nen = prmNen
    End Sub

    Sub CheckRectangle()
        BetsuDetail.CheckRectangle(Me.Nen)
    End Sub

    Sub ChangePage()
        BetsuDetail.ChangePage(Me.Nen)
    End Sub

End Class
Public Class TsutiBetsuDetail
    Property Hyojis As String

    ''' <summary>
    ''' The getter always returns an empty string. The setter drops carriage returns, splits on line
    ''' feeds and appends each line of exactly six characters. Shorter and longer lines are dropped,
    ''' and earlier lines are kept rather than replaced.
    ''' </summary>
    Property IdoSakiPages() As String
        Get
            Return String.Empty
        End Get
        Set(value As String)
            Dim wk0 As String
            wk0 = value.Replace(vbCr, "")
            Dim wk1() As String
            wk1 = wk0.Split(vbLf)

            Dim s As String
            For Each s In wk1
                If s.Length = 6 Then

                    _IdoSakiPages.Add(s)

                End If
            Next
        End Set
    End Property

    Private _IdoSakiPages As New List(Of String)

    ''' <summary>
    ''' Each non-empty line is a tab-separated record. Fields 0 and 1 locate the page digit, field 3
    ''' is the name, and fields 5 to 8 are width, height, left and top. Fields 2 and 4 are ignored.
    ''' A line with fewer than nine fields throws, and the numeric fields are converted from text on
    ''' assignment.
    ''' </summary>
    Property Controls() As String
        Get
            Return String.Empty
        End Get
        Set(value As String)
            Dim wk0 As String
            wk0 = value.Replace(vbCr, "")
            Dim wk1() As String
            wk1 = wk0.Split(vbLf)

            Dim wk2 As String
            For Each wk2 In wk1
                If wk2.Length = 0 Then

                Else
                    Dim wk3() As String = wk2.Split(vbTab)
                    Dim wkC As New TsutiBetsuControl
                    wkC.Index1 = wk3(0)
                    wkC.Index2 = wk3(1)
                    wkC.Name = wk3(3)
                    wkC.Width = wk3(5)
                    wkC.Height = wk3(6)
                    wkC.Left = wk3(7)
                    wkC.Top = wk3(8)

                    _Controls.Add(wkC)

                End If
            Next
        End Set
    End Property

    Private _Controls As New List(Of TsutiBetsuControl)

    ''' <summary>
    ''' For each control whose page digit is not 0, copies its rectangle unscaled into the year's
    ''' G_Rectangle section chosen by name prefix. If no rectangle has that name yet, a new
    ''' TsutiRectangle of that section is added. Names with none of the four prefixes are skipped.
    ''' </summary>
    Public Sub CheckRectangle(prmNen As Integer)
        For Each con As TsutiBetsuControl In _Controls
            Dim pageNo As String = _IdoSakiPages(con.Index1 - 1).Substring(con.Index2 - 1, 1)
            If pageNo <> "0" Then
                If con.Name.StartsWith("表紙_") Then
                    Dim r As TsutiRectangle = G_Rectangle(prmNen).HYOSHI.CONTROL.Find(con.Name)
                    If r Is Nothing Then
                        r = New TsutiRectangle(TsutiRectangle.Sec.表紙)
                        r.Name = con.Name
                        G_Rectangle(prmNen).HYOSHI.CONTROL.Add(r)
                    End If
                    r.Location = New Point(con.Left, con.Top)
                    r.Size = New Size(con.Width, con.Height)
                ElseIf con.Name.StartsWith("学習_") Then
                    Dim r As TsutiRectangle = G_Rectangle(prmNen).GAKUSYU.CONTROL.Find(con.Name)
                    If r Is Nothing Then
                        r = New TsutiRectangle(TsutiRectangle.Sec.学習)
                        r.Name = con.Name
                        G_Rectangle(prmNen).GAKUSYU.CONTROL.Add(r)
                    End If
                    r.Location = New Point(con.Left, con.Top)
                    r.Size = New Size(con.Width, con.Height)
                ElseIf con.Name.StartsWith("生活_") Then
                    Dim r As TsutiRectangle = G_Rectangle(prmNen).SEIKATSU.CONTROL.Find(con.Name)
                    If r Is Nothing Then
                        r = New TsutiRectangle(TsutiRectangle.Sec.生活)
                        r.Name = con.Name
                        G_Rectangle(prmNen).SEIKATSU.CONTROL.Add(r)
                    End If
                    r.Location = New Point(con.Left, con.Top)
                    r.Size = New Size(con.Width, con.Height)
                ElseIf con.Name.StartsWith("修了証_") Then
                    Dim r As TsutiRectangle = G_Rectangle(prmNen).SYURYOSYO.CONTROL.Find(con.Name)
                    If r Is Nothing Then
                        r = New TsutiRectangle(TsutiRectangle.Sec.修了証)
                        r.Name = con.Name
                        G_Rectangle(prmNen).SYURYOSYO.CONTROL.Add(r)
                    End If
                    r.Location = New Point(con.Left, con.Top)
                    r.Size = New Size(con.Width, con.Height)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Moves each named entity of the year to the page given by its digit, placing it at the
    ''' control's position with coordinates and size doubled. Entities not found by name, or already
    ''' on the digit's page, are left unchanged.
    ''' </summary>
    Public Sub ChangePage(prmNen As Integer)
        For Each con As TsutiBetsuControl In _Controls
            Dim pageNo As String = _IdoSakiPages(con.Index1 - 1).Substring(con.Index2 - 1, 1)
            If pageNo <> "0" Then
                Dim PageNoInt As Integer = CInt(pageNo)
                Dim f As Entity = G_Entities(prmNen).Find(con.Name)
                If f IsNot Nothing Then
                    If f.EntityPage.PageNo <> PageNoInt Then
                        ' The check above uses the raw digit; only after it passes is page 6
                        ' mapped to target page 2.
                        If PageNoInt = 6 Then
                            PageNoInt = 2
                        End If
                        ' Example: Left 10, Top 20, Width 30 and Height 40 give location (20, 40)
                        ' and size (60, 80).
                        f.Location = New Point(con.Left * 2, con.Top * 2)
                        f.Size = New Size(con.Width * 2, con.Height * 2)

                        ' Tables recompute their cell sizes after the new size is set and before
                        ' the page move.
                        If f.EntityType = Entity.図形タイプ.表 Then
                            f.Cells.CalculateCellSize()
                        End If
                        G_Entities(prmNen).ChangePage(f, f.EntityPage.PageNo, PageNoInt)

                    End If
                End If
            End If
        Next

    End Sub

End Class

''' <summary>
''' One parsed Controls line: Index1 picks the IdoSakiPages line and Index2 the character in it, and
''' the remaining fields are layout values.
''' </summary>
Public Class TsutiBetsuControl

    Property Index1 As Integer
    Property Index2 As Integer
    Property Name As String
    Property Width As Integer
    Property Height As Integer
    Property Left As Integer
    Property Top As Integer

End Class


''' <summary>
''' 個人記録情報クラス
''' </summary>
Public Class TsutiCommonInfo

    ''' <summary>
    ''' 閲覧有（校長）
    ''' </summary>
    Property MitomeinUmuKocho As Boolean

    ''' <summary>
    ''' 閲覧有（担任）
    ''' </summary>
    Property MitomeinUmuTannin As Boolean

    ''' <summary>
    ''' 閲覧有（保護者）
    ''' </summary>
    Property MitomeinUmuHogosya As Boolean

    ''' <summary>
    ''' 閲覧印
    ''' </summary>
    Property Mitomein As New TsutiMitomein

End Class

''' <summary>
''' 通知の読書指数表用クラス
''' </summary>
Public Class TsutiDokusyoSatusu
    Property Title As String
    Property TitleHyoji As Boolean
    Property TitleFontSize As Single

    Property FontSize As Single

    Private _GakkiNowFlg As Boolean

    ''' <summary>
    ''' Setting this or SumHyoji marks the object changed even when the value is the same.
    ''' CopyProperty assigns through these properties, so copying also sets the flag.
    ''' </summary>
    Property GakkiNowFlg As Boolean
        Get
            Return Me._GakkiNowFlg
        End Get
        Set(value As Boolean)
            Me._GakkiNowFlg = value
            _Changed = True
        End Set
    End Property

    Private _Changed As Boolean = False
    Dim _SumHyoji As Boolean

    Public Property SumHyoji() As Boolean
        Get
            Return _SumHyoji
        End Get
        Set(value As Boolean)
            _SumHyoji = value
            _Changed = True
        End Set
    End Property

    ''' <summary>
    ''' 列の幅
    ''' </summary>
    Property ColumnWidth() As Integer = -1

    ''' <summary>
    ''' リサイズをする。
    ''' </summary>
    Property ResizeInfo As Integer
        Get
            ' Reading returns ColumnWidth. Writing ignores the value and resets ColumnWidth to -1,
            ' its starting value.
            Return ColumnWidth
        End Get
        Set(value As Integer)
            ColumnWidth = -1
        End Set
    End Property


    ''' <summary>
    ''' ColumnWidth is not copied, so the target keeps its own width, which WriteXML still writes.
    ''' </summary>
    Sub CopyProperty(prmDAT As TsutiDokusyoSatusu)
        Title = prmDAT.Title
        TitleFontSize = prmDAT.TitleFontSize
        TitleHyoji = prmDAT.TitleHyoji
        FontSize = prmDAT.FontSize
        GakkiNowFlg = prmDAT.GakkiNowFlg
        SumHyoji = prmDAT.SumHyoji
    End Sub

    Sub WriteXML(XML As TsutiXml, prmParent As Xml.XmlElement, strTag As String)

        Dim subParent As Xml.XmlElement

        subParent = XML.WriteTag(prmParent, strTag, -1)

        XML.WriteProperty(subParent, "Title", Title, -1)
        XML.WriteProperty(subParent, "TitleFontSize", TitleFontSize, -1)
        XML.WriteProperty(subParent, "TitleHyoji", TitleHyoji, -1)
        XML.WriteProperty(subParent, "FontSize", FontSize, -1)
        XML.WriteProperty(subParent, "GakkiNowFlg", GakkiNowFlg, -1)
        XML.WriteProperty(subParent, "SumHyoji", SumHyoji, -1)
        XML.WriteProperty(subParent, "ColumnWidth", ColumnWidth, -1)

    End Sub

End Class
''' <summary>
''' 修了証の学期名表用クラス
''' </summary>
Public Class TsutiGakkimeiInfo
    Property Kakko1 As String
    Property Kakko2 As String
    Property FontSize As Single

    Sub CopyProperty(prmDAT As TsutiGakkimeiInfo)
        Kakko1 = prmDAT.Kakko1
        Kakko2 = prmDAT.Kakko2
        FontSize = prmDAT.FontSize
    End Sub

    Sub WriteXML(XML As TsutiXml, prmParent As Xml.XmlElement, strTag As String)

        Dim subParent As Xml.XmlElement

        subParent = XML.WriteTag(prmParent, strTag, -1)

        XML.WriteProperty(subParent, "Kakko1", Kakko1, -1)
        XML.WriteProperty(subParent, "Kakko2", Kakko2, -1)
        XML.WriteProperty(subParent, "FontSize", FontSize, -1)
    End Sub

    ''' <summary>
    ''' Sets ENT up as a term-name field: value info keyed "学期名" on the entity's original page, the
    ''' system font name, this object's font size, centered text and no border. Each call overwrites
    ''' these entity settings.
    ''' </summary>
    Sub SetEntity(ENT As Entity, prmInitialize As Boolean)
        ENT.ValueInfo = New TsutiValueInfo(0, "学期名", ENT.OriginalPage, False)
        ENT.FontName = G_System.SYSTEM.FontName
        ENT.FontSize = Me.FontSize
        ENT.Alignment = ContentAlignment.MiddleCenter
        ENT.Keisen = False
        ENT.KeisenType = New TsutiKeisenType
    End Sub

End Class
#End Region
