' Stand-in for FarPoint.Win.Spread.FpSpread, the commercial grid control: paints the active sheet, selects, edits, scrolls.
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread
    Public Class FpSpread
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        ''' <summary>The cell editor. An empty menu stands in for Mono's text menu: a right click on the editor is the grid's MouseDown, and the grid's menu shows.</summary>
        Friend ReadOnly TextEditor As New TextBox With {.BorderStyle = Windows.Forms.BorderStyle.None, .Multiline = True, .Visible = False, .ContextMenu = New ContextMenu}
        Friend ReadOnly ComboEditor As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Visible = False}
        Private _ed As Cell, _edCtl As Control, _loading As Boolean
        Private _top, _left As Integer, _zoom As Single = 1, _downAt As Date
        Private _vPol, _hPol As ScrollBarPolicy, _border As BorderStyle = BorderStyle.FixedSingle
        Private ReadOnly _maps As New Dictionary(Of InputMapMode, InputMap)

        Public ReadOnly Property Sheets As SheetViewCollection
        Public ReadOnly Property HorizontalScrollBar As New SpreadHScrollBar
        Public ReadOnly Property VerticalScrollBar As New SpreadVScrollBar
        Public Property AllowUserZoom As Boolean
        Public Property AllowUserToTouchZoom As Boolean
        Public Property BorderCollapse As BorderCollapse
        Public Property ColumnSplitBoxPolicy As SplitBoxPolicy
        Public Property RowSplitBoxPolicy As SplitBoxPolicy
        Public Property PanningMode As SpreadPanningMode
        Public Property ScrollBarTrackPolicy As ScrollBarTrackPolicy
        Public Property ShowGrippersInEditingStatus As Boolean
        Public Property RetainSelectionBlock As Boolean
        ''' <summary>Ctrl+C copies the selected cells, Ctrl+V pastes tab-separated text from the active cell on.</summary>
        Public Property AutoClipboard As Boolean = True
        ''' <summary>The active cell's editor stays open while the grid has the focus.</summary>
        Public Property EditModePermanent As Boolean
        ''' <summary>Entering a cell selects its text, so typing replaces it.</summary>
        Public Property EditModeReplace As Boolean
        ''' <summary>A SolidFocusIndicatorRenderer, or Nothing / DefaultFocusIndicatorRenderer for a dotted outline.</summary>
        Public Property FocusRenderer As Object
        Public Event LeaveCell As EventHandler(Of LeaveCellEventArgs)
        Public Event SelectionChanged As EventHandler(Of SelectionChangedEventArgs)
        Public Event EditChange As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Sheets = New SheetViewCollection(Me)
            Controls.AddRange(New Control() {TextEditor, ComboEditor, HorizontalScrollBar, VerticalScrollBar})
            AddHandler TextEditor.TextChanged, Sub() If _ed IsNot Nothing AndAlso Not _loading Then RaiseEvent EditChange(Me, EventArgs.Empty)
            AddHandler TextEditor.KeyPress, Sub(o, e) e.Handled = _ed IsNot Nothing AndAlso Not Char.IsControl(e.KeyChar) AndAlso Not _ed.Kind.Accepts(e.KeyChar)
            AddHandler TextEditor.KeyDown, AddressOf KeyDownCmd
            AddHandler TextEditor.MouseDown, AddressOf EditorMouseDown
            AddHandler TextEditor.MouseMove, Sub(o, e) If Not TextEditor.ClientRectangle.Contains(e.Location) Then OnMouseMove(New MouseEventArgs(e.Button, 0, e.X + TextEditor.Left, e.Y + TextEditor.Top, 0))
            AddHandler ComboEditor.KeyDown, AddressOf KeyDownCmd
            AddHandler TextEditor.Leave, Sub() EndEdit(True, False)
            AddHandler ComboEditor.Leave, Sub() EndEdit(True, False)
            AddHandler ComboEditor.SelectionChangeCommitted, Sub() If _ed IsNot Nothing Then Commit(_ed, EdText())
            AddHandler VerticalScrollBar.Scroll, Sub(o, e) ScrollTo(True, ActiveSheet.FrozenRowCount + e.NewValue)
            AddHandler HorizontalScrollBar.Scroll, Sub(o, e) ScrollTo(False, ActiveSheet.FrozenColumnCount + e.NewValue)
        End Sub

        Public ReadOnly Property ActiveSheet As SheetView
            Get
                Return If(Sheets.Count > 0, Sheets(0), Nothing)
            End Get
        End Property
        Public Property BorderStyle As BorderStyle
            Get
                Return _border
            End Get
            Set(v As BorderStyle)
                _border = v : SheetChanged()
            End Set
        End Property
        Public Property VerticalScrollBarPolicy As ScrollBarPolicy
            Get
                Return _vPol
            End Get
            Set(v As ScrollBarPolicy)
                _vPol = v : SheetChanged()
            End Set
        End Property
        Public Property HorizontalScrollBarPolicy As ScrollBarPolicy
            Get
                Return _hPol
            End Get
            Set(v As ScrollBarPolicy)
                _hPol = v : SheetChanged()
            End Set
        End Property
        Public Property ZoomFactor As Single
            Get
                Return _zoom
            End Get
            Set(v As Single)
                _zoom = v : SheetChanged()
            End Set
        End Property
        ''' <summary>The open editor (text box or combo box), or Nothing.</summary>
        Public ReadOnly Property EditingControl As Control
            Get
                Return If(_ed Is Nothing, Nothing, _edCtl)
            End Get
        End Property
        Friend ReadOnly Property EditCellOf As Cell
            Get
                Return _ed
            End Get
        End Property

        Public Sub SetInputMap(mode As InputMapMode, operationMode As OperationMode, map As InputMap)
            _maps(mode) = map
        End Sub
        Public Function GetViewportTopRow(viewport As Integer) As Integer
            Return Math.Max(_top, ActiveSheet.FrozenRowCount)
        End Function
        Public Function GetViewportLeftColumn(viewport As Integer) As Integer
            Return Math.Max(_left, ActiveSheet.FrozenColumnCount)
        End Function
        Public Function GetViewportBottomRow(viewport As Integer) As Integer
            Return LastShown(False)
        End Function
        Public Function GetViewportRightColumn(viewport As Integer) As Integer
            Return LastShown(True)
        End Function
        ''' <summary>The cell (merged block) at a point of the control; row and column -1 when none.</summary>
        Public Function GetCellFromPixel(rowViewport As Integer, columnViewport As Integer, x As Integer, y As Integer) As CellRange
            Dim cl = HitCell(New Point(x, y))
            Return If(cl Is Nothing, New CellRange(-1, -1, 0, 0), New CellRange(cl.R, cl.C, cl.RowSpan, cl.ColumnSpan))
        End Function
        Public Sub SetViewportTopRow(viewport As Integer, row As Integer)
            ScrollTo(True, row)
        End Sub
        Public Sub SetViewportTopRow(rowViewport As Integer, columnViewport As Integer, row As Integer)
            ScrollTo(True, row)
        End Sub
        Public Sub SetViewportLeftColumn(viewport As Integer, column As Integer)
            ScrollTo(False, column)
        End Sub
        Public Sub SetViewportLeftColumn(rowViewport As Integer, columnViewport As Integer, column As Integer)
            ScrollTo(False, column)
        End Sub
        ''' <summary>The grid has one viewport, which is always the active one.</summary>
        Public Sub SetActiveViewport(rowViewport As Integer, columnViewport As Integer, index As Integer)
        End Sub

