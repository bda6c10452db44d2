' Stand-in for ComSpread.ComSpread, the outside subclass of the grid: cell set-up helpers, key actions, paste checks and change events.
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

Namespace ComSpread
    Public Class ComSpread
        Inherits FpSpread

        ''' <summary>Where a key moves; the value is 10 × rows + columns.</summary>
        Public Enum 移動方向
            無し = 0 : active = 0
            右 = 1 : 右セル = 1 : Right = 1 : [Next] = 1 : Tab = 1 : 右折返し = 1
            左 = -1 : 左セル = -1 : Left = -1 : Previous = -1
            下 = 10 : Down = 10
            上 = -10 : positionUp = -10
            左上 = -11
        End Enum
        Public Enum カーソル方向 : 無し : なし : Right : 右 : Down : 上 : 上詰め : End Enum
        ''' <summary>What a move before the first cell does: アクティブ解除 hands the focus to the previous control, the others stay.</summary>
        Public Enum 先頭セルアクション : 無し : なし : COMMON : Top : initial : いけどこセル無し : アクティブ解除 : 先頭の列へ移動 : 先頭セルへ : 先頭セルへフォーカス : 排他先頭 : End Enum
        ''' <summary>What a move past the last cell does: アクティブ解除 hands the focus to the next control, the others stay.</summary>
        Public Enum 最終セルアクション : 無し : なし : COMMON : Bottom : non : アクティブ解除 : 排他終端 : 最後のセル : 最終の列へ移動 : 最終セルへフォーカス : 最終操作セルへ : End Enum

        Public Event CustomCellCheckedChanged As EventHandler
        Public Event CustomCellSelectedIndexChanged As EventHandler
        Public Event PasteEnabledCheckRow As EventHandler(Of PasteItemCheckEventArgs)
        Public Event PasteItemCheck As EventHandler(Of PasteItemCheckEventArgs)

        Public Property TabKeyAction As 移動方向 = 移動方向.右
        Public Property ShiftTabKeyAction As 移動方向 = 移動方向.左
        Public Property EnterKeyAction As 移動方向 = 移動方向.右
        Public Property UpKeyAction As 移動方向 = 移動方向.上
        Public Property DownKeyAction As 移動方向 = 移動方向.下
        Public Property MoveCellAction As カーソル方向
        Public Property FirstExecActionH As 先頭セルアクション
        Public Property FirstExecActionV As 先頭セルアクション
        Public Property LastExecActionH As 最終セルアクション
        Public Property LastExecActionV As 最終セルアクション
        ''' <summary>Enter moves the active cell (by EnterKeyAction).</summary>
        Public Property EnterMove As Boolean = True
        ''' <summary>Ctrl+V pastes into the grid, asking PasteEnabledCheckRow and PasteItemCheck.</summary>
        Public Property ClipboardPasteFlg As Boolean = True
        ''' <summary>Set when the user changes a cell.</summary>
        Public Property CellModified As Boolean
        Public Property ExcelPaste As Boolean
        Public Property PasteFromExcel As Boolean
        Public Property ColumnsFromExcel As Integer
        Public Property ScrollBarControl As Boolean
        Public Property SetContextMenu As Boolean
        Public Property LockCellLeaveEventFlg As Boolean
        Public Property EditCell As Object
        Public Property PairSpread As Object
        Public Property PasteNextSpread As Object
        Public Property SubjectWordWrapStaRow As Object
        Public Property SubjectWordWrapEndRow As Object
        Public Property SubjectWordWrapPairMoveRow As Integer
        Public Property TangenWordWrapStaColumn As Object
        Public Property TangenWordWrapEndColumn As Object

        Private Function SetCell(r As Integer, c As Integer, t As BaseCellType, h As CellHorizontalAlignment, v As CellVerticalAlignment, fontName As String, fontSize As Single, style As FontStyle, ime As ImeMode, locked As Boolean, tabStop As Boolean) As Cell
            Dim cl = ActiveSheet.Cells(r, c)
            cl.CellType = t : cl.HorizontalAlignment = h : cl.VerticalAlignment = v : cl.Locked = locked : cl.TabStop = tabStop
            If fontName IsNot Nothing Then cl.Font = New Font(fontName, fontSize, style) : cl.ImeMode = ime
            Return cl
        End Function
        Public Sub CustomCellSetText(row As Integer, col As Integer, h As CellHorizontalAlignment, v As CellVerticalAlignment, orientation As TextOrientation, multiLine As Boolean, wordWrap As Boolean, fontName As String, fontSize As Single, style As FontStyle, ime As ImeMode, locked As Boolean, tabStop As Boolean, Optional maxLength As Integer = 0)
            SetCell(row, col, New CustomTextCellType With {.Multi = multiLine, .Wrap = wordWrap, .MaxLen = maxLength}, h, v, fontName, fontSize, style, ime, locked, tabStop)
        End Sub
        Public Sub CustomCellSetNumber(row As Integer, col As Integer, h As CellHorizontalAlignment, v As CellVerticalAlignment, orientation As TextOrientation, separator As Boolean, min As Decimal, max As Decimal, decimalPlaces As Integer, fontName As String, fontSize As Single, style As FontStyle, ime As ImeMode, locked As Boolean, tabStop As Boolean)
            SetCell(row, col, New CustomNumberCellType With {.Sep = separator, .Min = min, .Max = max, .Places = decimalPlaces}, h, v, fontName, fontSize, style, ime, locked, tabStop)
        End Sub
        Public Sub CustomCellSetCheck(row As Integer, col As Integer, h As CellHorizontalAlignment, v As CellVerticalAlignment, locked As Boolean, tabStop As Boolean)
            SetCell(row, col, New CustomCheckBoxCellType, h, v, Nothing, 0, FontStyle.Regular, ImeMode.NoControl, locked, tabStop)
        End Sub
        Public Sub CustomCellSetCombo(row As Integer, col As Integer, h As CellHorizontalAlignment, v As CellVerticalAlignment, items As String(), itemData As String(), editorValue As EditorValue, fontName As String, fontSize As Single, style As FontStyle, ime As ImeMode, locked As Boolean, tabStop As Boolean)
            SetCell(row, col, New CustomComboBoxCellType With {.Items = items, .Data = itemData}, h, v, fontName, fontSize, style, ime, locked, tabStop)
        End Sub

        ''' <summary>Rules the block (r1, c1)-(r2, c2): its outer left/right and top/bottom edges and its inner vertical and horizontal lines, each where its flag is set; other sides of each cell are kept.</summary>
        Public Sub CustomCellSetLine(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, color As Color, width As Integer, outerV As Boolean, outerH As Boolean, innerV As Boolean, innerH As Boolean)
            Rule(r1, c1, r2, c2, color, width, outerV, outerH, innerV, innerH, True)
        End Sub
        ''' <summary>As CustomCellSetLine, but each cell's border becomes only these lines.</summary>
        Public Sub CustomCellSetLineOnly(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, color As Color, width As Integer, outerV As Boolean, outerH As Boolean, innerV As Boolean, innerH As Boolean)
            Rule(r1, c1, r2, c2, color, width, outerV, outerH, innerV, innerH, False)
        End Sub
        Private Sub Rule(r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, color As Color, width As Integer, outerV As Boolean, outerH As Boolean, innerV As Boolean, innerH As Boolean, keep As Boolean)
            For r = r1 To r2
                For c = c1 To c2
                    Dim cl = ActiveSheet.Cells(r, c), old = If(keep, TryCast(cl.Border, ComplexBorder), Nothing)
                    Dim sd = Function(o As Boolean, k As ComplexBorderSide) If(o, New ComplexBorderSide(ComplexBorderSideStyle.ThinLine, color, width), If(k, New ComplexBorderSide(ComplexBorderSideStyle.None)))
                    cl.Border = New ComplexBorder(sd(If(c = c1, outerV, innerV), old?.L), sd(If(r = r1, outerH, innerH), old?.T), sd(If(c = c2, outerV, innerV), old?.R), sd(If(r = r2, outerH, innerH), old?.B))
                Next
            Next
        End Sub

        ''' <summary>The stand-in paints no highlight over cells, so it has no colours of its own to put back.</summary>
        Public Sub CustomSaveBackColorAll()
        End Sub
        Public Sub CustomSaveBackColorRow(row As Integer)
        End Sub

        ''' <summary>Scrolls to the top left; with active set, makes the first cell that takes input there the active one.</summary>
        Public Sub CustomSetLeftTopCell(active As Boolean)
            Dim s = ActiveSheet
            SetViewportTopRow(0, 0) : SetViewportLeftColumn(0, 0)
            If Not active Then Return
            For r = 0 To s.RowCount - 1
                For c = 0 To s.ColumnCount - 1
                    If s.Shown(r, c) AndAlso Not s.Cells(r, c).Locked AndAlso s.Anchor(r, c) Is s.Cells(r, c) Then s.SetActiveCell(r, c) : Return
                Next
            Next
        End Sub
        ''' <summary>Makes (row, col) active; toTop puts its row at the top of the view.</summary>
        Public Sub CustomSetActiveCell(row As Integer, col As Integer, Optional toTop As Boolean = False)
            ActiveSheet.SetActiveCell(row, col)
            If toTop Then SetViewportTopRow(0, row)
        End Sub

        Friend Overrides Sub OnUserChanged(cl As Cell)
            CellModified = True
            If TypeOf cl.CellType Is CustomCheckBoxCellType Then RaiseEvent CustomCellCheckedChanged(Me, EventArgs.Empty)
            If TypeOf cl.CellType Is CustomComboBoxCellType Then RaiseEvent CustomCellSelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
        ''' <summary>Runs the key actions the designers map: CustomSimpleActionNext + Enter, Tab, ShiftTab, Up, Down, Left, Right.</summary>
        Friend Overrides Function DoAction(a As Object) As Boolean
            Dim n = TryCast(a, String)
            If n Is Nothing OrElse Not n.StartsWith("CustomSimpleActionNext") Then Return MyBase.DoAction(a)
            Select Case n.Substring(22)
                Case "Enter" : Return EnterMove AndAlso Go(EnterKeyAction, False)
                Case "Tab" : Return Go(TabKeyAction, True)
                Case "ShiftTab" : Return Go(ShiftTabKeyAction, True)
                Case "Up" : Return Go(UpKeyAction, False)
                Case "Down" : Return Go(DownKeyAction, False)
                Case "Left" : Return MoveBy(0, -1, True)
                Case "Right" : Return MoveBy(0, 1, True)
            End Select
            Return False
        End Function
        Private Function Go(d As 移動方向, tab As Boolean) As Boolean
            Dim dr = CInt(d) \ 10
            Return d = 移動方向.無し OrElse MoveBy(dr, CInt(d) - dr * 10, False, tab)
        End Function
        Friend Overrides Function AtEdge(dr As Integer, dc As Integer) As Boolean
            Dim back = dr < 0 OrElse dc < 0
            Dim leave = If(back, If(dc <> 0, FirstExecActionH, FirstExecActionV) = 先頭セルアクション.アクティブ解除, If(dc <> 0, LastExecActionH, LastExecActionV) = 最終セルアクション.アクティブ解除)
            If leave AndAlso Parent IsNot Nothing Then EndEdit(True, False) : Parent.SelectNextControl(Me, Not back, True, True, True)
            Return True
        End Function
        Friend Overrides Function PasteRowOk(r As Integer) As Boolean
            If Not ClipboardPasteFlg Then Return False
            Dim e As New PasteItemCheckEventArgs With {.PasteRow = r}
            RaiseEvent PasteEnabledCheckRow(Me, e)
            Return Not e.Cancel
        End Function
        Friend Overrides Function PasteValue(r As Integer, c As Integer, v As String) As String
            Dim e As New PasteItemCheckEventArgs With {.PasteRow = r, .PasteCol = c, .PasteValue = v}
            RaiseEvent PasteItemCheck(Me, e)
            Return If(e.Cancel, Nothing, e.PasteValue)
        End Function
    End Class

    Public Class PasteItemCheckEventArgs : Inherits EventArgs
        Public Property PasteRow As Integer
        Public Property PasteCol As Integer
        Public Property PasteValue As String
        Public Property Cancel As Boolean
    End Class

    Public Class CustomTextCellType : Inherits TextCellType
    End Class

    ''' <summary>Number cell: digits only, kept within Min..Max and rounded to Places.</summary>
    Public Class CustomNumberCellType : Inherits TextCellType
        Friend Sep As Boolean, Min, Max As Decimal, Places As Integer
        Friend Overrides Function Format(v As Object) As String
            Dim d As Decimal
            If v Is Nothing OrElse Not Decimal.TryParse(v.ToString(), d) Then Return MyBase.Format(v)
            Return d.ToString(If(Sep, "N", "F") & Places)
        End Function
        Friend Overrides Function Parse(s As String) As Object
            Dim d As Decimal
            If Not Decimal.TryParse(s.Replace(",", ""), d) Then Return Nothing
            Return Math.Round(Math.Min(Max, Math.Max(Min, d)), Places)
        End Function
        Friend Overrides Function Accepts(ch As Char) As Boolean
            Return Char.IsDigit(ch) OrElse (ch = "-"c AndAlso Min < 0) OrElse (ch = "."c AndAlso Places > 0)
        End Function
    End Class

    ''' <summary>Check box cell: a click or the space key turns its Boolean value over.</summary>
    Public Class CustomCheckBoxCellType : Inherits BaseCellType
        ''' <summary>Kept as set; the stand-in's check cells always keep the cell's own back colour.</summary>
        Public Property ChangeBackColor As Boolean = True
        Public Overrides Sub PaintCell(g As Graphics, r As Rectangle, appearance As Appearance, value As Object, isSelected As Boolean, isLocked As Boolean, zoomFactor As Single)
            Using b As New SolidBrush(appearance.BackColor) : g.FillRectangle(b, r) : End Using
            Dim z = CInt(13 * zoomFactor), a = Align(appearance.HorizontalAlignment)
            Dim x = If(a = StringAlignment.Center, r.X + (r.Width - z) \ 2, If(a = StringAlignment.Far, r.Right - z - 2, r.X + 2))
            Dim y = If(appearance.VerticalAlignment = CellVerticalAlignment.Top, r.Y + 2, If(appearance.VerticalAlignment = CellVerticalAlignment.Bottom, r.Bottom - z - 2, r.Y + (r.Height - z) \ 2))
            ControlPaint.DrawCheckBox(g, x, y, z, z, If(IsTrue(value), ButtonState.Checked, ButtonState.Normal) Or If(isLocked, ButtonState.Inactive, ButtonState.Normal))
        End Sub
        Friend Overrides Function Format(v As Object) As String
            Return IsTrue(v).ToString()
        End Function
        Friend Overrides Function Parse(s As String) As Object
            Return IsTrue(s)
        End Function
        Friend Overrides Function Editor(sp As FpSpread) As Control
            Return Nothing
        End Function
        Friend Overrides ReadOnly Property Toggles As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    ''' <summary>Combo cell: shows Items, keeps the picked item's Data as the value.</summary>
    Public Class CustomComboBoxCellType : Inherits BaseCellType
        Friend Items, Data As String()
        Public Overrides Sub PaintCell(g As Graphics, r As Rectangle, appearance As Appearance, value As Object, isSelected As Boolean, isLocked As Boolean, zoomFactor As Single)
            MyBase.PaintCell(g, New Rectangle(r.X, r.Y, Math.Max(0, r.Width - 16), r.Height), appearance, value, isSelected, isLocked, zoomFactor)
            Using b As New SolidBrush(appearance.BackColor) : g.FillRectangle(b, r.Right - 16, r.Y, 16, r.Height) : End Using
            ControlPaint.DrawComboButton(g, r.Right - 16, r.Y, 16, Math.Min(r.Height, 20), If(isLocked, ButtonState.Inactive, ButtonState.Normal))
        End Sub
        Friend Overrides Function Format(v As Object) As String
            Dim i = If(v Is Nothing, -1, Array.IndexOf(Data, v.ToString()))
            Return If(i < 0 OrElse i >= Items.Length, "", Items(i))
        End Function
        Friend Overrides Function Parse(s As String) As Object
            Dim i = Array.IndexOf(Items, s)
            Return If(i < 0, Nothing, Data(i))
        End Function
        Friend Overrides Function Editor(sp As FpSpread) As Control
            sp.ComboEditor.Items.Clear() : sp.ComboEditor.Items.AddRange(Items)
            Return sp.ComboEditor
        End Function
    End Class
End Namespace
