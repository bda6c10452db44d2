''' <summary>
''' Groups the five pages of one year and manages the lists of entities behind them. The constructor
''' builds the pages, and UpdatePage then gives each page a fresh EntityBuffer, with some pages
''' sharing one buffer depending on the system paper type. UpdatePage must run before the
''' buffer-wide methods, because they dereference each page's Buffer. Numbering, sorting, clearing
''' and the page-change check visit each distinct buffer of pages 1 to 4 once for the current paper
''' type. EntityBuffer is a list of Entity whose order is changed by move-to-end,
''' swap-with-neighbour and OrderNo sort helpers.
''' </summary>
Public Class EntityNen
    Inherits List(Of EntityPage)
    ''' <summary>
    ''' Set by the constructor and passed to every page it creates.
    ''' </summary>
    Public Property Nen As Integer = 0

    Public Sub New(ByVal intNen As Integer)
        Me.Nen = intNen
        ' Builds pages numbered 0 through 4, so Item(n) is always the page created with number n;
        ' every other method indexes pages by these positions.
        For p As Integer = 0 To 4
            ' 0:表紙,1:学習のないよう,2:生活の記録,3:終了証書
            Me.Add(New EntityPage(intNen, p))
        Next
    End Sub
    ''' <summary>
    ''' Replaces every buffer, so any existing entities are dropped. バインダー gives pages 1 to 4 four
    ''' separate lists. シングル makes page 3 reuse page 2's list. シングル_SS makes pages 1 to 4 all use
    ''' page 1's list.
    ''' </summary>
    Public Sub UpdatePage()
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.バインダー
                Me.Item(1).Buffer = New EntityBuffer
                Me.Item(2).Buffer = New EntityBuffer
                Me.Item(3).Buffer = New EntityBuffer
                Me.Item(4).Buffer = New EntityBuffer
            Case EnumPaperType.シングル
                Me.Item(1).Buffer = New EntityBuffer
                Me.Item(2).Buffer = New EntityBuffer
                Me.Item(3).Buffer = Me.Item(2).Buffer
                Me.Item(4).Buffer = New EntityBuffer
            Case EnumPaperType.シングル_SS
                Me.Item(1).Buffer = New EntityBuffer
                Me.Item(2).Buffer = Me.Item(1).Buffer
                Me.Item(3).Buffer = Me.Item(1).Buffer
                Me.Item(4).Buffer = Me.Item(1).Buffer
        End Select
        ' Page 0 gets its own buffer whatever the paper type, and also when the type matches no
        ' case.
        Me.Item(0).Buffer = New EntityBuffer '表紙
    End Sub
    ''' <summary>
    ''' Numbers only distinct buffers: under シングル page 3 is skipped because it is the same list as
    ''' page 2. Page 0's buffer is never numbered here.
    ''' </summary>
    Public Sub SetOrderNo()
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.バインダー
                Me.Item(1).Buffer.SetOrderNo()
                Me.Item(2).Buffer.SetOrderNo()
                Me.Item(3).Buffer.SetOrderNo()
                Me.Item(4).Buffer.SetOrderNo()
            Case EnumPaperType.シングル
                Me.Item(1).Buffer.SetOrderNo()
                Me.Item(2).Buffer.SetOrderNo()
                Me.Item(4).Buffer.SetOrderNo()
            Case EnumPaperType.シングル_SS
                Me.Item(1).Buffer.SetOrderNo()
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same buffer selection as SetOrderNo, so a SetOrderNo then SortByOrderNo pair covers
    ''' the same lists.
    ''' </summary>
    Public Sub SortByOrderNo()
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.バインダー
                Me.Item(1).Buffer.SortByOrderNo()
                Me.Item(2).Buffer.SortByOrderNo()
                Me.Item(3).Buffer.SortByOrderNo()
                Me.Item(4).Buffer.SortByOrderNo()
            Case EnumPaperType.シングル
                Me.Item(1).Buffer.SortByOrderNo()
                Me.Item(2).Buffer.SortByOrderNo()
                Me.Item(4).Buffer.SortByOrderNo()
            Case EnumPaperType.シングル_SS
                Me.Item(1).Buffer.SortByOrderNo()
        End Select
    End Sub
    ''' <summary>
    ''' Under シングル_SS the single shared list is sorted once through page 1.
    ''' </summary>
    Public Sub SortZennendo()
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.バインダー
                Me.Item(1).Buffer.SortZennendo()
                Me.Item(2).Buffer.SortZennendo()
                Me.Item(3).Buffer.SortZennendo()
                Me.Item(4).Buffer.SortZennendo()
            Case EnumPaperType.シングル
                Me.Item(1).Buffer.SortZennendo()
                Me.Item(2).Buffer.SortZennendo()
                Me.Item(4).Buffer.SortZennendo()
            Case EnumPaperType.シングル_SS
                Me.Item(1).Buffer.SortZennendo()
        End Select
    End Sub
    Public Sub ClearEntity()
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.バインダー
                Me.Item(1).Buffer.ClearEntity()
                Me.Item(2).Buffer.ClearEntity()
                Me.Item(3).Buffer.ClearEntity()
                Me.Item(4).Buffer.ClearEntity()
            Case EnumPaperType.シングル
                Me.Item(1).Buffer.ClearEntity()
                Me.Item(2).Buffer.ClearEntity()
                Me.Item(4).Buffer.ClearEntity()
            Case EnumPaperType.シングル_SS
                Me.Item(1).Buffer.ClearEntity()
        End Select
    End Sub
    ''' <summary>
    ''' Searches pages in index order, page 0 included, and returns the first match. A name found on
    ''' several pages yields the entity from the lowest-numbered page. Nothing is returned when no
    ''' page matches.
    ''' </summary>
    Public Function Find(ByVal strName As String) As Entity
        For Each EPG As EntityPage In Me
            Dim ENT As Entity = EPG.Find(strName)
            If Not ENT Is Nothing Then Return ENT
        Next
        Return Nothing
    End Function

    'Portでは動作保証されない
    Public Function FindBySubName(ByVal strName) As Entity
        For Each EPG As EntityPage In Me
            Dim ENT As Entity = EPG.FindBySubName(strName)
            If Not ENT Is Nothing Then Return ENT
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Same first-match-by-page-order search, forwarding all arguments to the EntityPage overload
    ''' with the matching parameters.
    ''' </summary>
    Public Function FindLinkItem(ByVal intGaki As Integer, ByVal strName As String, ByVal strField() As String, ByVal prmSubjectCd As Integer)
        For Each EPG As EntityPage In Me
            Dim ENT As Entity = EPG.FindLinkItem(intGaki, strName, strField, prmSubjectCd)
            If Not ENT Is Nothing Then Return ENT
        Next
        Return Nothing
    End Function

    Public Function FindLinkItem(ByVal intGaki As Integer, ByVal strName As String, ByVal strField() As String, ByVal prmSubjectCd As Integer, ByVal prmRenNo As Integer)
        For Each EPG As EntityPage In Me
            Dim ENT As Entity = EPG.FindLinkItem(intGaki, strName, strField, prmSubjectCd, prmRenNo)
            If Not ENT Is Nothing Then Return ENT
        Next
        Return Nothing
    End Function
    Public Function FindLinkItemEx(ByVal intGaki As Integer, ByVal strName As String, ByVal strField() As String, ByVal prmSubjectCd As Integer, ByVal prmKantenCd As Integer)
        For Each EPG As EntityPage In Me
            Dim ENT As Entity = EPG.FindLinkItemEx(intGaki, strName, strField, prmSubjectCd, prmKantenCd)
            If Not ENT Is Nothing Then Return ENT
        Next
        Return Nothing
    End Function
    Public Function FindLinkItem(ByVal intGaki As Integer, ByVal strName As String, ByVal intRenNo As Integer)
        For Each EPG As EntityPage In Me
            Dim ENT As Entity = EPG.FindLinkItem(intGaki, strName, intRenNo)
            If Not ENT Is Nothing Then Return ENT
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Moves the entity to another page's buffer and repoints its EntityPage, which is what
    ''' ExistPageChangedItem later compares against. When both pages share one buffer, Remove then
    ''' Add just moves the entity to the end of that list. intFrom and intTo must be page indexes 0
    ''' to 4.
    ''' </summary>
    Public Sub ChangePage(ByVal ENT As Entity, ByVal intFrom As Integer, ByVal intTo As Integer)
        Me.Item(intFrom).Buffer.Remove(ENT)
        Me.Item(intTo).Buffer.Add(ENT)
        ENT.EntityPage = Me.Item(intTo)
    End Sub
    ''' <summary>
    ''' Returns True as soon as any distinct buffer of pages 1 to 4 holds an entity that started on
    ''' prmOrigiaPage but now sits on another page. CBool converts the untyped result of the buffer
    ''' method.
    ''' </summary>
    Public Function ExistPageChangedItem(ByVal prmOrigiaPage As Integer)
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.バインダー
                If CBool(Me.Item(1).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
                If CBool(Me.Item(2).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
                If CBool(Me.Item(3).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
                If CBool(Me.Item(4).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
            Case EnumPaperType.シングル
                If CBool(Me.Item(1).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
                If CBool(Me.Item(2).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
                If CBool(Me.Item(4).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
            Case EnumPaperType.シングル_SS
                If CBool(Me.Item(1).Buffer.ExistPageChangedItem(prmOrigiaPage)) = True Then Return True
        End Select
        Return False
    End Function
    ''' <summary>
    ''' Writes pages 1 to 4 only, choosing the tag from p - 1: page 1 is written as HYOSHI, page 2
    ''' as GAKUSYU, page 3 as SEIKATSU, page 4 as SYURYOSYO.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As Xml.XmlElement)
        For p As Integer = 1 To 4
            Dim pg As Xml.XmlElement = Nothing
            Select Case p - 1
                Case 0 : pg = XML.WriteTag(prmParent, "HYOSHI", -1)
                Case 1 : pg = XML.WriteTag(prmParent, "GAKUSYU", -1)
                Case 2 : pg = XML.WriteTag(prmParent, "SEIKATSU", -1)
                Case Else : pg = XML.WriteTag(prmParent, "SYURYOSYO", -1)
            End Select
            Me.Item(p).WriteXML(XML, pg)
        Next
    End Sub
End Class
Public Class EntityBuffer
    Inherits List(Of Entity)
    '//ソート////
    Public Sub SendToMostOfFront(ByVal prmENT As Entity)
        ' Remove drops the first occurrence and then Add puts the entity at the last index. An
        ' entity not yet in the list is simply appended.
        Me.Remove(prmENT)
        Me.Add(prmENT)
    End Sub

    Public Sub SendToMostOfBack(ByVal prmENT As Entity)
        Me.Remove(prmENT)
        ' Puts the entity at index 0 and shifts all others up by one.
        Me.Insert(0, prmENT)
    End Sub
    Public Sub SendToBack(ByVal prmENT As Entity)
        ' Swaps the entity with its predecessor. For example, [A,B,C] with C becomes [A,C,B]. An
        ' entity already at index 0 stays put. prmENT must be in the list.
        Dim intThis As Integer = Me.IndexOf(prmENT)
        If intThis = 0 Then Exit Sub
        Dim intTarget As Integer = intThis - 1
        Dim ENT1 As Entity = Me.Item(intThis)
        Dim ENT2 As Entity = Me.Item(intTarget)
        Me.Item(intThis) = ENT2
        Me.Item(intTarget) = ENT1
    End Sub
    Public Sub SendToFront(ByVal prmENT As Entity)
        ' Swaps the entity with its successor. For example, [A,B,C] with A becomes [B,A,C]. The
        ' last entity stays put.
        Dim intThis As Integer = Me.IndexOf(prmENT)
        If intThis = Me.Count - 1 Then Exit Sub
        Dim intTarget As Integer = intThis + 1
        Dim ENT1 As Entity = Me.Item(intThis)
        Dim ENT2 As Entity = Me.Item(intTarget)
        Me.Item(intThis) = ENT2
        Me.Item(intTarget) = ENT1
    End Sub

    Public Sub SetOrderNo()
        ' OrderNo becomes the current index, so a later SortByOrderNo restores this order after
        ' other reorderings.
        For p As Integer = 0 To Me.Count - 1
            Me.Item(p).OrderNo = p
        Next
    End Sub

    Public Sub SortByOrderNo()
        ' Pairwise exchange sort by ascending OrderNo. A pair is skipped when either entity is
        ' non-basic and hidden, so such entities never change slot. For example, OrderNo
        ' [2,hidden,1] becomes [1,hidden,2].
        For p As Integer = 0 To Me.Count - 1
            For pp As Integer = p + 1 To Me.Count - 1
                Dim ENT1 As Entity = Me.Item(p)
                Dim ENT2 As Entity = Me.Item(pp)
                If ENT1.BasicEntity = False AndAlso ENT1.Visible = False Then
                ElseIf ENT2.BasicEntity = False AndAlso ENT2.Visible = False Then
                ElseIf ENT1.OrderNo > ENT2.OrderNo Then
                    Me.Item(p) = ENT2 : Me.Item(pp) = ENT1
                End If
            Next
        Next
    End Sub
    Public Sub SortZennendo()
        For p As Integer = 0 To Me.Count - 1
            For pp As Integer = p + 1 To Me.Count - 1
                Dim ENT1 As Entity = Me.Item(p)
                Dim ENT2 As Entity = Me.Item(pp)
                ' Swaps only when the earlier entity is not an image and the later one is, so
                ' images end up ahead of everything else. For example, [T,I,T,I] becomes
                ' [I,I,T,T]. Order within a group can change: [T1,T2,I1] becomes [I1,T2,T1].
                If ENT1.EntityType = Entity.図形タイプ.イメージ OrElse (Not ENT2.EntityType = Entity.図形タイプ.イメージ) Then
                Else
                    Me.Item(p) = ENT2 : Me.Item(pp) = ENT1
                End If
            Next
        Next
    End Sub
    Public Sub ClearEntity()

    End Sub
    Public Function ExistPageChangedItem(ByVal prmOrigiaPage As Integer)
        For Each ENT As Entity In Me
            ' An entity counts as moved when it began on the given page but its current EntityPage
            ' has a different PageNo. This relies on ChangePage keeping EntityPage up to date.
            If ENT.OriginalPage = prmOrigiaPage AndAlso ENT.EntityPage.PageNo <> prmOrigiaPage Then Return True
        Next
        Return False
    End Function
End Class
