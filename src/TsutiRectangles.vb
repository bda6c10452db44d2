''' <summary>
''' Keeps the rectangles laid out on each year's four pages, and keeps the added items (tsuika) for
''' each year consistent with those rectangles, with global entities and with image files.
''' TsutiRectangles holds seven TsutiRectanglePage objects indexed by year. Each page holds four
''' TsutiRectangleControl sections, numbered 1 to 4, and each section wraps a TsutiRectangeList of
''' TsutiRectangle. Conversion scales every rectangle once, and WriteXML writes each layer beneath
''' the tag its caller created through TsutiXml. TsutiTsuikaNen works on years 1 to 6 through shared
''' globals: G_Rectangle, G_Entities, the link lists and G_Gakunen.
''' </summary>
Public Class TsutiRectangles
    Inherits List(Of TsutiRectanglePage)
    ''' <summary>
    ''' Index 0 is created too, so a year number can be used directly as the list index; the loops
    ''' below only visit 1 to 6.
    ''' </summary>
    Public Sub New()        'ペ-ジごとのヌケ記入枠
        For i As Integer = 0 To 6
            Add(New TsutiRectanglePage)
        Next i
    End Sub
    ''' <summary>
    ''' Page numbers 1 to 4 map to HYOSHI, GAKUSYU, SEIKATSU and SYURYOSYO, and any other page
    ''' number returns Nothing. A year outside 0 to 6 throws from the List indexer. For example,
    ''' Page(3, 2) gives year 3's GAKUSYU section.
    ''' </summary>
    Default Public Overloads ReadOnly Property Page(ByVal intGakunen As Integer, ByVal intPage As Integer) As TsutiRectangleControl
        Get
            Dim list As TsutiRectangleControl = Nothing
            Select Case intPage
                Case 1
                    list = MyBase.Item(intGakunen).HYOSHI
                Case 2
                    list = MyBase.Item(intGakunen).GAKUSYU
                Case 3
                    list = MyBase.Item(intGakunen).SEIKATSU
                Case 4
                    list = MyBase.Item(intGakunen).SYURYOSYO
            End Select
            Return list
        End Get
    End Property
    Default Public Overloads ReadOnly Property Page(ByVal intGakunen As Integer) As TsutiRectanglePage
        Get
            Return MyBase.Item(intGakunen)
        End Get
    End Property

    ''' <summary>
    ''' Each rectangle's Converted flag stops it from being scaled a second time, so calling this
    ''' again leaves already converted rectangles unchanged.
    ''' </summary>
    Public Sub Conversion(ByVal prmFlag As Integer)
        Dim pagelist As TsutiRectanglePage
        For i As Integer = 1 To 6
            pagelist = Me.Item(i)
            pagelist.HYOSHI.CONTROL.Conversion(prmFlag)
            pagelist.GAKUSYU.CONTROL.Conversion(prmFlag)
            pagelist.SEIKATSU.CONTROL.Conversion(prmFlag)
            pagelist.SYURYOSYO.CONTROL.Conversion(prmFlag)
        Next i
    End Sub

    ''' <summary>
    ''' Each year gets its own root-level RECTANGLE tag numbered with the year, and the four
    ''' sections are written beneath it in page order.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml)
        Dim elemParent As System.Xml.XmlElement
        For i As Integer = 1 To 6
            elemParent = XML.WriteTag(Nothing, "RECTANGLE", i)
            Me.Item(i).HYOSHI.WriteXML(XML, "HYOSHI", elemParent)
            Me.Item(i).GAKUSYU.WriteXML(XML, "GAKUSYU", elemParent)
            Me.Item(i).SEIKATSU.WriteXML(XML, "SEIKATSU", elemParent)
            Me.Item(i).SYURYOSYO.WriteXML(XML, "SYURYOSYO", elemParent)
        Next i
    End Sub
End Class
''' <summary>
''' The sections are built with page numbers 1 to 4, the same numbers the two-argument Page property
''' switches on, so padded or copied rectangles carry the matching page.
''' </summary>
Public Class TsutiRectanglePage
    Public Property HYOSHI As TsutiRectangleControl
    Public Property GAKUSYU As TsutiRectangleControl
    Public Property SEIKATSU As TsutiRectangleControl
    Public Property SYURYOSYO As TsutiRectangleControl
    Public Sub New()
        HYOSHI = New TsutiRectangleControl(1)
        GAKUSYU = New TsutiRectangleControl(2)
        SEIKATSU = New TsutiRectangleControl(3)
        SYURYOSYO = New TsutiRectangleControl(4)

    End Sub
    ''' <summary>
    ''' The sections are searched in page order, and only the first one holding a rectangle named
    ''' strName gets the copy. The copy takes over only Location and Size, so Transparent, OrderNo,
    ''' HoseiW, HoseiH and Converted keep their defaults. If no section holds the name, nothing is
    ''' added.
    ''' </summary>
    Public Sub Copy(ByVal strName As String, ByVal strNewName As String)
        Dim rect As TsutiRectangle = Nothing
        Dim newRect As TsutiRectangle = Nothing
        rect = HYOSHI.CONTROL.Find(strName)
        If rect IsNot Nothing Then
            newRect = New TsutiRectangle(1)
            ' Setting Name also sets OriginalPageNo from the prefix of strNewName, not from the
            ' section the copy is placed in.
            newRect.Name = strNewName
            newRect.Location = rect.Location
            newRect.Size = rect.Size
            HYOSHI.CONTROL.Add(newRect)
        Else
            rect = GAKUSYU.CONTROL.Find(strName)
            If rect IsNot Nothing Then
                newRect = New TsutiRectangle(2)
                newRect.Name = strNewName
                newRect.Location = rect.Location
                newRect.Size = rect.Size
                GAKUSYU.CONTROL.Add(newRect)
            Else
                rect = SEIKATSU.CONTROL.Find(strName)
                If rect IsNot Nothing Then
                    newRect = New TsutiRectangle(3)
                    newRect.Name = strNewName
                    newRect.Location = rect.Location
                    newRect.Size = rect.Size
                    SEIKATSU.CONTROL.Add(newRect)
                Else
                    rect = SYURYOSYO.CONTROL.Find(strName)
                    If rect IsNot Nothing Then
                        newRect = New TsutiRectangle(4)
                        newRect.Name = strNewName
                        newRect.Location = rect.Location
                        newRect.Size = rect.Size
                        SYURYOSYO.CONTROL.Add(newRect)
                    Else
                    End If
                End If
            End If
        End If
    End Sub
End Class
''' <summary>
''' Stamps the page number on the list so that rectangles the list creates itself are given that
''' page.
''' </summary>
Public Class TsutiRectangleControl
    Public Property CONTROL As TsutiRectangeList
    Public Sub New(ByVal intPageNo As Integer)
        CONTROL = New TsutiRectangeList
        CONTROL.PageNo = intPageNo
    End Sub

    ''' <summary>
    ''' The section tag is written with index -1 and the rectangles follow as CONTROL children
    ''' numbered from 1. OrderNo and the Hosei values are not written, and an empty list produces
    ''' only the section tag.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal strName As String, ByVal prmParent As System.Xml.XmlElement)
        Dim elemParent As System.Xml.XmlElement = XML.WriteTag(prmParent, strName, -1)
        Dim elemChild As System.Xml.XmlElement
        For i As Integer = 0 To CONTROL.Count - 1
            With CONTROL(i)
                elemChild = XML.WriteTag(elemParent, "CONTROL", i + 1)
                XML.WriteProperty(elemChild, "Name", .Name, -1)
                XML.WriteProperty(elemChild, "Left", .Location.X, -1)
                XML.WriteProperty(elemChild, "Top", .Location.Y, -1)
                XML.WriteProperty(elemChild, "Width", .Size.Width, -1)
                XML.WriteProperty(elemChild, "Height", .Size.Height, -1)
                XML.WriteProperty(elemChild, "Transparent", .Transparent, -1)
            End With
        Next i
    End Sub
End Class
Public Class TsutiRectangeList
    Inherits List(Of TsutiRectangle)
    Public Property PageNo As Integer
    ''' <summary>
    ''' Reading or writing past the end pads the list with new rectangles for this page before the
    ''' access. For example, with Count = 2, Item(4) adds rectangles at 2, 3 and 4 and then returns
    ''' the one at index 4.
    ''' </summary>
    Public Shadows Property Item(ByVal intIndex) As TsutiRectangle
        Set(ByVal value As TsutiRectangle)
            If intIndex >= Count Then
                For i As Integer = Count To intIndex
                    Add(New TsutiRectangle(PageNo))
                Next i
            End If
            MyBase.Item(intIndex) = value
        End Set
        Get
            If intIndex >= Count Then
                For i As Integer = Count To intIndex
                    Add(New TsutiRectangle(PageNo))
                Next i
            End If
            Return MyBase.Item(intIndex)
        End Get
    End Property
    ''' <summary>
    ''' Linear search that returns the first rectangle whose name matches, or Nothing. When names
    ''' are duplicated, later rectangles are never returned.
    ''' </summary>
    Public Function Find(ByVal strName As String) As TsutiRectangle
        For Each rect As TsutiRectangle In Me
            If rect.Name = strName Then
                Return rect
            End If
        Next
        Return Nothing
    End Function

    Public Sub Conversion(ByVal prmFlag As Integer)
        For Each rect As TsutiRectangle In Me
            rect.Conversion(prmFlag)
        Next
    End Sub

    ''' <summary>
    ''' For each rectangle, the entity with the same name in that year is cleared from the page it
    ''' currently sits on. When prmBasicOnly is True, only entities still on their original page are
    ''' cleared. The rectangle list is emptied whether or not any entity was found.
    ''' </summary>
    Public Sub ClearEntity(ByVal intNen As Integer, ByVal intPageNo As Integer, ByVal prmBasicOnly As Boolean)
        '項目補助用
        Dim ENT As Entity
        For Each rect As TsutiRectangle In Me
            ENT = G_Entities(intNen).Find(rect.Name)
            If ENT IsNot Nothing Then
                If ENT.EntityPage.PageNo = ENT.OriginalPage OrElse prmBasicOnly = False Then
                    G_Entities(intNen)(ENT.EntityPage.PageNo).ClearEntity(ENT)
                End If
            End If
        Next
        Me.Clear()
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml)
        For Each rect As TsutiRectangle In Me
        Next
    End Sub

End Class

Public Class TsutiRectangle
    '区分(ページ番号)
    Public Enum Sec
        表紙 = 1
        学習
        生活
        修了証
    End Enum
    Private _Name As String
    ''' <summary>
    ''' Set by Conversion after either direction, so each rectangle is scaled at most once in its
    ''' lifetime.
    ''' </summary>
    Public Property Converted As Boolean = False
    Public Property Size As Drawing.Size
    Public Property Location As Drawing.Point
    Public Property Transparent As Boolean = True
    Public Property OrderNo As Integer = -1
    ''' <summary>
    ''' HoseiW and HoseiH hold the doubled size minus the size after snapping to 8, which can be
    ''' negative.
    ''' </summary>
    Public Property HoseiW As Integer = 0
    Public Property HoseiH As Integer = 0
    ''' <summary>
    ''' The setter calls StartsWith on the value, so Name must not be set to Nothing. Any name
    ''' without one of the first three prefixes is classed as SYURYOSYO.
    ''' </summary>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
            If _Name.StartsWith("表紙") Then
                OriginalPageNo = mdlDefine.EnumPage.HYOSHI
            ElseIf _Name.StartsWith("学習") Then
                OriginalPageNo = mdlDefine.EnumPage.GAKUSYU
            ElseIf _Name.StartsWith("生活") Then
                OriginalPageNo = mdlDefine.EnumPage.SEIKATSU
            Else
                OriginalPageNo = mdlDefine.EnumPage.SYURYOSYO
            End If
        End Set
    End Property
    Public Property PageNo As Integer
    Public Property OriginalPageNo As Integer

    ''' <summary>
    ''' Point and Size are structures, so each setter rebuilds the whole value instead of changing
    ''' one field in place.
    ''' </summary>
    Public Property Left As Integer
        Get
            Return Location.X
        End Get
        Set(value As Integer)
            Location = New Point(value, Location.Y)
        End Set
    End Property
    Public Property Top As Integer
        Get
            Return Location.Y
        End Get
        Set(value As Integer)
            Location = New Point(Location.X, value)
        End Set
    End Property
    Public Property Width As Integer
        Get
            Return Size.Width
        End Get
        Set(value As Integer)
            Size = New Size(value, Size.Height)
        End Set
    End Property
    Public Property Height As Integer
        Get
            Return Size.Height
        End Get
        Set(value As Integer)
            Size = New Size(Size.Width, value)
        End Set
    End Property
    ''' <summary>
    ''' Only PageNo is set, so Name stays Nothing and OriginalPageNo stays 0 until Name is assigned.
    ''' </summary>
    Public Sub New(ByVal intPageNo As Integer)
        PageNo = intPageNo
    End Sub