#Region "Layout"
        Private ReadOnly Property Bw As Integer
            Get
                Return If(_border = BorderStyle.Fixed3D, 2, If(_border = BorderStyle.FixedSingle, 1, 0))
            End Get
        End Property
        ''' <summary>Headers and cells: the client area less border and scroll bars.</summary>
        Private Function Area() As Rectangle
            Return New Rectangle(Bw, Bw, Width - 2 * Bw - If(VerticalScrollBar.Visible, VerticalScrollBar.Width, 0), Height - 2 * Bw - If(HorizontalScrollBar.Visible, HorizontalScrollBar.Height, 0))
        End Function
        Private Function Zm(v As Single) As Integer
            Return CInt(v * _zoom)
        End Function
        Private Function Size1(cols As Boolean, i As Integer) As Integer
            Dim s = ActiveSheet
            Return If(cols, If(s.Columns(i).Visible, Zm(s.Columns(i).Width), 0), If(s.Rows(i).Visible, Zm(s.Rows(i).Height), 0))
        End Function
        Private Function HeaderSize(cols As Boolean) As Integer
            Return If(cols, If(ActiveSheet.RowHeader.Visible, Zm(35), 0), If(ActiveSheet.ColumnHeader.Visible, Zm(20), 0))
        End Function
        ''' <summary>Where each column (or row) starts on screen, -1 when scrolled away or hidden.</summary>
        Private Function Axis(cols As Boolean) As Integer()
            Dim s = ActiveSheet, n = If(cols, s.ColumnCount, s.RowCount), fz = If(cols, s.FrozenColumnCount, s.FrozenRowCount)
            Dim first = If(cols, _left, _top), x = If(cols, Area().Left, Area().Top) + HeaderSize(cols), p(n) As Integer
            For i = 0 To n - 1
                Dim w = Size1(cols, i)
                p(i) = -1
                If (i < fz OrElse i >= first) AndAlso w > 0 Then p(i) = x : x += w
            Next
            p(n) = x
            Return p
        End Function
        Private Function Extent(cols As Boolean) As Integer
            Dim t = HeaderSize(cols)
            For i = 0 To If(cols, ActiveSheet.ColumnCount, ActiveSheet.RowCount) - 1 : t += Size1(cols, i) : Next
            Return t
        End Function
        Private Function LastShown(cols As Boolean) As Integer
            Dim p = Axis(cols), lim = If(cols, Area().Right, Area().Bottom), last = -1
            For i = 0 To p.Length - 2
                If p(i) >= 0 AndAlso p(i) < lim Then last = i
            Next
            Return last
        End Function
        ''' <summary>The cell's box with its right and bottom grid line; empty when not on screen.</summary>
        Private Function CellBox(cl As Cell, px As Integer(), py As Integer()) As Rectangle
            Dim s = ActiveSheet, w = 0, h = 0
            If cl.C >= s.ColumnCount OrElse cl.R >= s.RowCount OrElse px(cl.C) < 0 OrElse py(cl.R) < 0 Then Return Rectangle.Empty
            For i = cl.C To Math.Min(cl.C + cl.ColumnSpan, s.ColumnCount) - 1
                If px(i) >= 0 Then w += Size1(True, i)
            Next
            For i = cl.R To Math.Min(cl.R + cl.RowSpan, s.RowCount) - 1
                If py(i) >= 0 Then h += Size1(False, i)
            Next
            Return New Rectangle(px(cl.C), py(cl.R), w, h)
        End Function
        Private Function HitCell(pt As Point) As Cell
            Dim s = ActiveSheet
            If s Is Nothing OrElse Not Area().Contains(pt) Then Return Nothing
            Dim r = Find(False, pt.Y), c = Find(True, pt.X)
            Return If(r < 0 OrElse c < 0, Nothing, s.Anchor(r, c))
        End Function
        Private Function Find(cols As Boolean, v As Integer) As Integer
            Dim p = Axis(cols)
            For i = 0 To p.Length - 2
                If p(i) >= 0 AndAlso v >= p(i) AndAlso v < p(i) + Size1(cols, i) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>Called on any change to the sheet: scroll bars, editor place and a repaint.</summary>
        Friend Sub SheetChanged()
            Dim s = ActiveSheet, vb = VerticalScrollBar, hb = HorizontalScrollBar
            vb.Visible = _vPol = ScrollBarPolicy.Always OrElse (_vPol = ScrollBarPolicy.AsNeeded AndAlso s IsNot Nothing AndAlso Extent(False) > Height - 2 * Bw)
            hb.Visible = _hPol = ScrollBarPolicy.Always OrElse (_hPol = ScrollBarPolicy.AsNeeded AndAlso s IsNot Nothing AndAlso Extent(True) > Width - 2 * Bw)
            vb.SetBounds(Width - Bw - 17, Bw, 17, Math.Max(0, Height - 2 * Bw - If(hb.Visible, 17, 0)))
            hb.SetBounds(Bw, Height - Bw - 17, Math.Max(0, Width - 2 * Bw - If(vb.Visible, 17, 0)), 17)
            If s IsNot Nothing Then
                vb.LargeChange = 1 : vb.Maximum = Math.Max(0, s.RowCount - s.FrozenRowCount - 1)
                vb.Value = Math.Min(vb.Maximum, Math.Max(0, _top - s.FrozenRowCount))
                hb.LargeChange = 1 : hb.Maximum = Math.Max(0, s.ColumnCount - s.FrozenColumnCount - 1)
                hb.Value = Math.Min(hb.Maximum, Math.Max(0, _left - s.FrozenColumnCount))
                PlaceEditor()
            End If
            Invalidate()
        End Sub
        Private Sub ScrollTo(rows As Boolean, v As Integer)
            Dim s = ActiveSheet
            v = Math.Max(If(rows, s.FrozenRowCount, s.FrozenColumnCount), Math.Min(v, If(rows, s.RowCount, s.ColumnCount) - 1))
            If rows Then _top = v Else _left = v
            SheetChanged()
        End Sub
        Private Sub EnsureVisible(r As Integer, c As Integer)
            Dim s = ActiveSheet, a = Area()
            If r >= s.FrozenRowCount AndAlso r < s.RowCount Then
                If r < _top Then _top = r
                Do While _top < r AndAlso Axis(False)(r) + Size1(False, r) > a.Bottom : _top += 1 : Loop
            End If
            If c >= s.FrozenColumnCount AndAlso c < s.ColumnCount Then
                If c < _left Then _left = c
                Do While _left < c AndAlso Axis(True)(c) + Size1(True, c) > a.Right : _left += 1 : Loop
            End If
        End Sub
        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e) : SheetChanged()
        End Sub
#End Region

#Region "Painting"
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(BackColor)
            If ActiveSheet IsNot Nothing Then PaintSheet(g, ActiveSheet)
            If _border = BorderStyle.FixedSingle Then ControlPaint.DrawBorder(g, ClientRectangle, Color.Black, ButtonBorderStyle.Solid)
            If _border = BorderStyle.Fixed3D Then ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.Sunken)
            MyBase.OnPaint(e)
        End Sub

        Private Sub PaintSheet(g As Graphics, s As SheetView)
            Dim a = Area(), px = Axis(True), py = Axis(False), cov As New HashSet(Of Cell)
            For Each x In s.Cells.D.Values.ToList()
                If x.RowSpan > 1 OrElse x.ColumnSpan > 1 Then
                    For i = x.R To x.R + x.RowSpan - 1
                        For j = x.C To x.C + x.ColumnSpan - 1
                            If i <> x.R OrElse j <> x.C Then cov.Add(s.Cells(i, j))
                        Next
                    Next
                End If
            Next
            g.SetClip(a)
            Using grid As New Pen(Color.LightGray), hl As New SolidBrush(Color.FromArgb(70, SystemColors.Highlight))
                For r = 0 To s.RowCount - 1
                    For c = 0 To s.ColumnCount - 1
                        If px(c) < 0 OrElse py(r) < 0 OrElse px(c) >= a.Right OrElse py(r) >= a.Bottom OrElse cov.Contains(s.Cells(r, c)) Then Continue For
                        Dim cl = s.Cells(r, c), b = CellBox(cl, px, py), ir As New Rectangle(b.X, b.Y, b.Width - 1, b.Height - 1)
                        g.DrawLine(grid, b.Right - 1, b.Top, b.Right - 1, b.Bottom - 1)
                        g.DrawLine(grid, b.Left, b.Bottom - 1, b.Right - 1, b.Bottom - 1)
                        Dim ap As New Appearance With {.BackColor = cl.BackColor, .ForeColor = cl.ForeColor, .Font = cl.Font, .HorizontalAlignment = cl.HorizontalAlignment, .VerticalAlignment = cl.VerticalAlignment}
                        Dim sel = s.Sel.Contains(c, r)
                        cl.Kind.PaintCell(g, ir, ap, cl.Value, sel, cl.Locked, _zoom)
                        If sel Then g.FillRectangle(hl, ir)
                        If cl.Border IsNot Nothing Then cl.Border.Draw(g, New Rectangle(b.X - 1, b.Y - 1, b.Width, b.Height))
                    Next
                Next
                For c = 0 To s.ColumnCount - 1
                    If s.ColumnHeader.Visible AndAlso px(c) >= 0 Then PaintHeader(g, New Rectangle(px(c), a.Top, Size1(True, c), HeaderSize(False)), If(s.ReferenceStyle = ReferenceStyle.A1, ColName(c), CStr(c + 1)))
                Next
                For r = 0 To s.RowCount - 1
                    If s.RowHeader.Visible AndAlso py(r) >= 0 Then PaintHeader(g, New Rectangle(a.Left, py(r), HeaderSize(True), Size1(False, r)), CStr(r + 1))
                Next
                If s.RowHeader.Visible AndAlso s.ColumnHeader.Visible Then PaintHeader(g, New Rectangle(a.Left, a.Top, HeaderSize(True), HeaderSize(False)), "")
            End Using
            Dim ac = s.ActiveCell
            If ac IsNot Nothing AndAlso s.OperationMode = OperationMode.Normal Then
                Dim b = CellBox(s.Anchor(ac.R, ac.C), px, py), fr = TryCast(FocusRenderer, SolidFocusIndicatorRenderer)
                If b.IsEmpty Then
                ElseIf fr Is Nothing Then
                    ControlPaint.DrawFocusRectangle(g, New Rectangle(b.X, b.Y, b.Width - 1, b.Height - 1))
                Else
                    Using p As New Pen(fr.Color, fr.Thickness) : g.DrawRectangle(p, b.X - 1, b.Y - 1, b.Width, b.Height) : End Using
                End If
            End If
            g.ResetClip()
        End Sub
        Private Sub PaintHeader(g As Graphics, r As Rectangle, t As String)
            g.FillRectangle(SystemBrushes.Control, r)
            g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width - 1, r.Height - 1)
            TextRenderer.DrawText(g, t, Font, r, SystemColors.ControlText, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
        Private Shared Function ColName(c As Integer) As String
            Dim t = ""
            c += 1
            Do While c > 0 : c -= 1 : t = ChrW(65 + c Mod 26) & t : c \= 26 : Loop
            Return t
        End Function
#End Region

#Region "Editing"
        Friend Sub BeginEdit(Optional typed As String = Nothing)
            Dim s = ActiveSheet
            If _ed IsNot Nothing OrElse s Is Nothing OrElse s.OperationMode <> OperationMode.Normal OrElse s.ActiveCell Is Nothing Then Return
            Dim cl = s.Anchor(s.ActiveRowIndex, s.ActiveColumnIndex)
            If cl.Locked OrElse cl.R >= s.RowCount OrElse cl.C >= s.ColumnCount Then Return
            _edCtl = cl.Kind.Editor(Me)
            If _edCtl Is Nothing Then Return
            _ed = cl : LoadEditor()
            If typed IsNot Nothing AndAlso _edCtl Is TextEditor AndAlso cl.Kind.Accepts(typed(0)) Then TextEditor.Text = typed : TextEditor.Select(typed.Length, 0)
            _edCtl.Visible = True : _edCtl.Focus()
        End Sub
        Private Sub LoadEditor()
            Dim cl = _ed, t = cl.Kind.Format(cl.Value)
            _loading = True
            _edCtl.Font = If(_zoom = 1, cl.Font, New Font(cl.Font.FontFamily, cl.Font.Size * _zoom, cl.Font.Style))
            _edCtl.BackColor = cl.BackColor : _edCtl.ForeColor = cl.ForeColor : _edCtl.ImeMode = cl.ImeMode
            If _edCtl Is ComboEditor Then
                ComboEditor.SelectedIndex = ComboEditor.FindStringExact(t)
            Else
                TextEditor.Text = t
                TextEditor.TextAlign = {System.Windows.Forms.HorizontalAlignment.Left, System.Windows.Forms.HorizontalAlignment.Left, System.Windows.Forms.HorizontalAlignment.Center, System.Windows.Forms.HorizontalAlignment.Right}(cl.HorizontalAlignment)
                Dim tc = TryCast(cl.Kind, TextCellType)
                If EditModeReplace AndAlso (tc Is Nothing OrElse tc.FocusPosition Is Nothing) Then TextEditor.SelectAll() Else TextEditor.Select(t.Length, 0)
            End If
            _loading = False
            PlaceEditor()
        End Sub
        Private Sub PlaceEditor()
            If _ed Is Nothing Then Return
            Dim b = CellBox(_ed, Axis(True), Axis(False))
            _edCtl.Bounds = If(b.IsEmpty, New Rectangle(-500, -500, 10, 10), New Rectangle(b.X, b.Y, b.Width - 1, b.Height - 1))
        End Sub
        Private Function EdText() As String
            Return If(_edCtl Is ComboEditor, If(ComboEditor.SelectedItem, "").ToString(), TextEditor.Text)
        End Function
        ''' <summary>Closes the editor, writing its text into the cell when commit is set.</summary>
        Friend Sub EndEdit(commit As Boolean, keepFocus As Boolean)
            Dim cl = _ed
            If cl Is Nothing Then Return
            _ed = Nothing
            If commit Then Me.Commit(cl, EdText())
            If keepFocus AndAlso _edCtl.ContainsFocus Then Focus()
            _edCtl.Visible = False
        End Sub
        Private Sub Commit(cl As Cell, text As String)
            Dim nv = cl.Kind.Parse(text)
            If cl.Kind.Format(nv) = cl.Kind.Format(cl.Value) Then Return
            cl.Value = nv : OnUserChanged(cl)
        End Sub
        Private Sub Toggle(cl As Cell)
            cl.Value = Not BaseCellType.IsTrue(cl.Value) : OnUserChanged(cl)
        End Sub
        ''' <summary>A value the user changed (typed, picked, toggled, pasted).</summary>
        Friend Overridable Sub OnUserChanged(cl As Cell)
        End Sub
        Friend Sub ValueSet(cl As Cell)
            If cl Is _ed Then LoadEditor()
        End Sub
        ''' <summary>The active cell was set by code or by the user.</summary>
        Friend Sub ActiveMoved()
            Dim s = ActiveSheet
            If _ed IsNot Nothing AndAlso _ed IsNot s.ActiveCell Then EndEdit(True, True)
            EnsureVisible(s.ActiveRowIndex, s.ActiveColumnIndex)
            If EditModePermanent AndAlso ContainsFocus Then BeginEdit()
            SheetChanged()
        End Sub
        ''' <summary>The user moves to a cell: the edit is kept, LeaveCell and SelectionChanged are raised.</summary>
        Friend Sub MoveTo(r As Integer, c As Integer)
            Dim s = ActiveSheet, r0 = s.ActiveRowIndex, c0 = s.ActiveColumnIndex
            EndEdit(True, True)
            If r = r0 AndAlso c = c0 Then
                If EditModePermanent Then BeginEdit()
                Return
            End If
            If r0 >= 0 AndAlso c0 >= 0 Then RaiseEvent LeaveCell(Me, New LeaveCellEventArgs(r0, c0))
            s.Sel = If(s.OperationMode = OperationMode.Normal, Rectangle.Empty, If(s.SelectionUnit = SelectionUnit.Row, New Rectangle(0, r, s.ColumnCount, 1), New Rectangle(c, r, 1, 1)))
            s.SetActiveCell(r, c)
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs)
        End Sub
        ''' <summary>Moves the active cell by (dr, dc) over hidden and merged cells; tab also wraps rows and skips cells that take no tab.</summary>
        Friend Function MoveBy(dr As Integer, dc As Integer, Optional arrow As Boolean = False, Optional tab As Boolean = False) As Boolean
            Dim s = ActiveSheet
            If s.RowCount = 0 OrElse s.ColumnCount = 0 Then Return False
            If arrow AndAlso _ed IsNot Nothing AndAlso _edCtl Is TextEditor AndAlso If(dc < 0, TextEditor.SelectionStart + TextEditor.SelectionLength > 0, TextEditor.SelectionStart < TextEditor.TextLength) Then Return False
            Dim r = Math.Max(s.ActiveRowIndex, 0), c = Math.Max(s.ActiveColumnIndex, 0), cur = s.Anchor(r, c)
            Do
                r += dr : c += dc
                If tab AndAlso c >= s.ColumnCount Then c = 0 : r += 1
                If tab AndAlso c < 0 Then c = s.ColumnCount - 1 : r -= 1
                If r < 0 OrElse c < 0 OrElse r >= s.RowCount OrElse c >= s.ColumnCount Then Return AtEdge(dr, dc)
                If Not s.Shown(r, c) Then Continue Do
                Dim n = s.Anchor(r, c)
                If n Is cur OrElse (tab AndAlso (Not n.TabStop OrElse n.Locked)) Then Continue Do
                MoveTo(n.R, n.C)
                Return True
            Loop
        End Function
        ''' <summary>A move would leave the sheet; the grid stays on its cell.</summary>
        Friend Overridable Function AtEdge(dr As Integer, dc As Integer) As Boolean
            Return True
        End Function
#End Region

#Region "Input"
        ''' <summary>Runs a key by the input maps, then by the grid's own keys; True when used.</summary>
        Friend Function KeyCmd(k As Keys) As Boolean
            If ActiveSheet Is Nothing OrElse ComboEditor.DroppedDown Then Return False
            Dim a As Object = Nothing
            For Each m In _maps.Values
                If m.Map.TryGetValue(k, a) AndAlso DoAction(a) Then Return True
            Next
            Return KeyAction(k)
        End Function
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return KeyCmd(keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function
        ''' <summary>Keys reaching the grid or its editors as KeyDown (Mono sends them there, not to ProcessCmdKey).</summary>
        Private Sub KeyDownCmd(o As Object, e As KeyEventArgs)
            If Not e.Handled AndAlso KeyCmd(e.KeyData) Then e.Handled = True : e.SuppressKeyPress = True
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e) : KeyDownCmd(Me, e)
        End Sub
        Protected Overrides Function IsInputKey(k As Keys) As Boolean
            Return {Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Tab, Keys.Tab Or Keys.Shift, Keys.Enter}.Contains(k) OrElse MyBase.IsInputKey(k)
        End Function
        ''' <summary>Runs an input-map action; False lets the key go on.</summary>
        Friend Overridable Function DoAction(a As Object) As Boolean
            If Not Equals(a, SpreadActions.ClipboardCopyAsStringSkipHidden) OrElse (_ed IsNot Nothing AndAlso TextEditor.SelectionLength > 0) Then Return False
            CopyCells()
            Return True
        End Function
        Private Function KeyAction(k As Keys) As Boolean
            Dim cl = ActiveSheet.ActiveCell
            Select Case k
                Case Keys.Up : Return MoveBy(-1, 0)
                Case Keys.Down, Keys.Enter : Return MoveBy(1, 0)
                Case Keys.Left : Return MoveBy(0, -1, True)
                Case Keys.Right : Return MoveBy(0, 1, True)
                Case Keys.Tab : Return MoveBy(0, 1, False, True)
                Case Keys.Tab Or Keys.Shift : Return MoveBy(0, -1, False, True)
                Case Keys.F2 : BeginEdit() : Return True
                Case Keys.Escape
                    If _ed IsNot Nothing Then LoadEditor()
                    Return _ed IsNot Nothing
                Case Keys.Space
                    If _ed IsNot Nothing OrElse cl Is Nothing OrElse cl.Locked OrElse Not cl.Kind.Toggles Then Return False
                    Toggle(cl) : Return True
                Case Keys.C Or Keys.Control
                    If Not AutoClipboard OrElse _ed IsNot Nothing Then Return False
                    CopyCells() : Return True
                Case Keys.V Or Keys.Control
                    Dim t = Clipboard.GetText()
                    If Not AutoClipboard OrElse (_ed IsNot Nothing AndAlso t.IndexOfAny({ChrW(9), ChrW(10)}) < 0) Then Return False
                    PasteCells(t) : Return True
            End Select
            Return False
        End Function
        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If EditModePermanent Then BeginEdit()
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            _downAt = Date.Now
            Focus()
            MyBase.OnMouseDown(e)
            Dim cl = HitCell(e.Location)
            If cl Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            If ModifierKeys = Keys.Shift AndAlso ActiveSheet.OperationMode = OperationMode.Normal Then SelectTo(cl) : Return
            MoveTo(cl.R, cl.C)
            If cl.Kind.Toggles AndAlso Not cl.Locked AndAlso ActiveSheet.OperationMode = OperationMode.Normal Then Toggle(cl)
            If _ed Is cl AndAlso _edCtl Is ComboEditor Then ComboEditor.DroppedDown = True
        End Sub
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim cl = HitCell(e.Location)
            If e.Button = MouseButtons.Left AndAlso cl IsNot Nothing AndAlso ActiveSheet.OperationMode = OperationMode.Normal Then SelectTo(cl)
        End Sub
        ''' <summary>Selects the block from the active cell to the cell cl (in Normal mode, dragging or Shift+click).</summary>
        Private Sub SelectTo(cl As Cell)
            Dim s = ActiveSheet
            If s.ActiveCell Is Nothing Then Return
            Dim a = s.Anchor(s.ActiveRowIndex, s.ActiveColumnIndex)
            Dim rc = Rectangle.FromLTRB(Math.Min(cl.C, a.C), Math.Min(cl.R, a.R), Math.Max(cl.C + cl.ColumnSpan, a.C + a.ColumnSpan), Math.Max(cl.R + cl.RowSpan, a.R + a.RowSpan))
            If cl Is a Then rc = Rectangle.Empty
            If rc = s.Sel Then Return
            s.Sel = rc : s.Touch()
            RaiseEvent SelectionChanged(Me, New SelectionChangedEventArgs)
        End Sub
        ''' <summary>A press on the open editor is the grid's own MouseDown, with Clicks 2 soon after another press.</summary>
        Private Sub EditorMouseDown(o As Object, e As MouseEventArgs)
            Dim n = If((Date.Now - _downAt).TotalMilliseconds <= SystemInformation.DoubleClickTime, 2, e.Clicks)
            _downAt = Date.Now
            MyBase.OnMouseDown(New MouseEventArgs(e.Button, n, e.X + TextEditor.Left, e.Y + TextEditor.Top, e.Delta))
        End Sub
        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e) : BeginEdit()
        End Sub
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If _ed Is Nothing AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> " "c Then BeginEdit(e.KeyChar.ToString()) : e.Handled = True
        End Sub
        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If ActiveSheet IsNot Nothing Then ScrollTo(True, GetViewportTopRow(0) - Math.Sign(e.Delta) * 3)
        End Sub

        ''' <summary>Copies the selection (or the active cell) as tab-separated text, leaving out hidden rows and columns.</summary>
        Private Sub CopyCells()
            Dim s = ActiveSheet, rc = If(s.Sel.IsEmpty, New Rectangle(s.ActiveColumnIndex, s.ActiveRowIndex, 1, 1), s.Sel), sb As New System.Text.StringBuilder
            If rc.X < 0 OrElse rc.Y < 0 Then Return
            For r = rc.Top To Math.Min(rc.Bottom, s.RowCount) - 1
                If s.Rows(r).Visible Then sb.AppendLine(String.Join(vbTab, Enumerable.Range(rc.Left, Math.Max(0, Math.Min(rc.Right, s.ColumnCount) - rc.Left)).Where(Function(c) s.Columns(c).Visible).Select(Function(c) s.Cells(r, c).Text)))
            Next
            If sb.Length > 0 Then Clipboard.SetText(sb.ToString())
        End Sub
        ''' <summary>Pastes rows of tab-separated text from the active cell on, into cells that are not locked.</summary>
        Private Sub PasteCells(t As String)
            Dim s = ActiveSheet
            If s.ActiveCell Is Nothing OrElse String.IsNullOrEmpty(t) Then Return
            EndEdit(True, True)
            Dim lines = t.Replace(vbCr, "").TrimEnd(ChrW(10)).Split(ChrW(10))
            For i = 0 To lines.Length - 1
                Dim r = s.ActiveRowIndex + i
                If r >= s.RowCount Then Exit For
                If Not PasteRowOk(r) Then Continue For
                Dim vals = lines(i).Split(ChrW(9))
                For j = 0 To vals.Length - 1
                    Dim c = s.ActiveColumnIndex + j
                    If c >= s.ColumnCount OrElse s.Cells(r, c).Locked Then Continue For
                    Dim v = PasteValue(r, c, vals(j))
                    If v IsNot Nothing Then Commit(s.Cells(r, c), v)
                Next
            Next
            If EditModePermanent Then BeginEdit()
        End Sub
        Friend Overridable Function PasteRowOk(r As Integer) As Boolean
            Return True
        End Function
        ''' <summary>The text to paste into (r, c), or Nothing to leave the cell.</summary>
        Friend Overridable Function PasteValue(r As Integer, c As Integer, v As String) As String
            Return v
        End Function
#End Region

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
            SheetChanged()
        End Sub
    End Class
End Namespace
