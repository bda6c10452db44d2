' Hosts an editable page preview on a WinForms panel: entities from the global page collections
' are drawn over a dot grid, and the user selects them by clicking, nudges them with arrow keys,
' moves or resizes them by dragging, and acts on them through a context menu. Drawing runs through
' three bitmaps: the grid, then grid plus entities at model scale, then a copy with selection
' frames scaled to the panel size, which OnPaint blits. The nested SelectedList holds one
' SelectedInfo per selected entity. SelectedInfo keeps tentative bounds during a drag, writes them
' back on EndDrag, and keeps one undo step. Mouse points are doubled under ZoomType.縮小 before any
' hit test, snap or clamp. DrawEntity must run before the first click because it fills the page
' list that hit tests walk.
Imports System.ComponentModel
Imports ComShare

Public Class TsutiPreviewPanel
    Inherits System.Windows.Forms.Panel

    ''' <summary>
    ''' Raised after a mouse-up that ended a real drag, once the entities have been redrawn;
    ''' arrow-key moves and menu actions do not raise it.
    ''' </summary>
    Public Event EntityModified()
    ''' <summary>
    ''' Raised on every accepted mouse-down that does not start a drag on the current selection,
    ''' even when the selection ends up unchanged.
    ''' </summary>
    Public Event SelectionChanged()
    ''' <summary>
    ''' Raised on a double-click or the 編集 item with a single selection, carrying the Row and Col of
    ''' the mouse position recorded at the last mouse-down.
    ''' </summary>
    Public Event OpenEditor(prmRow As Integer, prmCol As Integer)
    Public Event EntityMove()
    ''' <summary>
    ''' Raised by the 非表示 item, which is offered only for a single selection whose entity is a
    ''' BasicEntity.
    ''' </summary>
    Public Event EntityUnvisible(prmRow As Integer, prmCol As Integer)
    ''' <summary>
    ''' Carries _Down, the last mouse-down point in model coordinates, not a snapped point.
    ''' </summary>
    Public Event EntityPaste(p As Point)
    ''' <summary>
    ''' Raised whenever the context menu opens and whenever ClearSelection actually drops a
    ''' selection.
    ''' </summary>
    Public Event CancelUndo()

    Private _PaperType As EnumPaperType = EnumPaperType.A4_4
    Private _ZoomType As ZoomType = ZoomType.縮小
    Private _DisplayMasu As Boolean = True
    ''' <summary>
    ''' Nothing means no selection; every clear in this class also sets the field to Nothing, so it
    ''' is not left as an empty list.
    ''' </summary>
    Private _SelectedList As SelectedList = Nothing
    <Browsable(False)>
    Public Property CopiedEntity As Entity = Nothing
    ''' <summary>
    ''' Grid layer at model scale (panel size doubled under 縮小); rebuilt only by DrawGrid.
    ''' </summary>
    Private _GridIamge As Bitmap = Nothing
    ''' <summary>
    ''' Grid plus entities at model scale; rebuilt by DrawEntity and used as the source that
    ''' CreateDisplayImage scales from.
    ''' </summary>
    Private _DrawImage As Bitmap = Nothing
    ''' <summary>
    ''' What OnPaint blits: the drawn layer plus selection frames, scaled to the panel's own size.
    ''' </summary>
    Private _DispImage As Bitmap = Nothing
    Private _ContextMenu As New ContextMenuStrip
    ''' <summary>
    ''' Stored in model coordinates, so it can go straight to LocationHosei and EntityPaste.
    ''' </summary>
    Private _Down As Point 'MouseDown位置
    ''' <summary>
    ''' Selects the rubber-band branch in OnMouseUp and the outline in CreateDisplayImage; that
    ''' outline is drawn only when nothing is selected.
    ''' </summary>
    Private _SelectWinFlag As Boolean = False
    Private _SelectWinRect As Rectangle
    ''' <summary>
    ''' Page numbers shown at once, filled only by DrawEntity; OnMouseDown iterates it, so it must
    ''' be set before the first click.
    ''' </summary>
    Private _PageList() As Integer = Nothing
    <DefaultValue(GetType(EnumPaperType), "A4_4"), Browsable(False)>
    Public Property 用紙タイプ As EnumPaperType
        Get
            Return _PaperType
        End Get
        Set(value As EnumPaperType)
            ' An equal value returns early with no redraw; before the first draw (_DispImage still
            ' Nothing) only the field changes, and the next DrawGrid picks it up.
            If value = _PaperType Then Exit Property
            _PaperType = value
            If _DispImage Is Nothing Then Exit Property
            ' The grid is rebuilt before DrawEntity because DrawEntity copies _GridIamge as its
            ' background; a stale grid would keep the old block lines.
            DrawGrid(False)
            DrawEntity(New Point(0, 0))
            Invalidate()
        End Set
    End Property

    <DefaultValue(GetType(ZoomType), "縮小"), Browsable(False)>
    Public Property ズーム As ZoomType
        Get
            Return _ZoomType
        End Get
        Set(value As ZoomType)
            If value = _ZoomType Then Exit Property
            _ZoomType = value
            ' Position and size are halved or doubled. Integer / gives a Double that is rounded to
            ' even on conversion, so a width of 301 becomes 150.5 and then 150.
            If value = ZoomType.縮小 Then
                Me.Location = New Point(Me.Location.X / 2, Me.Location.Y / 2)
                Me.Size = New Size(Me.Size.Width / 2, Me.Size.Height / 2)
            Else
                Me.Location = New Point(Me.Location.X * 2, Me.Location.Y * 2)
                Me.Size = New Size(Me.Size.Width * 2, Me.Size.Height * 2)
            End If
            ' Only the display layer is rebuilt. _DrawImage already has the model size, which
            ' halving the panel while ZoomSize becomes 2 leaves unchanged.
            If Not _DrawImage Is Nothing Then CreateDisplayImage()
            Invalidate()
            ' Refresh forces the repaint now rather than waiting for the queued Invalidate.
            Refresh()
        End Set
    End Property

    <DefaultValue(True), Browsable(False)>
    Public Property マス目表示 As Boolean
        Get
            Return _DisplayMasu
        End Get
        Set(value As Boolean)
            ' Toggles only the silver block lines in DrawGrid; the grid dots are drawn either way.
            If value = _DisplayMasu Then Exit Property
            _DisplayMasu = value
            If _DispImage Is Nothing Then Exit Property
            DrawGrid(False)
            DrawEntity(New Point(0, 0))
            Invalidate()
        End Set
    End Property

    <Browsable(False)>
    Public ReadOnly Property 選択図形() As Entity()
        Get
            ' Returns Nothing, not an empty array, when nothing is selected; otherwise the
            ' entities in selection order.
            If _SelectedList Is Nothing Then Return Nothing
            Dim lst As New List(Of Entity)
            For Each sel As SelectedInfo In _SelectedList
                lst.Add(sel.Entity)
            Next
            Return lst.ToArray
        End Get
    End Property

    Public Sub New()
        ' OnPaint only blits a prepared bitmap, so all composition happens outside the paint
        ' handler.
        Me.DoubleBuffered = True
        ' One menu instance is shared and its items are rebuilt by CreateContextMenu;
        ' ToolMenu_Click dispatches on item text, so the strings in both places must match.
        Me.ContextMenuStrip = _ContextMenu
        AddHandler _ContextMenu.ItemClicked, AddressOf ToolMenu_Click
        AddHandler _ContextMenu.Opened, AddressOf ContextMenu_Opened
        AddHandler _ContextMenu.Opening, AddressOf ContextMenu_Opening
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)

        ' Nothing is painted until the first CreateDisplayImage; before that the panel shows only
        ' its background.
        If Not _DispImage Is Nothing Then e.Graphics.DrawImage(_DispImage, 0, 0)
    End Sub

    ''' <summary>
    ''' Builds the grid at model scale: a dot every C_GridSize pixels in both directions, then
    ''' silver lines every 80 pixels when マス目表示 is on. blnRepaint only decides whether Invalidate is
    ''' called; callers that go on to DrawEntity pass False.
    ''' </summary>
    Public Sub DrawGrid(ByVal blnRepaint As Boolean)
        Dim ZoomSize As Integer = 1
        If _ZoomType = ZoomType.縮小 Then ZoomSize = 2

        If Not _GridIamge Is Nothing Then _GridIamge.Dispose()
        ' Panel size times ZoomSize, the same model scale that mouse points are converted to.
        _GridIamge = New Bitmap(Me.Width * ZoomSize, Me.Height * ZoomSize)
        ' Dots start at C_GridSize, so row and column 0 stay empty.
        For i As Integer = C_GridSize To (Me.Width - 1) * ZoomSize Step C_GridSize
            For j As Integer = C_GridSize To (Me.Height - 1) * ZoomSize Step C_GridSize
                _GridIamge.SetPixel(i, j, C_GridColor)
            Next
        Next
        If _DisplayMasu Then
            Dim HBlockNo As Integer = 0
            If _PaperType = EnumPaperType.A4_4 OrElse
                _PaperType = EnumPaperType.A4_3 Then
                ' Lines start at 8 times the block numbers: horizontally 56 for A4_4 and A4_3 and
                ' 72 otherwise, vertically 72 for every type.
                HBlockNo = 7
            Else
                HBlockNo = 9
            End If
            Dim VBlockNo As Integer = 0
            If _PaperType = EnumPaperType.A4_4 OrElse
                _PaperType = EnumPaperType.A4_3 Then
                VBlockNo = 9
            Else
                VBlockNo = 9
            End If
            Dim EH1 As Integer = 0
            ' These loops only find the last line position that fits. With a model width of 798,
            ' vertical lines start at 56 and step 80, so EH1 ends at 776 because 856 would
            ' overrun.
            For Lx As Integer = 8 * HBlockNo To (Me.Width - 1) * ZoomSize Step 80
                EH1 = Lx
            Next
            Dim EV1 As Integer = 0
            For Ly As Integer = 8 * VBlockNo To (Me.Height - 1) * ZoomSize Step 80
                EV1 = Ly
            Next
            Dim EH2 As Integer = 0
            ' EH2 and EV2 are the last grid dot positions; they serve as the far ends of the
            ' lines, so the lines stop on the dot grid.
            For Lx As Integer = C_GridSize To (Me.Width - 1) * ZoomSize Step C_GridSize
                EH2 = Lx
            Next
            Dim EV2 As Integer = 0
            For Ly As Integer = C_GridSize To (Me.Height - 1) * ZoomSize Step C_GridSize
                EV2 = Ly
            Next
            Using g As Graphics = Graphics.FromImage(_GridIamge)
                For X As Integer = 8 * HBlockNo To EH1 Step 80
                    ' Vertical lines run from y 8 down to the last dot row; horizontal ones from x
                    ' 8 to the last dot column.
                    g.DrawLine(Pens.Silver, X, 8, X, EV2)
                Next
                For Y As Integer = 8 * VBlockNo To EV1 Step 80
                    g.DrawLine(Pens.Silver, 8, Y, EH2, Y)
                Next

            End Using
        End If
        If blnRepaint Then Invalidate()

    End Sub

    ''' <summary>
    ''' Rebuilds _DrawImage from the grid and the entities of every page in _PageList, each drawn
    ''' with prmOffset, then refreshes the display layer and invalidates. Every caller in this class
    ''' passes (0,0).
    ''' </summary>
    Public Sub DrawEntity(prmOffset As Point)
        Dim ZoomSize As Integer = 1
        If _ZoomType = ZoomType.縮小 Then ZoomSize = 2

        ' Creates the grid lazily on first use or after Terminated.
        If _GridIamge Is Nothing Then DrawGrid(False)

        If Not _DrawImage Is Nothing Then _DrawImage.Dispose()
        _DrawImage = New Bitmap(Me.Width * ZoomSize, Me.Height * ZoomSize)
        Dim r As New Rectangle(0, 0, _DrawImage.Size.Width, _DrawImage.Size.Height)
        Using g As Graphics = Graphics.FromImage(_DrawImage)
            g.DrawImage(_GridIamge, 0, 0)
            ' The page list follows G_System.SYSTEM.PaperType rather than the 用紙タイプ property. For
            ' A4_2, G_PageNo 1 shows page 1, 2 or 3 shows pages 2 and 3 together, and anything
            ' else shows page 4. Types other than A4_4 and A4_2 show page 1 with the A3 line drawn
            ' first.
            Select Case G_System.SYSTEM.PaperType
                Case EnumPaperType.A4_4
                    _PageList = New Integer() {G_PageNo}
                Case EnumPaperType.A4_2
                    Select Case G_PageNo - 1
                        Case 0
                            _PageList = New Integer() {1}
                        Case 1, 2
                            _PageList = New Integer() {2, 3}
                        Case Else
                            _PageList = New Integer() {4}
                    End Select
                Case Else
                    _PageList = New Integer() {1}
                    EntityList.DrawA3Line(g, New Point(0, 0))
            End Select
            ' Pages are drawn in list order, so later pages paint over earlier ones where they
            ' overlap.
            For Each Pno As Integer In _PageList
                G_Entities(G_Gakunen)(Pno).Draw(g, r, prmOffset, 1)
            Next
        End Using
        ' The display layer must follow the new _DrawImage, or the frames would be shown over
        ' stale entities.
        CreateDisplayImage()
        Invalidate()
    End Sub

    ''' <summary>
    ''' Composites _DrawImage with the selection frames, or with the rubber-band outline when
    ''' nothing is selected, at model scale. It then scales the result to the panel size with
    ''' bicubic interpolation. This is the only place _DispImage is made.
    ''' </summary>
    Private Sub CreateDisplayImage()
        If _DrawImage Is Nothing Then Exit Sub
        ' Frames go on a temporary copy so _DrawImage stays free of them and can be reused when
        ' only the selection changes.
        Dim temp As New Bitmap(_DrawImage.Size.Width, _DrawImage.Size.Height)
        Using g As Graphics = Graphics.FromImage(temp)
            g.DrawImage(_DrawImage, 0, 0)
            If Not _SelectedList Is Nothing Then
                _SelectedList.DrawFrame(g)
            Else
                If _SelectWinFlag Then g.DrawRectangle(Pens.Silver, _SelectWinRect)
            End If
        End Using
        If Not _DispImage Is Nothing Then _DispImage.Dispose()
        ' Under 縮小 this halves the model-scale image; under 等倍 the sizes match and the draw is
        ' 1:1.
        _DispImage = New Bitmap(Me.Width, Me.Height)
        Using g As Graphics = Graphics.FromImage(_DispImage)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(temp, 0, 0, Me.Width, Me.Height)
        End Using
        temp.Dispose()
    End Sub

    ''' <summary>
    ''' Converts the click to model coordinates and chooses between four outcomes: starting a drag
    ''' on the current selection, replacing it, extending it with Ctrl, or clearing it.
    ''' </summary>
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' While KakuteiFlg(1) is set, clicks neither select nor drag; ContextMenu_Opening cancels
        ' the menu under the same flag.
        If G_System.SYSTEM.KakuteiFlg(1) Then Exit Sub

        G_Label.Focus()
        Dim p As Point
        ' Under 縮小 the panel shows half scale, so the point is doubled to match entity
        ' coordinates; a click at (50, 30) tests (100, 60).
        If _ZoomType = ZoomType.縮小 Then
            p = New Point(e.X * 2, e.Y * 2)
        Else
            p = e.Location
        End If
        If Not _SelectedList Is Nothing Then
            ' A click on any entity already selected keeps the whole selection and only records
            ' where the drag starts. It follows that a Ctrl-click on a selected entity never
            ' reaches Append, so the list holds no duplicates.
            If _SelectedList.HitTest(p) Then
                _SelectedList.SetMouseDownInfo(p)
                Exit Sub
            End If
        End If
        Dim ent As Entity = Nothing
        ' Pages are tested in _PageList order and the first hit wins.
        For Each Pno As Integer In _PageList
            ent = G_Entities(G_Gakunen)(Pno).HitTest(p)
            If Not ent Is Nothing Then Exit For
        Next

        ' Without Ctrl, any click outside the selection drops it, including a click on empty
        ' space; with Ctrl, a click on empty space keeps it.
        If Not (ModifierKeys And Keys.Control) = Keys.Control Then
            If Not _SelectedList Is Nothing Then
                _SelectedList.Clear()
                _SelectedList = Nothing
            End If
        End If

        If Not ent Is Nothing Then
            ' Ctrl with no existing selection falls through to a fresh one-entity list.
            If (ModifierKeys And Keys.Control) = Keys.Control AndAlso Not _SelectedList Is Nothing Then
                _SelectedList.Append(ent)
            Else
                _SelectedList = New SelectedList(Me, ent)
            End If
        End If
        ' Refresh rather than Invalidate, so the new frames are painted before SelectionChanged
        ' handlers run.
        CreateDisplayImage()
        Refresh()

        RaiseEvent SelectionChanged()

        ' Records the down point and the mouse position kind (edge, corner, inside, cell border)
        ' that a later drag and OnDoubleClick use.
        If Not _SelectedList Is Nothing Then _SelectedList.SetMouseDownInfo(p)
        ' The menu is rebuilt on every mouse-down, which comes before the menu opens on a
        ' right-click, so its items match the selection just made.
        CreateContextMenu()
        _Down = p
    End Sub

    ''' <summary>
    ''' Fills the shared menu for the current selection: only 貼り付け with nothing selected, the full
    ''' set for one entity, and no items at all for a multiple selection.
    ''' </summary>
    Private Sub CreateContextMenu()
        _ContextMenu.Items.Clear()
        If _SelectedList Is Nothing Then
            _ContextMenu.Items.Add("貼り付け")
        Else
            If _SelectedList.Count = 1 Then
                _ContextMenu.Items.Add("編集")
                ' BasicEntity entities can be hidden with 非表示 but are never offered 削除 or コピー;
                ' other entities get both of those.
                If _SelectedList(0).Entity.BasicEntity Then
                    _ContextMenu.Items.Add("非表示")
                Else
                    _ContextMenu.Items.Add("削除")
                End If

                _ContextMenu.Items.Add("最前面へ移動")
                _ContextMenu.Items.Add("前面へ移動")
                _ContextMenu.Items.Add("背面へ移動")
                _ContextMenu.Items.Add("最背面へ移動")
                _ContextMenu.Items.Add("位置")


                ' Only the opposite of the current transparency is offered, so the item acts as a
                ' toggle.
                If _SelectedList(0).Entity.Transparent Then
                    _ContextMenu.Items.Add("不透過")
                Else
                    _ContextMenu.Items.Add("透過")
                End If
                If Not _SelectedList(0).Entity.BasicEntity Then _ContextMenu.Items.Add("コピー")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Left button only. With no selection it finishes a rubber-band selection if one is active;
    ''' otherwise it commits a drag if one really took place.
    ''' </summary>
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        If G_System.SYSTEM.KakuteiFlg(1) Then Exit Sub

        If Not e.Button = System.Windows.Forms.MouseButtons.Left Then Exit Sub

        If _SelectedList Is Nothing Then
            Dim lst As New List(Of Entity)
            Dim p0 As Point = _Down
            Dim p1 As Point
            If _ZoomType = ZoomType.縮小 Then
                p1 = New Point(e.X * 2, e.Y * 2)
            Else
                p1 = e.Location
            End If
            If _SelectWinFlag Then
                For Each Pno As Integer In _PageList
                    ' Collects the entities each shown page reports for the two corner points and
                    ' merges them into one list.
                    Dim l As List(Of Entity) = G_Entities(G_Gakunen)(Pno).HitTest(p0, p1)
                    For Each ent As Entity In l
                        lst.Add(ent)
                    Next
                Next
                If lst.Count > 0 Then
                    _SelectedList = New SelectedList(Me, lst)
                    ' Menu items are cleared; the next mouse-down rebuilds them for the new
                    ' selection.
                    _ContextMenu.Items.Clear()
                End If
                _SelectWinFlag = False
                DrawEntity(New Point(0, 0))
                Refresh()
            End If
            ' Exits whether or not a rubber band was active, so a plain click on empty space does
            ' nothing more here.
            Exit Sub
        End If

        ' EndDrag returns False when the pointer never moved a full snap step, so a simple click
        ' neither redraws nor raises EntityModified.
        If _SelectedList.EndDrag Then
            DrawEntity(New Point(0, 0))
            Refresh()
            RaiseEvent EntityModified()
        End If
    End Sub

    Protected Overrides Sub OnDoubleClick(e As EventArgs)
        MyBase.OnDoubleClick(e)
        ' Only a single selection opens the editor; Row and Col come from the position captured at
        ' the preceding mouse-down.
        If Not _SelectedList Is Nothing AndAlso _SelectedList.Count = 1 Then
            RaiseEvent OpenEditor(_SelectedList.Position.Row, _SelectedList.Position.Col)
        End If
    End Sub

    ''' <summary>
    ''' Called by the host with key events; arrow keys nudge the whole selection by one C_GridSize
    ''' step. Move is all-or-nothing at a boundary. The view is redrawn either way, and
    ''' EntityModified is not raised.
    ''' </summary>
    Public Sub KeyDownProc(ByVal e As KeyEventArgs)
        If _SelectedList Is Nothing Then Exit Sub
        If Not (e.KeyCode = Keys.Up OrElse
                e.KeyCode = Keys.Down OrElse
                e.KeyCode = Keys.Left OrElse
                e.KeyCode = Keys.Right) Then Exit Sub
        Select Case e.KeyCode
            Case Keys.Up
                _SelectedList.Move(0, -C_GridSize)
            Case Keys.Down
                _SelectedList.Move(0, C_GridSize)
            Case Keys.Left
                _SelectedList.Move(-C_GridSize, 0)
            Case Keys.Right
                _SelectedList.Move(C_GridSize, 0)

        End Select
        DrawEntity(New Point(0, 0))
        Refresh()
    End Sub

    Private Sub ContextMenu_Opened(sender As Object, e As EventArgs)
        RaiseEvent CancelUndo()
    End Sub

    ''' <summary>
    ''' Cancels the menu while KakuteiFlg(1) is set; the cursor is reset to the default whether or
    ''' not the menu opens.
    ''' </summary>
    Private Sub ContextMenu_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs)
        If G_System.SYSTEM.KakuteiFlg(1) Then
            e.Cancel = True
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked item's text. A multiple selection only clears the menu and exits.
    ''' </summary>
    Private Sub ToolMenu_Click(sender As Object, e As ToolStripItemClickedEventArgs)
        If Not _SelectedList Is Nothing AndAlso _SelectedList.Count > 1 Then
            _ContextMenu.Items.Clear()
            Exit Sub
        End If
        Dim p As Point
        Select Case e.ClickedItem.Text
            Case "編集"
                RaiseEvent OpenEditor(_SelectedList.Position.Row, _SelectedList.Position.Col)
            Case "最前面へ移動"
                ' Z-order commands act on the entity list of page G_PageNo. The selection is
                ' cleared afterwards, so no frame is left on the reordered entity.
                G_Entities(G_Gakunen)(G_PageNo).SendToMostOfFront(_SelectedList(0).Entity)
                ClearSelection()
                DrawEntity(New Point(0, 0))
            Case "前面へ移動"
                G_Entities(G_Gakunen)(G_PageNo).SendToFront(_SelectedList(0).Entity)
                ClearSelection()
                DrawEntity(New Point(0, 0))
            Case "背面へ移動"
                G_Entities(G_Gakunen)(G_PageNo).SendToBack(_SelectedList(0).Entity)
                ClearSelection()
                DrawEntity(New Point(0, 0))
            Case "最背面へ移動"
                G_Entities(G_Gakunen)(G_PageNo).SendToMostOfBack(_SelectedList(0).Entity)
                ClearSelection()
                DrawEntity(New Point(0, 0))
            Case "位置"
                RaiseEvent EntityMove()

            Case "非表示"
                RaiseEvent EntityUnvisible(_SelectedList.Position.Row, _SelectedList.Position.Col)

            Case "透過"
                ' Toggling transparency rebuilds the menu so the item flips between 透過 and 不透過,
                ' then redraws.
                _SelectedList(0).Entity.Transparent = True
                CreateContextMenu()
                DrawEntity(New Point(0, 0))
            Case "不透過"
                _SelectedList(0).Entity.Transparent = False
                CreateContextMenu()
                DrawEntity(New Point(0, 0))
            Case "削除"
                ' The menu is closed first, then a confirmation is shown; answering No leaves
                ' everything unchanged.
                _ContextMenu.Hide()
                Dim R As DialogResult = MS.clsMsg.ShowMessage(Me.FindForm, MS.clsMsg.メッセージID.確認050, "追加項目")
                If R = DialogResult.No Then
                    Exit Sub
                End If
                ' Deletion only sets Visible to False; the entity stays in its page list.
                _SelectedList(0).Entity.Visible = False
                _SelectedList.Clear()
                _SelectedList = Nothing
                DrawEntity(New Point(0, 0))
            Case "コピー"
                ' Only non-basic entities reach here, since the menu offers コピー only for them.
                CopiedEntity = _SelectedList(0).Entity
            Case "貼り付け"
                _ContextMenu.Hide()
                If Not CopiedEntity Is Nothing Then
                    ' A copied entity whose Name is no longer found in the G_Tsuika details for
                    ' its EntityPage.Nen is dropped, so pasting it shows message 照会190 instead.
                    If G_Tsuika(CopiedEntity.EntityPage.Nen).TsuikaDetail.Find(CopiedEntity.Name) Is Nothing Then
                        CopiedEntity = Nothing
                    End If
                End If
                If CopiedEntity Is Nothing Then
                    MS.clsMsg.ShowMessage(Me.FindForm, MS.clsMsg.メッセージID.照会190)
                    Exit Sub
                End If
                p = LocationHosei(_Down, New Size(0, 0))
                ' The paste point is the raw _Down: the model-coordinate mouse-down that opened
                ' the menu.
                RaiseEvent EntityPaste(_Down)
        End Select

    End Sub

    ''' <summary>
    ''' Replaces any selection with one entity and refreshes frames and menu, without redrawing
    ''' entities or raising SelectionChanged.
    ''' </summary>
    Public Sub AddSelection(ENT As Entity)
        _SelectedList = New SelectedList(Me, ENT)
        CreateDisplayImage()
        CreateContextMenu()
    End Sub
    ''' <summary>
    ''' Does nothing when there is no selection, so CancelUndo is raised only when something was
    ''' actually deselected.
    ''' </summary>
    Public Sub ClearSelection()
        If Not _SelectedList Is Nothing Then
            _SelectedList.Clear()
            _SelectedList = Nothing
            CreateContextMenu()
            CreateDisplayImage()
            Cursor = Cursors.Default
            RaiseEvent CancelUndo()
            Invalidate()
        End If
    End Sub

    ''' <summary>
    ''' Resyncs the single selected SelectedInfo with its entity after its location was changed
    ''' elsewhere, so the next drag starts from the new place.
    ''' </summary>
    Public Sub UpdateEntityLocation()
        If _SelectedList Is Nothing OrElse _SelectedList.Count <> 1 Then Exit Sub
        _SelectedList(0).UpdateEntityLocation()
    End Sub

    ''' <summary>
    ''' Undo is tied to the current selection; once it is cleared or replaced, the saved state is
    ''' gone.
    ''' </summary>
    Public Sub Undo()
        If _SelectedList Is Nothing OrElse _SelectedList.CanUndo = False Then Exit Sub
        _SelectedList.Undo()
        DrawEntity(New Point(0, 0))
        Invalidate()
    End Sub

    ''' <summary>
    ''' Releases the three bitmaps. OnPaint then draws nothing, and the next DrawEntity recreates
    ''' the grid lazily.
    ''' </summary>
    Public Sub Terminated()

        If Not _GridIamge Is Nothing Then _GridIamge.Dispose()
        If Not _DrawImage Is Nothing Then _DrawImage.Dispose()
        If Not _DispImage Is Nothing Then _DispImage.Dispose()
        _GridIamge = Nothing
        _DrawImage = Nothing
        _DispImage = Nothing

    End Sub

    ''' <summary>
    ''' Snaps a model-coordinate point to the C_GridSize grid, then clamps it so a box of prmSize
    ''' stays 8 pixels inside the model area (panel size, doubled under 縮小). For a 300 x 200 panel
    ''' under 縮小 the limits are 592 x 392, so a 100 x 50 box at y 360 is pulled back to y 342, off
    ''' the grid. Any snapped x below 8 becomes 8.
    ''' </summary>
    Public Function LocationHosei(prmLocation As Point, prmSize As Size) As Point
        Dim x As Integer = prmLocation.X
        Dim y As Integer = prmLocation.Y
        ' / is floating division here, and Math.Round rounds halves to even.
        x = Math.Round(x / C_GridSize) * C_GridSize
        y = Math.Round(y / C_GridSize) * C_GridSize
        Dim wd As Integer
        Dim hg As Integer
        If _ZoomType = ZoomType.縮小 Then
            wd = Me.Size.Width * 2
            hg = Me.Size.Height * 2
        Else
            wd = Me.Size.Width
            hg = Me.Size.Height
        End If
        wd = wd - 8
        hg = hg - 8
        ' The far-side clamps run last, so a box larger than the area ends up with x or y below 8.
        If x < 8 Then x = 8
        If y < 8 Then y = 8
        If x + prmSize.Width > wd Then x = wd - prmSize.Width
        If y + prmSize.Height > hg Then y = hg - prmSize.Height
        Return New Point(x, y)
    End Function

    ''' <summary>
    ''' Selection of one or more entities plus the shared drag state: the down point, the mouse
    ''' position kind, whether a drag is underway, and whether one undo step is available.
    ''' </summary>
    Public Class SelectedList
        Inherits List(Of SelectedInfo)

        Public Property Preview As TsutiPreviewPanel
        Public Property Down As Point
        Public Property Position As Entity.MousePosition

        ''' <summary>
        ''' Becomes True on the first SelectedInfo.Drag that changes bounds and returns to False in
        ''' EndDrag; DrawFrame switches to magenta while it is set.
        ''' </summary>
        Public Property Dragging As Boolean = False
        ''' <summary>
        ''' Set only by a committed EndDrag and cleared by Undo, so at most one step can be undone.
        ''' </summary>
        Public Property CanUndo As Boolean = False

        ''' <summary>
        ''' Each entity gets its own SelectedInfo, whose Entity setter snapshots location and size.
        ''' An empty list gives an empty selection, which OnMouseUp avoids by checking Count.
        ''' </summary>
        Public Sub New(prmPreview As TsutiPreviewPanel, LIST As List(Of Entity))
            MyBase.New()
            For Each ent As Entity In LIST
                Dim nfo As New SelectedInfo(prmPreview)
                nfo.Entity = ent
                nfo.Preview = prmPreview
                Add(nfo)
            Next
            Preview = prmPreview
            Dragging = False
        End Sub

        Public Sub New(prmPreview As TsutiPreviewPanel, ENT As Entity)
            MyBase.New()
            Dim nfo As New SelectedInfo(prmPreview)
            nfo.Entity = ENT
            nfo.Preview = prmPreview
            Add(nfo)
            Preview = prmPreview
            Dragging = False
        End Sub

        ''' <summary>
        ''' Appends without checking for duplicates; OnMouseDown never passes an entity that is
        ''' already selected.
        ''' </summary>
        Public Sub Append(ENT As Entity)
            Dim nfo As New SelectedInfo(Preview)
            nfo.Entity = ENT
            nfo.Preview = Preview
            Add(nfo)
        End Sub

        ''' <summary>
        ''' Draws each selected entity's own frame in a colour chosen by state. While dragging it
        ''' also draws the tentative bounds held in SelectedInfo: a rectangle for moves and frame
        ''' resizes, or, for one entity grabbed at a cell border, the magenta line from
        ''' GetResizeLine.
        ''' </summary>
        Public Sub DrawFrame(g As Graphics)
            For Each nfo As SelectedInfo In Me
                Dim p As Pen
                If Dragging Then
                    p = Pens.Magenta
                Else
                    ' Red marks BasicEntity entities and blue the rest, for frames and tentative
                    ' rectangles alike.
                    If nfo.Entity.BasicEntity Then
                        p = Pens.Red
                    Else
                        p = Pens.Blue
                    End If
                End If
                nfo.Entity.DrawFrame(g, p)
                If Dragging Then
                    If Count > 1 Then
                        If nfo.Entity.BasicEntity Then
                            g.DrawRectangle(Pens.Red, New Rectangle(nfo.Location, nfo.Size))
                        Else
                            g.DrawRectangle(Pens.Blue, New Rectangle(nfo.Location, nfo.Size))
                        End If
                    Else
                        If Position.Position = Entity.MousePosition.マウス位置.セル上辺 OrElse
                            Position.Position = Entity.MousePosition.マウス位置.セル右辺 OrElse
                            Position.Position = Entity.MousePosition.マウス位置.セル下辺 OrElse
                            Position.Position = Entity.MousePosition.マウス位置.セル左辺 Then
                            Dim pp() As Point = nfo.Entity.Cells.GetResizeLine(Position)
                            g.DrawLine(Pens.Magenta, pp(0), pp(1))
                        Else
                            If nfo.Entity.BasicEntity Then
                                g.DrawRectangle(Pens.Red, New Rectangle(nfo.Location, nfo.Size))
                            Else
                                g.DrawRectangle(Pens.Blue, New Rectangle(nfo.Location, nfo.Size))
                            End If
                        End If
                    End If
                End If

            Next
        End Sub

        Public Function HitTest(p As Point) As Boolean
            For Each nfo As SelectedInfo In Me
                If nfo.Entity.HitTest(p) Then Return True
            Next
            Return False
        End Function

        ''' <summary>
        ''' A multiple selection reports only 内側 or 外側, so a group can be moved but never resized; a
        ''' single entity reports its own edge, corner or cell position.
        ''' </summary>
        Public Function GetMousePosition(p As Point) As Entity.MousePosition
            If Count > 1 Then
                If HitTest(p) Then
                    Return New Entity.MousePosition(Entity.MousePosition.マウス位置.内側)
                Else
                    Return New Entity.MousePosition(Entity.MousePosition.マウス位置.外側)
                End If
            Else
                Return Me(0).Entity.GetMousePosition(p)
            End If
        End Function

        ''' <summary>
        ''' Applies the same rule as GetMousePosition and stores the result and the down point for
        ''' Drag and for the Row and Col used by OnDoubleClick.
        ''' </summary>
        Public Sub SetMouseDownInfo(ByVal p As Point)
            If Count > 1 Then
                Position = New Entity.MousePosition(Entity.MousePosition.マウス位置.内側)
                Down = p
            Else
                Position = Me(0).Entity.GetMousePosition(p)
                Down = p
            End If
        End Sub

        ''' <summary>
        ''' For a move, finds one snapped delta that every entity can take without being clamped, so
        ''' the group keeps its shape at the edges. If the pointer asks for +16 but LocationHosei
        ''' lets one entity go only +8, all move +8. The adjusted pointer is then handed to each
        ''' SelectedInfo.Drag.
        ''' </summary>
        Public Sub Drag(p As Point)
            If Position.Position = Entity.MousePosition.マウス位置.内側 Then
                Dim hdx As Integer = SelectedInfo.Hosei(p.X - _Down.X)
                Dim hdy As Integer = SelectedInfo.Hosei(p.Y - _Down.Y)
                Dim tdx As Integer = hdx
                Dim tdy As Integer = hdy
                For Each si As SelectedInfo In Me
                    Dim np As Point = Preview.LocationHosei(New Point(si.Entity.Location.X + hdx, si.Entity.Location.Y + hdy), si.Entity.Size)
                    Dim dx As Integer = np.X - si.Entity.Location.X
                    Dim dy As Integer = np.Y - si.Entity.Location.Y
                    ' The delta only shrinks toward zero: for a positive request the smallest
                    ' allowed step wins, for a negative one the largest.
                    If hdx >= 0 Then
                        If dx < tdx Then tdx = dx
                    Else
                        If dx > tdx Then tdx = dx
                    End If
                    If hdy >= 0 Then
                        If dy < tdy Then tdy = dy
                    Else
                        If dy > tdy Then tdy = dy
                    End If
                Next
                p = New Point(_Down.X + tdx, _Down.Y + tdy)
            End If
            For Each si As SelectedInfo In Me
                ' Dragging latches True on the first entity whose bounds change and stays True for
                ' the rest of the gesture.
                If si.Drag(Dragging, Down, p, Position) Then Dragging = True
            Next
        End Sub

        ''' <summary>
        ''' Commits every entity's tentative bounds and enables undo; returns False without touching
        ''' anything if no drag happened.
        ''' </summary>
        Public Function EndDrag() As Boolean
            If Not Dragging Then Return False
            For Each si As SelectedInfo In Me
                si.EndDrag(Position)
            Next
            Dragging = False
            CanUndo = True
            Return True
        End Function

        ''' <summary>
        ''' Reverts every entity once, then disables undo until the next committed drag.
        ''' </summary>
        Public Sub Undo()
            If Not CanUndo Then Exit Sub
            For Each si As SelectedInfo In Me
                si.Undo()
            Next
            CanUndo = False
        End Sub

        ''' <summary>
        ''' Moves every entity by the delta through LocationHosei. The first pass returns False
        ''' without moving anything if any entity would land exactly where it already is, so the
        ''' group stops as a whole at a boundary. A partly clamped move still goes ahead.
        ''' </summary>
        Public Function Move(dltX As Integer, dltY As Integer) As Boolean
            For Each si As SelectedInfo In Me
                Dim temp As Point = Preview.LocationHosei(New Point(si.Entity.Location.X + dltX, si.Entity.Location.Y + dltY), si.Entity.Size)
                If temp.X = si.Entity.Location.X AndAlso temp.Y = si.Entity.Location.Y Then
                    Return False
                End If
            Next
            For Each si As SelectedInfo In Me
                Dim temp As Point = Preview.LocationHosei(New Point(si.Entity.Location.X + dltX, si.Entity.Location.Y + dltY), si.Entity.Size)
                si.Entity.Location = temp
                ' Keeps the SelectedInfo's Location and OriginalLocation in step, so the next drag
                ' starts from the moved place.
                si.UpdateEntityLocation()
            Next
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Per-entity drag state. Location and Size are the tentative bounds shown while dragging;
    ''' Original* are the bounds at the start of the gesture, to which deltas are added; Undo* hold
    ''' the committed state from before the last EndDrag.
    ''' </summary>
    Public Class SelectedInfo
        Private _Entity As Entity = Nothing
        Public Property Entity As Entity
            Get
                Return _Entity
            End Get
            Set(value As Entity)
                ' Setting Entity snapshots both the tentative and the original bounds. Tables take
                ' the tentative size from Cells.TableSize(False), while OriginalSize always comes
                ' from Entity.Size.
                _Entity = value
                Location = _Entity.Location
                If _Entity.EntityType <> Entity.図形タイプ.表 Then
                    Size = _Entity.Size
                Else
                    Size = _Entity.Cells.TableSize(False)
                End If
                OriginalLocation = _Entity.Location
                OriginalSize = _Entity.Size
            End Set
        End Property
        Public Property Preview As TsutiPreviewPanel
        Public Property Location As Point
        Public Property Size As Size
        Public Property OriginalLocation As Point
        Public Property OriginalSize As Size
        Public Property UndoLocation As Point
        Public Property UndoSize As Size
        Public Property UndoPosition As Entity.MousePosition
        Public Property UndoHeight As List(Of Integer)
        Public Property UndoWidth As List(Of Integer)

        Public Sub New(prmPreview As TsutiPreviewPanel)
            Preview = prmPreview
        End Sub

        ''' <summary>
        ''' Updates the tentative bounds for one pointer position, with d as the down point and p as
        ''' the current one. The delta is snapped to 8 by Hosei, corrected by FrameResizeHosei for
        ''' that edge, then clamped between 8 and the model size minus 8. It returns True once the
        ''' delta is non-zero or a drag is underway; a 3-pixel move gives Hosei(3) = 0 and starts no
        ''' drag.
        ''' </summary>
        Public Function Drag(prmDragging As Boolean, d As Point, p As Point, t As Entity.MousePosition) As Boolean
            Dim result As Boolean = False
            ' Limits come from G_Panel and are doubled under 縮小 to model scale, as in
            ' LocationHosei.
            Dim wn As Integer = G_Panel.Width
            Dim hn As Integer = G_Panel.Height
            If G_Panel.ズーム = ZoomType.縮小 Then
                wn *= 2
                hn *= 2
            End If

            Select Case t.Position
                Case Entity.MousePosition.マウス位置.上辺
                    Dim ldy As Integer = Hosei(p.Y - d.Y)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldy = _Entity.Cells.FrameResizeHosei(t.Position, ldy)
                    Else
                        ldy = _Entity.FrameResizeHosei(t.Position, ldy)
                    End If
                    ' Top edge: the bottom stays fixed, so Y moves by ldy and the height shrinks
                    ' by the same amount. With Y 40, height 100 and ldy -48, Y would be -8, so ldy
                    ' becomes -32, giving Y 8 and height 132.
                    If OriginalLocation.Y + ldy < 8 Then ldy = 8 - OriginalLocation.Y
                    If prmDragging OrElse Not ldy = 0 Then
                        Location = New Point(OriginalLocation.X, OriginalLocation.Y + ldy)
                        Size = New Size(OriginalSize.Width, OriginalSize.Height - ldy)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.右辺
                    Dim ldx As Integer = Hosei(p.X - d.X)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldx = _Entity.Cells.FrameResizeHosei(t.Position, ldx)
                    Else
                        ldx = _Entity.FrameResizeHosei(t.Position, ldx)
                    End If

                    ' Right edge: the left side stays fixed, and the delta is cut so the right
                    ' side ends at most at wn - 8.
                    If OriginalLocation.X + ldx + OriginalSize.Width > wn - 8 Then
                        ldx = (wn - 8) - OriginalLocation.X - OriginalSize.Width
                    End If
                    If prmDragging OrElse Not ldx = 0 Then
                        Size = New Size(OriginalSize.Width + ldx, OriginalSize.Height)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.下辺
                    Dim ldy As Integer = Hosei(p.Y - d.Y)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldy = _Entity.Cells.FrameResizeHosei(t.Position, ldy)
                    Else
                        ldy = _Entity.FrameResizeHosei(t.Position, ldy)
                    End If

                    If OriginalLocation.Y + ldy + OriginalSize.Height > hn - 8 Then
                        ldy = (hn - 8) - OriginalLocation.Y - OriginalSize.Height
                    End If
                    If prmDragging OrElse Not ldy = 0 Then
                        Size = New Size(OriginalSize.Width, OriginalSize.Height + ldy)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.左辺
                    Dim ldx As Integer = Hosei(p.X - d.X)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldx = _Entity.Cells.FrameResizeHosei(t.Position, ldx)
                    Else
                        ldx = _Entity.FrameResizeHosei(t.Position, ldx)
                    End If
                    ' Left edge mirrors the top edge: X moves and the width shrinks by the same
                    ' amount.
                    If OriginalLocation.X + ldx < 8 Then ldx = 8 - OriginalLocation.X
                    If prmDragging OrElse Not ldx = 0 Then
                        Location = New Point(OriginalLocation.X + ldx, OriginalLocation.Y)
                        Size = New Size(OriginalSize.Width - ldx, OriginalSize.Height)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.左上
                    Dim ldx As Integer = Hosei(p.X - d.X)
                    Dim ldy As Integer = Hosei(p.Y - d.Y)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldx = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.左辺, ldx)
                        ldy = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.上辺, ldy)
                    Else
                        ldx = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.左辺, ldx)
                        ldy = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.上辺, ldy)
                    End If
                    If OriginalLocation.X + ldx < 8 Then ldx = 8 - OriginalLocation.X
                    If OriginalLocation.Y + ldy < 8 Then ldy = 8 - OriginalLocation.Y
                    ' Corners combine the two edge rules, with each axis corrected and clamped
                    ' separately; a change on either axis is enough to update.
                    If prmDragging OrElse Not ldx = 0 OrElse Not ldy = 0 Then
                        Location = New Point(OriginalLocation.X + ldx, OriginalLocation.Y + ldy)
                        Size = New Size(OriginalSize.Width - ldx, OriginalSize.Height - ldy)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.右上
                    Dim ldx As Integer = Hosei(p.X - d.X)
                    Dim ldy As Integer = Hosei(p.Y - d.Y)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldx = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.右辺, ldx)
                        ldy = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.上辺, ldy)
                    Else
                        ldx = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.右辺, ldx)
                        ldy = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.上辺, ldy)
                    End If

                    If OriginalLocation.Y + ldy < 8 Then ldy = 8 - OriginalLocation.Y
                    If OriginalLocation.X + ldx + OriginalSize.Width > wn - 8 Then
                        ldx = (wn - 8) - OriginalLocation.X - OriginalSize.Width
                    End If


                    If prmDragging OrElse Not ldx = 0 OrElse Not ldy = 0 Then
                        Location = New Point(OriginalLocation.X, OriginalLocation.Y + ldy)
                        Size = New Size(OriginalSize.Width + ldx, OriginalSize.Height - ldy)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.左下
                    Dim ldx As Integer = Hosei(p.X - d.X)
                    Dim ldy As Integer = Hosei(p.Y - d.Y)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldx = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.左辺, ldx)
                        ldy = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.下辺, ldy)
                    Else
                        ldx = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.左辺, ldx)
                        ldy = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.下辺, ldy)
                    End If
                    If OriginalLocation.X + ldx < 8 Then ldx = 8 - OriginalLocation.X
                    If OriginalLocation.Y + ldy + OriginalSize.Height > hn - 8 Then
                        ldy = (hn - 8) - OriginalLocation.Y - OriginalSize.Height
                    End If
                    If prmDragging OrElse Not ldx = 0 OrElse Not ldy = 0 Then
                        Location = New Point(OriginalLocation.X + ldx, OriginalLocation.Y)
                        Size = New Size(OriginalSize.Width - ldx, OriginalSize.Height + ldy)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.右下
                    Dim ldx As Integer = Hosei(p.X - d.X)
                    Dim ldy As Integer = Hosei(p.Y - d.Y)
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        ldx = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.右辺, ldx)
                        ldy = _Entity.Cells.FrameResizeHosei(Entity.MousePosition.マウス位置.下辺, ldy)
                    Else
                        ldx = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.右辺, ldx)
                        ldy = _Entity.FrameResizeHosei(Entity.MousePosition.マウス位置.下辺, ldy)
                    End If

                    If OriginalLocation.X + ldx + OriginalSize.Width > wn - 8 Then
                        ldx = (wn - 8) - OriginalLocation.X - OriginalSize.Width
                    End If
                    If OriginalLocation.Y + ldy + OriginalSize.Height > hn - 8 Then
                        ldy = (hn - 8) - OriginalLocation.Y - OriginalSize.Height
                    End If

                    If prmDragging OrElse Not ldx = 0 OrElse Not ldy = 0 Then
                        Size = New Size(OriginalSize.Width + ldx, OriginalSize.Height + ldy)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.内側
                    Dim ldx As Integer = Hosei(p.X - d.X)
                    Dim ldy As Integer = Hosei(p.Y - d.Y)
                    If prmDragging OrElse Not ldx = 0 OrElse Not ldy = 0 Then
                        ' A move clamps through LocationHosei with the tentative size; group moves
                        ' arrive here with p already adjusted by SelectedList.Drag.
                        Location = Preview.LocationHosei(New Point(OriginalLocation.X + ldx, OriginalLocation.Y + ldy), Size)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.セル上辺, Entity.MousePosition.マウス位置.セル下辺
                    ' Cell borders use the raw pointer delta, not a snapped one; the delta is
                    ' stored in the position object, and ResizeValueHosei corrects it for the
                    ' table.
                    Dim ldy As Integer = p.Y - d.Y
                    If prmDragging OrElse Not ldy = 0 Then
                        t.Delta = ldy
                        _Entity.Cells.ResizeValueHosei(t)
                        result = True
                    End If
                Case Entity.MousePosition.マウス位置.セル右辺, Entity.MousePosition.マウス位置.セル左辺
                    Dim ldx As Integer = p.X - d.X
                    If prmDragging OrElse Not ldx = 0 Then
                        t.Delta = ldx
                        _Entity.Cells.ResizeValueHosei(t)
                        result = True
                    End If
            End Select
            Return result
        End Function

        ''' <summary>
        ''' Commits the tentative bounds, saving what undo needs first. Cell-border drags snapshot
        ''' all row heights and column widths, then call ResizeCell. Other drags write location and
        ''' size back, run the entity's ResizeMethod, adjust table cells, and for table resizes push
        ''' fixed-width sizes into the page object's properties. Original* is reset to the result.
        ''' Always returns True.
        ''' </summary>
        Public Function EndDrag(t As Entity.MousePosition) As Boolean
            UndoLocation = _Entity.Location
            UndoSize = _Entity.Size
            UndoPosition = t
            UndoHeight = Nothing
            UndoWidth = Nothing

            If t.Position = Entity.MousePosition.マウス位置.セル上辺 OrElse
                t.Position = Entity.MousePosition.マウス位置.セル右辺 OrElse
                t.Position = Entity.MousePosition.マウス位置.セル下辺 OrElse
                t.Position = Entity.MousePosition.マウス位置.セル左辺 Then
                UndoHeight = New List(Of Integer)
                UndoWidth = New List(Of Integer)
                For i As Integer = 0 To _Entity.Cells.Rows - 1
                    UndoHeight.Add(_Entity.Cells.DrawHeight(i))
                Next
                For i As Integer = 0 To _Entity.Cells.Cols - 1
                    UndoWidth.Add(_Entity.Cells.DrawWidth(i))
                Next
                _Entity.Cells.ResizeCell(t)
            Else
                Dim ldy As Integer = Size.Width - _Entity.Size.Width
                Dim ldx As Integer = Size.Height - _Entity.Size.Height
                ' Location is clamped once more with the tentative size before being written.
                _Entity.Location = G_Panel.LocationHosei(Location, Size)
                _Entity._Size = Size
                ' When the entity names a ResizeMethod, it is invoked by reflection on the G_Page
                ' object for the entity's Nen and OriginalPage, with the entity, the new size and
                ' ldy as arguments. InvokeMember throws if no such method exists.
                If Not String.IsNullOrEmpty(_Entity.ResizeMethod) Then
                    Dim obj As Object = G_Page(_Entity.EntityPage.Nen, _Entity.OriginalPage)
                    Dim objType As Type = obj.GetType
                    objType.InvokeMember(_Entity.ResizeMethod, Reflection.BindingFlags.InvokeMethod, Nothing, obj, {_Entity, Size, ldy})
                End If
                ' The clamp or the resize method may have repositioned the entity, so the
                ' tentative location is resynced.
                Location = _Entity.Location
                If Not _Entity.BasicEntity Then
                    ' Cell sizes are saved before LeftTopResize, so Undo can restore them.
                    UndoHeight = New List(Of Integer)
                    UndoWidth = New List(Of Integer)
                    For i As Integer = 0 To _Entity.Cells.Rows - 1
                        UndoHeight.Add(_Entity.Cells.DrawHeight(i))
                    Next
                    For i As Integer = 0 To _Entity.Cells.Cols - 1
                        UndoWidth.Add(_Entity.Cells.DrawWidth(i))
                    Next
                    ' Resizes that move the left or top side pass the size change to
                    ' LeftTopResize; right and bottom resizes need no call.
                    If t.Position = Entity.MousePosition.マウス位置.左辺 OrElse t.Position = Entity.MousePosition.マウス位置.上辺 OrElse
                        t.Position = Entity.MousePosition.マウス位置.左上 Then
                        _Entity.Cells.LeftTopResize(ldx, ldy)
                    ElseIf t.Position = Entity.MousePosition.マウス位置.左下 Then
                        _Entity.Cells.LeftTopResize(0, ldy)
                    ElseIf t.Position = Entity.MousePosition.マウス位置.右上 Then
                        _Entity.Cells.LeftTopResize(ldx, 0)
                    End If
                End If
                _Entity.Cells.CalculateCellSize(_Entity.Size)

                ' Plain moves skip the property write-back; only resizes reach it.
                If Not t.Position = Entity.MousePosition.マウス位置.内側 Then
                    If _Entity.EntityType = Entity.図形タイプ.表 Then
                        Dim o As Object = G_Page(_Entity.EntityPage.Nen, _Entity.OriginalPage)
                        ' pl collects property names already written in this pass, so when several
                        ' rows or columns share a property, the first qualifying one sets it.
                        Dim pl As New List(Of String)
                        For i As Integer = 0 To _Entity.Cells.Rows - 1
                            Dim rs As Entity.ResizeInfo = _Entity.Cells.RowResize(i)
                            If Not String.IsNullOrEmpty(rs.PropertyName) AndAlso
                                Not rs.Delay Then
                                If pl.Contains(rs.PropertyName) Then Continue For
                                If _Entity.Cells.RowType(i) = Entity.EntityCells.EnumColType.固定幅 AndAlso
                                   _Entity.Cells(i) Then
                                    Dim f As Single
                                    ' A non-zero Ratio scales the drawn size back: a drawn height
                                    ' of 30 with Ratio 1.5 stores 20. Integer properties go
                                    ' through CInt, which rounds halves to even, so 22.5 becomes
                                    ' 22.
                                    If Not rs.Ratio = 0 Then
                                        f = _Entity.Cells.DrawHeight(i) / rs.Ratio
                                    Else
                                        f = _Entity.Cells.DrawHeight(i)
                                    End If
                                    Dim prop As Object = GetProperty(o, rs.PropertyName)
                                    If TypeOf prop Is Integer Then
                                        SetProperty(o, rs.PropertyName, CInt(f))
                                    Else
                                        SetProperty(o, rs.PropertyName, f)
                                    End If
                                    pl.Add(rs.PropertyName)
                                End If
                            End If
                        Next
                        pl.Clear()
                        For i As Integer = 0 To _Entity.Cells.Cols - 1
                            Dim cs As Entity.ResizeInfo = _Entity.Cells.ColResize(i)
                            If Not String.IsNullOrEmpty(cs.PropertyName) AndAlso
                                Not cs.Delay Then
                                If pl.Contains(cs.PropertyName) Then Continue For
                                If _Entity.Cells.ColType(i) = Entity.EntityCells.EnumColType.固定幅 AndAlso
                                   _Entity.Cells.ColVisible(i) Then
                                    Dim f As Single
                                    If Not cs.Ratio = 0 Then
                                        f = _Entity.Cells.DrawWidth(i) / cs.Ratio
                                    Else
                                        f = _Entity.Cells.DrawWidth(i)
                                    End If
                                    Dim prop As Object = GetProperty(o, cs.PropertyName)
                                    If TypeOf prop Is Integer Then
                                        SetProperty(o, cs.PropertyName, CInt(f))
                                    Else
                                        SetProperty(o, cs.PropertyName, f)
                                    End If
                                    pl.Add(cs.PropertyName)
                                End If
                            End If
                        Next


                        ' The second pair of loops repeats the write-back for Delay entries, so
                        ' these are applied after every non-Delay row and column property.
                        pl.Clear()
                        For i As Integer = 0 To _Entity.Cells.Rows - 1
                            Dim rs As Entity.ResizeInfo = _Entity.Cells.RowResize(i)
                            If Not String.IsNullOrEmpty(rs.PropertyName) AndAlso
                                rs.Delay Then
                                If pl.Contains(rs.PropertyName) Then Continue For
                                If _Entity.Cells.RowType(i) = Entity.EntityCells.EnumColType.固定幅 AndAlso
                                   _Entity.Cells(i) Then
                                    Dim f As Single
                                    If Not rs.Ratio = 0 Then
                                        f = _Entity.Cells.DrawHeight(i) / rs.Ratio
                                    Else
                                        f = _Entity.Cells.DrawHeight(i)
                                    End If
                                    Dim prop As Object = GetProperty(o, rs.PropertyName)
                                    If TypeOf prop Is Integer Then
                                        SetProperty(o, rs.PropertyName, CInt(f))
                                    Else
                                        SetProperty(o, rs.PropertyName, f)
                                    End If
                                    pl.Add(rs.PropertyName)
                                End If
                            End If
                        Next
                        pl.Clear()
                        For i As Integer = 0 To _Entity.Cells.Cols - 1
                            Dim cs As Entity.ResizeInfo = _Entity.Cells.ColResize(i)
                            If Not String.IsNullOrEmpty(cs.PropertyName) AndAlso
                                   cs.Delay Then
                                If pl.Contains(cs.PropertyName) Then Continue For
                                If _Entity.Cells.ColType(i) = Entity.EntityCells.EnumColType.固定幅 AndAlso
                                   _Entity.Cells.ColVisible(i) Then
                                    Dim f As Single
                                    If Not cs.Ratio = 0 Then
                                        f = _Entity.Cells.DrawWidth(i) / cs.Ratio
                                    Else
                                        f = _Entity.Cells.DrawWidth(i)
                                    End If
                                    Dim prop As Object = GetProperty(o, cs.PropertyName)
                                    If TypeOf prop Is Integer Then
                                        SetProperty(o, cs.PropertyName, CInt(f))
                                    Else
                                        SetProperty(o, cs.PropertyName, f)
                                    End If
                                    pl.Add(cs.PropertyName)
                                End If
                            End If
                        Next
                        ' Rebuilds the entity from the updated page object, recomputes its cells,
                        ' then adopts the resulting size as the tentative size.
                        UpdateEntity(False, _Entity.EntityPage.Nen, False, _Entity.OriginalPage, _Entity.Name, False)
                        _Entity.Cells.CalculateCellSize(_Entity.Size)

                        Size = _Entity.Size
                    End If
                End If
                ' The new originals make the committed bounds the base for the next drag.
                OriginalLocation = Location
                OriginalSize = Size

            End If
            Return True
        End Function

        ''' <summary>
        ''' Restores the state saved by the last EndDrag. For non-basic entities, the saved row
        ''' heights and column widths (if a snapshot exists) and the bounds are written back
        ''' directly. For BasicEntity ones, the saved bounds become the tentative bounds and EndDrag
        ''' runs again with the saved position and negated Delta, so the same commit path, including
        ''' any ResizeMethod, reverses the change.
        ''' </summary>
        Public Sub Undo()

            Dim ldy As Integer = UndoSize.Height - _Entity.Size.Height
            Dim ldx As Integer = UndoSize.Width - _Entity.Size.Width
            If Not _Entity.BasicEntity Then
                If Not UndoHeight Is Nothing Then
                    For i As Integer = 0 To _Entity.Cells.Rows - 1
                        _Entity.Cells.RowHeight(i) = UndoHeight(i)
                    Next
                    For i As Integer = 0 To _Entity.Cells.Cols - 1
                        _Entity.Cells.ColWidth(i) = UndoWidth(i)
                    Next
                End If
                Location = UndoLocation
                Size = UndoSize
                _Entity.Location = UndoLocation
                _Entity.Size = UndoSize
                OriginalLocation = UndoLocation
                OriginalSize = UndoSize
            Else
                Location = UndoLocation
                Size = UndoSize
                ' The second EndDrag overwrites the Undo* fields with the state being left;
                ' SelectedList.Undo then clears CanUndo, so they are not used.
                UndoPosition.Delta = -UndoPosition.Delta
                EndDrag(UndoPosition)
            End If
        End Sub

        ''' <summary>
        ''' Snaps to multiples of 8 with banker's rounding: 12 gives 16 (1.5 rounds to 2), 20 also
        ''' gives 16 (2.5 rounds to 2), and 3 gives 0.
        ''' </summary>
        Public Shared Function Hosei(intValue As Integer) As Integer
            Return CInt(Math.Round(intValue / 8)) * 8
        End Function

        ''' <summary>
        ''' Resets both the tentative and the original location from the entity and leaves the sizes
        ''' untouched.
        ''' </summary>
        Public Sub UpdateEntityLocation()
            Location = _Entity.Location
            OriginalLocation = _Entity.Location
        End Sub
    End Class

    ''' <summary>
    ''' Under 縮小, model coordinates are twice panel coordinates; under 等倍 they are the same.
    ''' </summary>
    Public Enum ZoomType As Integer
        等倍 = 0
        縮小 = 1
    End Enum

End Class