#Region "メソッド"
    ''' <summary>
    ''' With flag 0, position and size are doubled and snapped to multiples of 8; any other flag
    ''' halves them. Example: a width of 50 doubles to 100, snaps to 96, and gives HoseiW = 4. A
    ''' height of 30 doubles to 60, snaps to 64, and gives HoseiH = -4.
    ''' </summary>
    Public Sub Conversion(ByVal prmFlag As Integer)
        Dim cx As Integer, cy As Integer
        If Converted Then Exit Sub
        If prmFlag = 0 Then
            cx = Me.Size.Width * 2
            cy = Me.Size.Height * 2
            Me.Location = New Point(Hosei(Me.Location.X * 2), Hosei(Me.Location.Y * 2))
            Me.Size = New Size(Hosei(Me.Size.Width * 2), Hosei(Me.Size.Height * 2))
            HoseiW = cx - Me.Size.Width
            HoseiH = cy - Me.Size.Height
        Else
            ' Dividing with / gives a Double that is narrowed back to Integer with banker's
            ' rounding, so 7 becomes 4 (3.5 rounds to 4) and 5 becomes 2 (2.5 rounds to 2).
            Me.Location = New Point(Me.Location.X / 2, Me.Location.Y / 2)
            Me.Size = New Size(Me.Size.Width / 2, Me.Size.Height / 2)
        End If
        Converted = True
    End Sub
    Private Function Hosei(ByVal prmValue As Integer) As Integer
        ' Rounds to the nearest multiple of 8. Ties go to the even quotient, so 12 becomes 16 (1.5
        ' rounds to 2) and 20 also becomes 16 (2.5 rounds to 2).
        Return CInt(Math.Round(prmValue / 8)) * 8
    End Function

    Public Sub WriteXML(ByVal XML As TsutiXml)
        '使われていない

    End Sub
#End Region
End Class
''' <summary>
''' Like TsutiRectangles, entries 0 to 6 exist so a year indexes the list directly, and each
''' TsutiTsuika receives its own index.
''' </summary>
Public Class TsutiTsuikaNen
    Inherits List(Of TsutiTsuika)
    Public Sub New()
        For i As Integer = 0 To 6
            Me.Add(New TsutiTsuika(i))
        Next i
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal blnOverWrite As Boolean)
        Dim elemParent As System.Xml.XmlElement
        For i As Integer = 1 To 6
            elemParent = Nothing
            ' The TSUIKA tag is created only for years with visible items; otherwise Nothing is
            ' passed on as the parent together with the overwrite flag.
            If Me(i).VisibleCount > 0 Then
                elemParent = XML.WriteTag(Nothing, "TSUIKA", i)
            End If
            Me(i).WriteXML(XML, elemParent, blnOverWrite)
        Next i
    End Sub

    ''' <summary>
    ''' Every displayed item tied to a single page gets a rectangle in G_Rectangle, indexed by year
    ''' and page. A rectangle created here takes the item's name and geometry. Rectangles that
    ''' already exist are not resized or moved.
    ''' </summary>
    Public Sub CheckTsuika()
        For nen As Integer = 1 To 6
            For Each tui As TsutiTsuikaDetail In Me(nen).TsuikaDetail
                If tui.Hyoji Then
                    If tui.Page = EnumPage.ALL Then
                        Continue For
                    End If
                    '追加項目が登録されていない場合、強制的に登録する
                    Dim rect As TsutiRectangle = G_Rectangle(nen, tui.Page).CONTROL.Find(tui.Name)
                    If rect Is Nothing Then
                        rect = New TsutiRectangle(tui.Page)
                        rect.Name = tui.Name
                        rect.Left = tui.Left
                        rect.Top = tui.Top
                        rect.Width = tui.Width
                        rect.Height = tui.Height
                        G_Rectangle(nen, tui.Page).CONTROL.Add(rect)
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' When a displayed image item's file is missing from strDir, the item's own file name is
    ''' looked up by taking only the name part of its path. The code then searches every year for an
    ''' image item with the same Name whose file exists in strDir, and copies that file over the
    ''' missing name. If nothing matches, the file stays missing and no error is raised.
    ''' </summary>
    Public Sub CheckImageFile(ByVal strDir As String)
        For nen As Integer = 1 To 6
            For Each tui As TsutiTsuikaDetail In Me(nen).TsuikaDetail
                If tui.Hyoji AndAlso tui.Type = mdlDefine.EnumTsuikaType.Image Then
                    '画像の場合
                    Dim strDstFile As String = System.IO.Path.Combine(strDir, System.IO.Path.GetFileName(tui.FileName))
                    If System.IO.File.Exists(strDstFile) = False Then
                        Dim blnFlag As Boolean = False
                        For n As Integer = 1 To 6
                            For Each tui2 As TsutiTsuikaDetail In Me(n).TsuikaDetail
                                If tui2.Type = EnumTsuikaType.Image AndAlso tui.Name = tui2.Name Then
                                    Dim strSrcFile As String = System.IO.Path.Combine(strDir, System.IO.Path.GetFileName(tui2.FileName))
                                    If System.IO.File.Exists(strSrcFile) Then
                                        System.IO.File.Copy(strSrcFile, strDstFile, True)
                                        blnFlag = True
                                        ' This only leaves the inner For Each, and the check on
                                        ' blnFlag below then ends the search over years.
                                        Exit For
                                    End If
                                End If
                            Next
                            If blnFlag Then Exit For
                        Next n
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' For table entities of items in years 1 to 6, clears every cell whose DataId is one of the
    ''' link ids (30 to 34) that CopyTsuika resolves through the link lists.
    ''' </summary>
    Public Sub Delete学習のようすリンク()

        For intNen As Integer = 1 To 6
            For Each objTui As TsutiTsuikaDetail In Me(intNen).TsuikaDetail
                If objTui.ENT IsNot Nothing AndAlso objTui.ENT.EntityType = Entity.図形タイプ.表 Then
                    Dim objValueInfo As TsutiValueInfo
                    For intRow As Integer = 0 To objTui.ENT.Cells.Rows - 1
                        For intCol As Integer = 0 To objTui.ENT.Cells.Cols - 1
                            objValueInfo = objTui.ENT.Cells(intRow, intCol).ValueInfo
                            If objValueInfo Is Nothing = False Then
                                If objValueInfo.DataId = 34 OrElse _
                                   objValueInfo.DataId = 30 OrElse objValueInfo.DataId = 31 OrElse objValueInfo.DataId = 32 OrElse objValueInfo.DataId = 33 Then
                                    objTui.ENT.Cells(intRow, intCol).ValueInfo = Nothing
                                End If
                            End If
                        Next
                    Next
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Replaces the destination year's items on intPageNo with copies of the source items on that
    ''' page that have a visible entity, creating a new entity for each copy in G_Entities. Returns
    ''' True only when at least one table was copied.
    ''' </summary>
    Public Function CopyTsuika(ByVal intSrcNen As Integer, ByVal intDstNen As Integer, ByVal intPageNo As Integer) As Boolean
        Dim ret As Boolean = False
        Dim src As TsutiTsuika = Me(intSrcNen)
        Dim dst As TsutiTsuika = Me(intDstNen)
        Dim intCnt As Integer
        ' The destination page is cleared before the loop, so it ends up empty even when no source
        ' item qualifies.
        dst.DeleteAll(intPageNo)
        intCnt = 0
        For Each tsui As TsutiTsuikaDetail In src.TsuikaDetail
            If tsui.Page <> intPageNo Then
                Continue For
            End If
            If tsui.ENT Is Nothing Then
                Continue For
            End If
            If tsui.ENT.Visible = False Then
                Continue For
            End If
            Dim newTsui As TsutiTsuikaDetail = dst.AddNew(tsui)
            newTsui.Page = intPageNo
            newTsui.SetName(intPageNo)
            ' The counter only advances for copied items, so the copies get SetName's result
            ' followed by 0, 1, 2 in source order.
            newTsui.Name &= intCnt.ToString
            intCnt += 1
            newTsui.ENT = G_Entities(intDstNen)(intPageNo).AddNew(newTsui.Name, tsui.ENT.Location, tsui.ENT.Size, -1)
            newTsui.ENT.Transparent = tsui.ENT.Transparent
            newTsui.ENT.OrderNo = tsui.ENT.OrderNo
            newTsui.UpdateEntity()
            If newTsui.ENT.EntityType = Entity.図形タイプ.表 Then
                ' Saves the current value of the global year so it can be restored after each cell
                ' check below.
                Dim intAddNo As Integer = G_Gakunen
                For intRow As Integer = 0 To newTsui.ENT.Cells.Rows - 1
                    For intCol As Integer = 0 To newTsui.ENT.Cells.Cols - 1
                        If tsui.ENT.Cells(intRow, intCol).ValueInfo Is Nothing = False Then
                            Dim intControlGrp As Integer = tsui.ENT.Cells(intRow, intCol).ValueInfo.DataId
                            ' Ids 34 and 30 to 33 are looked up again by DataCode in the
                            ' destination year's link lists, and a code that is not found leaves
                            ' the cell with Nothing. Any other value is duplicated through the
                            ' TsutiValueInfo constructor.
                            Select Case intControlGrp
                                Case 34
                                    '学習のようす
                                    newTsui.ENT.Cells(intRow, intCol).ValueInfo = G_LinkItemGak(intDstNen).Find(tsui.ENT.Cells(intRow, intCol).ValueInfo.DataCode)
                                Case 30, 31, 32, 33
                                    '成績
                                    newTsui.ENT.Cells(intRow, intCol).ValueInfo = G_LinkItemNen(intDstNen).Find(tsui.ENT.Cells(intRow, intCol).ValueInfo.DataCode)
                                Case Else
                                    newTsui.ENT.Cells(intRow, intCol).ValueInfo = New TsutiValueInfo(tsui.ENT.Cells(intRow, intCol).ValueInfo)
                            End Select
                            ' The ToString check runs with G_Gakunen set to the destination year,
                            ' and the saved value is put back straight after.
                            G_Gakunen = intDstNen
                            If newTsui.ENT.Cells(intRow, intCol).ValueInfo Is Nothing = False Then
                                ' A value whose text comes out empty under the destination year is
                                ' dropped, so the cell ends up blank.
                                If String.IsNullOrEmpty(newTsui.ENT.Cells(intRow, intCol).ValueInfo.ToString) Then
                                    newTsui.ENT.Cells(intRow, intCol).ValueInfo = Nothing
                                End If
                            End If
                            G_Gakunen = intAddNo
                        End If
                    Next
                Next
                ret = True
            End If

        Next
        Return ret
    End Function

    Public Sub RemoveGaki3LinkItem()
        'ガキ大将の"学習のようすリンク"を消去する
        For nen As Integer = 1 To 6
            For Each tui As TsutiTsuikaDetail In Me(nen).TsuikaDetail
                ' Only table-type items are passed on, and every year from 1 to 6 is visited.
                If tui.Type = mdlDefine.EnumTsuikaType.Table Then
                    tui.RemoveGaki3LinkItem()
                End If
            Next
        Next
    End Sub
End Class
