' Works out the pixel layout of an entity's cell grid and writes that grid to Excel.
' `CalculateCellSize` first fills the `DrawHeight`/`DrawWidth` lists from each row and column
' setting (fixed, percent or -1 for an equal share of the rest), copies them into
' `TextHeight`/`TextWidth`, and then sets each cell's resize kind for its four edges. `CellSize`,
' `CellTextSize`, `TableSize` and `GetCellTextArea` read those lists and sum them over cell spans.
' `WriteExcel` then walks the grid from an origin point and draws each cell's text and ruled
' lines. The lists must therefore be calculated before any of these readers are used.
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Xml.Serialization
Imports System.Collections.Generic
Imports Care = GrapeCity.Win.Input.Interop
Imports Prj = PRJ_TsutiSakusei
Imports ExcelCreator.Shared.v10.CreatorObjectModel
Imports ExcelCreator.Xls.Creator.v10
Imports ComControl

Partial Public Class Entity

    Partial Public Class EntityCells
        Inherits List(Of CellInfo)

        ''' <summary>
        ''' Returns the text box inside a cell, scaled by `intRatio`. For the `修了証_身体測定の記録` entity
        ''' the box is sized to the measured string so it sits centred. For every other entity it is
        ''' the span's text size less the padding.
        ''' </summary>
        Private Function GetCellTextArea(ByVal g As Graphics, ByVal prmCell As CellInfo, ByVal intRatio As Integer) As Rectangle
            'テキスト描画エリア
            Dim CellRect As Rectangle
            Dim intX As Integer
            Dim intY As Integer
            Dim intW As Integer
            Dim intH As Integer

            ' Measures the string from `GetShintaiSokuteiString` rather than `prmCell.Text`, with
            ' the font size multiplied by `intRatio`, so the width is in the same scaled units as
            ' the cell.
            If Me.Entity.Name = "修了証_身体測定の記録" AndAlso prmCell.ValueInfo IsNot Nothing Then
                '個別テキストフォント
                Dim cellFont As Font
                cellFont = Prj.Entity.CreateFont(prmCell.FontName, prmCell.FontSize * intRatio, prmCell.Bold, prmCell.Italic, prmCell.UnderLine, prmCell.Vertical)

                Dim Sf As New StringFormat()
                Sf.Alignment = StringAlignment.Far
                Sf.LineAlignment = StringAlignment.Center
                Sf.FormatFlags = StringFormatFlags.MeasureTrailingSpaces
                Dim SfSize As SizeF = g.MeasureString(mdlCommon.GetShintaiSokuteiString(prmCell.ValueInfo.Field), cellFont, prmCell.CellRect.Size, Sf)
                Dim intW_Str As Integer = Math.Ceiling(SfSize.Width)
                cellFont.Dispose()
                Sf.Dispose()

                '表示枠の幅に文字列が収まっていれば中央揃えで表示
                If intW_Str < prmCell.CellRect.Width - Me.Entity.Padding.Horizontal Then
                    intX = prmCell.CellRect.X + Math.Ceiling((prmCell.CellRect.Width - Me.Entity.Padding.Horizontal - intW_Str) / 2)
                    intY = prmCell.CellRect.Y + Me.Entity.Padding.Top
                    intW = intW_Str
                    intH = prmCell.CellRect.Height - Me.Entity.Padding.Vertical
                    CellRect = New Rectangle(intX, intY, intW, intH)
                Else
                    ' The string does not fit, so the fallback uses the whole cell less the scaled
                    ' padding, widened and heightened by 2 × `intRatio`.
                    intX = prmCell.CellRect.Location.X + Me.Entity.Padding.Left * intRatio
                    intY = prmCell.CellRect.Location.Y + Me.Entity.Padding.Top * intRatio
                    intW = prmCell.CellRect.Width - Me.Entity.Padding.Horizontal * intRatio + intRatio * 2
                    intH = prmCell.CellRect.Height - Me.Entity.Padding.Vertical * intRatio + intRatio * 2
                    CellRect = New Rectangle(intX, intY, intW, intH)
                End If
            Else
                intX = prmCell.CellRect.Location.X + Me.Entity.Padding.Left * intRatio
                intY = prmCell.CellRect.Location.Y + Me.Entity.Padding.Top * intRatio
                ' The size comes from the `TextWidth`/`TextHeight` lists rather than `CellRect`,
                ' so it covers the full row and column span with hidden rows and columns left out.
                Dim cellTxtSize As Size = CellTextSize(prmCell.Row, prmCell.Col, intRatio)
                ' Padding set on the cell replaces the entity padding for both offset and size,
                ' and no 2 × `intRatio` allowance is added in that case.
                If prmCell.UsePadding Then
                    intX = prmCell.CellRect.X + prmCell.Padding.Left * intRatio
                    intY = prmCell.CellRect.Y + prmCell.Padding.Top * intRatio
                    intW = cellTxtSize.Width - prmCell.Padding.Horizontal * intRatio
                    intH = cellTxtSize.Height - prmCell.Padding.Vertical * intRatio
                Else
                    ' Only the width gets the extra 2 × `intRatio`; the height is reduced by the
                    ' padding alone.
                    intW = cellTxtSize.Width - Me.Entity.Padding.Horizontal * intRatio + intRatio * 2
                    intH = cellTxtSize.Height - Me.Entity.Padding.Vertical * intRatio
                End If
                CellRect = New Rectangle(intX, intY, intW, intH)
            End If

            Return CellRect
        End Function

        '''<summary>エクセルマクロで罫線を描画する</summary>
        '''<param name="prmOrigin">描画開始位置座標</param>
        Public Sub WriteExcel(ByVal clsExcel As ComControl.ComExcel, ByVal prmKeisen As Boolean, ByVal prmKeisenType As TsutiKeisenType, ByVal prmOrigin As Point)
            ' Draws nothing when the grid is hidden. Otherwise X restarts at `prmOrigin.X` on
            ' every row, and Y advances only past visible rows.
            If IsVisible() = False Then Exit Sub
            Dim intCol, intRow As Integer

            Dim intDrawX, intDrawY As Integer

            Dim blnSoutai As Boolean

            Dim rectDrawCell, rectDrawTextCell As Rectangle

            intDrawY = prmOrigin.Y
            For intRow = 0 To _Rows - 1
                intDrawX = prmOrigin.X
                For intCol = 0 To _Cols - 1
                    ' A hidden cell still moves X on by its column width when the column itself is
                    ' visible, so the cells after it keep their positions.
                    If Not CellIsVisible(intRow, intCol) Then
                        If ColVisible(intCol) Then intDrawX += DrawWidth.Item(intCol)
                        Continue For
                    End If
                    Dim inf As CellInfo = Item(intRow, intCol)

                    ' `blnSoutai` follows `Entity.Wrap` only for vertical text; horizontal text
                    ' always passes True.
                    blnSoutai = Me.Entity.Wrap
                    If inf.Vertical = False Then
                        blnSoutai = True
                    End If

                    ' `CellRect` is computed at ratio 1 and stored on the cell, so it is what the
                    ' ruled-line calls below receive.
                    inf.CellRect = New Rectangle(New Point(intDrawX, intDrawY), CellSize(intRow, intCol, 1))

                    '20090622 描画サイズが0なら描画しない
                    If inf.Merged = False AndAlso inf.CellRect.Width > 0 AndAlso inf.CellRect.Height > 0 Then
                        '結合でない、或いは先頭のセルなら描画する
                        If inf.Overrapped = False Then
                            ' With a `SubCell`, the main text takes the left half and the sub-cell
                            ' text the right half. Assigning `Width / 2` (a Double) to an Integer
                            ' rounds, so an odd width of 101 gives 50.
                            If inf.SubCell Is Nothing Then
                                rectDrawCell = inf.CellRect
                                rectDrawTextCell = inf.CellRect
                            Else
                                rectDrawCell = New Rectangle(inf.CellRect.Left, inf.CellRect.Top, inf.CellRect.Width / 2, inf.CellRect.Height)
                                rectDrawTextCell = New Rectangle((inf.CellRect.Left + inf.CellRect.Width / 2), inf.CellRect.Top, inf.CellRect.Width / 2, inf.CellRect.Height)
                            End If

                            ' A bitmap of the cell's size serves only to get a `Graphics` for
                            ' measuring the string. Nothing is drawn into it.
                            If Me.Entity.Name = "修了証_身体測定の記録" AndAlso inf.ValueInfo IsNot Nothing Then
                                Using bmp As New Bitmap(rectDrawCell.Width, rectDrawCell.Height)
                                    Using gra As Graphics = Graphics.FromImage(bmp)
                                        '個別テキストフォント
                                        Dim cellFont As Font
                                        cellFont = Prj.Entity.CreateFont(inf.FontName, inf.FontSize, inf.Bold, inf.Italic, inf.UnderLine, inf.Vertical)

                                        Dim Sf As New StringFormat()
                                        Sf.Alignment = StringAlignment.Far
                                        Sf.LineAlignment = StringAlignment.Center
                                        Sf.FormatFlags = StringFormatFlags.MeasureTrailingSpaces
                                        Dim SfSize As SizeF = gra.MeasureString(mdlCommon.GetShintaiSokuteiString(inf.ValueInfo.Field), cellFont, inf.CellRect.Size, Sf)
                                        Dim intW_Str As Integer = Math.Ceiling(SfSize.Width)
                                        cellFont.Dispose()
                                        Sf.Dispose()

                                        ' The width is cut to end at the right edge of the centred
                                        ' string. For example, a width of 100, padding of 10 and a
                                        ' string width of 40 give 40 + 25 = 65; the right-aligned
                                        ' format then places the text there.
                                        rectDrawCell.Width = intW_Str + (rectDrawCell.Width - Me.Entity.Padding.Horizontal - intW_Str) / 2
                                    End Using
                                End Using
                                ' This special case always passes False for `blnSoutai`, whatever
                                ' `Wrap` and `Vertical` are.
                                blnSoutai = False
                            End If

                            ' The flag is set for the `評価` field of `学習のようす` and of `学校生活のようす`,
                            ' and for `予備項目` with `RenNo` from 1 to 10. `AndAlso` binds tighter
                            ' than `OrElse`, so each pair is tested as a unit.
                            Dim blnKariTextSize As Boolean = False
                            If Not inf.ValueInfo Is Nothing Then
                                If (inf.ValueInfo.Name = "学習のようす" AndAlso inf.ValueInfo.Field = "評価") _
                                    OrElse inf.ValueInfo.Name = "学校生活のようす" AndAlso inf.ValueInfo.Field = "評価" _
                                    OrElse inf.ValueInfo.Name = "予備項目" AndAlso (inf.ValueInfo.RenNo >= 1 AndAlso inf.ValueInfo.RenNo <= 10) Then
                                    blnKariTextSize = True
                                End If
                            End If
                            Try
                                Prj.Entity.ExcelDrawString(clsExcel _
                                                         , Me.Entity.EntityPage.Nen _
                                                         , inf.Text _
                                                         , Me.Entity.BasicEntity _
                                                         , blnSoutai _
                                                         , inf.ValueInfo _
                                                         , rectDrawCell _
                                                         , inf.FontName _
                                                         , inf.FontSize _
                                                         , blnKariTextSize _
                                                         , inf.Bold _
                                                         , inf.Italic _
                                                         , inf.UnderLine _
                                                         , inf.Alignment _
                                                         , inf.HKintoWarituke _
                                                         , inf.VKintoWarituke _
                                                         , inf.Vertical _
                                                         , inf _
                                                         , False _
                                                         )
                            Catch ex As Exception
                                Throw
                            End Try
                            ' The sub-cell text is always sent with `blnSoutai` False and the size
                            ' flag True, using the right-half rectangle and the parent's
                            ' `ValueInfo`.
                            If Not inf.SubCell Is Nothing AndAlso inf.Overrapped = False Then
                                Prj.Entity.ExcelDrawString(clsExcel _
                                                         , Me.Entity.EntityPage.Nen _
                                                         , inf.SubCell.Text _
                                                         , Me.Entity.BasicEntity _
                                                         , False _
                                                         , inf.ValueInfo _
                                                         , rectDrawTextCell _
                                                         , inf.SubCell.FontName _
                                                         , inf.SubCell.FontSize _
                                                         , True _
                                                         , inf.SubCell.Bold _
                                                         , inf.SubCell.Italic _
                                                         , inf.SubCell.UnderLine _
                                                         , inf.SubCell.Alignment _
                                                         , inf.SubCell.HKintoWarituke _
                                                         , inf.SubCell.VKintoWarituke _
                                                         , inf.SubCell.Vertical _
                                                         , inf.SubCell _
                                                         , False _
                                                         )
                            End If
                        End If

                        ' Ruled lines are drawn for overlapped cells as well, because this check
                        ' sits outside the `Overrapped` test.
                        If UseCellKeisen Then
                            If inf.Keisen Then
                                Dim [type] As TsutiKeisenType = GetKeisenType(intRow, intCol)
                                Prj.Entity.ExcelDrawKeisen(clsExcel, inf.CellRect, [type])
                            End If
                        Else
                            ' Without per-cell line settings, one line type from the caller is
                            ' applied to every drawn cell, and only when `prmKeisen` is set.
                            If prmKeisen Then
                                Prj.Entity.ExcelDrawKeisen(clsExcel, inf.CellRect, prmKeisenType)
                            End If
                        End If
                    End If
                    If ColVisible(intCol) Then intDrawX += DrawWidth.Item(intCol)
                Next
                ' Hidden rows take no vertical space, matching the way `CellSize` skips them.
                If Me.Item(intRow) Then
                    intDrawY += DrawHeight.Item(intRow)
                End If
            Next
        End Sub

        Public Sub SetColInfo(ByVal intCol As Integer, ByVal intWidth As Integer, ByVal intColType As EnumColType)
            ColWidth(intCol) = intWidth
            ColType(intCol) = intColType
        End Sub

        ''' <summary>
        ''' Sets how each of the cell's four edges may be resized, based on the nearest visible
        ''' neighbour row or column with a non-zero size. It reads `DrawHeight`/`DrawWidth`, so it
        ''' must run after those are filled.
        ''' </summary>
        Private Sub SetFrameType(ByVal intRow As Integer, ByVal intCol As Integer)
            '上の結合されていない枠調査
            Dim intParent As Integer = -1
            ' Searches upward for the closest visible row of non-zero height; -1 means the cell
            ' touches the top of the grid.
            For intChild1 As Integer = intRow - 1 To 0 Step -1
                If Me.Item(intChild1) AndAlso Me.DrawHeight(intChild1) <> 0 Then
                    intParent = intChild1
                    Exit For
                End If
            Next

            '下の結合されていない枠調査
            Dim intParent2 As Integer = -1
            ' The downward search starts after the cell's row span, so rows covered by the span
            ' are not taken as neighbours.
            For intChild1 As Integer = intRow + Me.Item(intRow, intCol).RowSpan To Me.Rows - 1
                If Me.Item(intChild1) AndAlso Me.DrawHeight(intChild1) <> 0 Then
                    intParent2 = intChild1
                    Exit For
                End If
            Next

            Dim intParent3 As Integer = -1
            ' The left search mirrors the upward one; the right search below starts after the
            ' column span.
            For intChild1 As Integer = intCol - 1 To 0 Step -1
                If Me.ColVisible(intChild1) AndAlso Me.DrawWidth(intChild1) <> 0 Then
                    intParent3 = intChild1
                    Exit For
                End If
            Next
            Dim intParent4 As Integer = -1
            For intChild1 As Integer = intCol + Me.Item(intRow, intCol).ColSpan To Me.Cols - 1
                If Me.ColVisible(intChild1) AndAlso Me.DrawWidth(intChild1) <> 0 Then
                    intParent4 = intChild1
                    Exit For
                End If
            Next

            Dim inf As CellInfo = Me.Item(intRow, intCol)

            ' An edge with no neighbour is marked as outer frame. Otherwise it is resizable when
            ' either the neighbour's facing side or the cell's own side allows it.
            If intParent = -1 Then
                inf.AllowResizeTop = CellInfo.枠線種別.外周
            Else
                Dim inf1 As ResizeInfo = Me.RowResize.Item(intParent)
                Dim inf2 As ResizeInfo = Me.RowResize.Item(intRow)
                If inf1.Bottom OrElse inf2.Top Then
                    inf.AllowResizeTop = CellInfo.枠線種別.リサイズ可能
                Else
                    inf.AllowResizeTop = CellInfo.枠線種別.リサイズ不可
                End If
            End If

            If intParent4 = -1 Then
                inf.AllowResizeRight = CellInfo.枠線種別.外周
            Else
                Dim inf1 As ResizeInfo = Me.ColResize.Item(intParent4)
                Dim inf2 As ResizeInfo = Me.ColResize.Item(intCol)
                If inf1.Left OrElse inf2.Right Then
                    inf.AllowResizeRight = CellInfo.枠線種別.リサイズ可能
                Else
                    inf.AllowResizeRight = CellInfo.枠線種別.リサイズ不可
                End If
            End If

            ' The bottom edge uses the `RowResize` entry of the cell's first row, not the last row
            ' of its span.
            If intParent2 = -1 Then
                inf.AllowResizeBottom = CellInfo.枠線種別.外周
            Else
                Dim inf1 As ResizeInfo = Me.RowResize.Item(intParent2)
                Dim inf2 As ResizeInfo = Me.RowResize.Item(intRow)
                If inf1.Top OrElse inf2.Bottom Then
                    inf.AllowResizeBottom = CellInfo.枠線種別.リサイズ可能
                Else
                    inf.AllowResizeBottom = CellInfo.枠線種別.リサイズ不可
                End If
            End If

            If intParent3 = -1 Then
                inf.AllowResizeLeft = CellInfo.枠線種別.外周
            Else
                Dim inf1 As ResizeInfo = Me.ColResize.Item(intParent3)
                Dim inf2 As ResizeInfo = Me.ColResize.Item(intCol)
                If inf1.Right OrElse inf2.Left Then
                    inf.AllowResizeLeft = CellInfo.枠線種別.リサイズ可能
                Else
                    inf.AllowResizeLeft = CellInfo.枠線種別.リサイズ不可
                End If
            End If
        End Sub

        ''' <summary>
        ''' Sums the visible row heights and column widths. It returns 0×0 when the lists have not
        ''' been filled.
        ''' </summary>
        Public Function TableSize(ByVal prmFlag As Boolean) As Size
            Dim Width As Integer = 0
            Dim Height As Integer = 0


            If Me.DrawHeight.Count = 0 OrElse Me.DrawWidth.Count = 0 Then
                Return New Size(0, 0)
            End If

            For I As Integer = 0 To _Rows - 1
                If Item(I) Then
                    Height += Me.DrawHeight.Item(I)
                End If
            Next
            For I As Integer = 0 To _Cols - 1
                ' With `prmFlag` set, percent-type columns count even when hidden.
                If Me.ColVisible(I) = True OrElse (prmFlag AndAlso Me.ColType(I) = EnumColType.パーセント) Then
                    Width += Me.DrawWidth.Item(I)
                End If
            Next

            Return New Size(Width, Height)
        End Function

        ''' <summary>
        ''' Adds the draw sizes over the cell's span, times `intRatio`. Spans running past the grid
        ''' are cut at its edge and hidden rows or columns add nothing. For example, `RowSpan` 3 at
        ''' row 1 with row 2 hidden gives `DrawHeight(1)` + `DrawHeight(3)`.
        ''' </summary>
        Public Function CellSize(ByVal intRow As Integer, ByVal intCol As Integer, ByVal intRatio As Integer) As Size
            Dim inf As CellInfo = Me.Item(intRow, intCol)
            Dim intHeight As Integer = 0
            Dim intWidth As Integer = 0

            For i As Integer = intRow To intRow + inf.RowSpan - 1
                If i < _Rows Then
                    If Me.Item(i) Then
                        intHeight += Me.DrawHeight.Item(i) * intRatio
                    End If
                End If
            Next
            For i As Integer = intCol To intCol + inf.ColSpan - 1
                If i < _Cols Then
                    If Me.ColVisible(i) Then
                        intWidth += Me.DrawWidth.Item(i) * intRatio
                    End If
                End If
            Next

            Return New Size(intWidth, intHeight)
        End Function

        ''' <summary>
        ''' Same sum as `CellSize`, but over the `TextHeight`/`TextWidth` lists, which
        ''' `CalculateCellSize` fills as copies of the draw sizes.
        ''' </summary>
        Public Function CellTextSize(ByVal intRow As Integer, ByVal intCol As Integer, ByVal intRatio As Integer) As Size
            Dim inf As CellInfo = Me.Item(intRow, intCol)
            Dim intHeight As Integer = 0
            Dim intWidth As Integer = 0

            For i As Integer = intRow To intRow + inf.RowSpan - 1
                If i < _Rows Then
                    If Me.Item(i) Then
                        intHeight += Me.TextHeight.Item(i) * intRatio
                    End If
                End If
            Next
            For i As Integer = intCol To intCol + inf.ColSpan - 1
                If i < _Cols Then
                    If Me.ColVisible(i) Then
                        intWidth += Me.TextWidth.Item(i) * intRatio
                    End If
                End If
            Next

            Return New Size(intWidth, intHeight)
        End Function

        ''' <summary>
        ''' Returns the first visible column whose user data matches, or -1 if there is none. Hidden
        ''' columns are never returned.
        ''' </summary>
        Public Function FindColByUserData(ByVal intValue As Integer) As Integer
            For i As Integer = 0 To _Cols - 1
                If Me.ColVisible(i) AndAlso Me.ColUserData(i) = intValue Then Return i
            Next

            Return -1
        End Function

        Public Sub CalculateCellSize(ByVal prmSize As Size)
            Me._Size = prmSize
            CalculateCellSize()
        End Sub

        '''<summary>行高・列幅から描画サイズを求める(-1の行列は残りを等分)。各セルの枠種別も設定する</summary>
        Public Sub CalculateCellSize()
            ' The percent routines add one entry per row and column, so the lists must be cleared
            ' first or the entries would pile up after each call.
            DrawHeight.Clear() : DrawWidth.Clear() : TextHeight.Clear() : TextWidth.Clear()
            ' Percent rows and columns are resolved before the -1 entries, so `SetRestSize`
            ' subtracts their computed sizes when it works out what is left.
            SetPercentTypeHeight()
            SetPercentTypeWidth()
            SetRestSize(DrawHeight, _Size.Height, True)
            SetRestSize(DrawWidth, _Size.Width, False)
            ' The text sizes start as exact copies of the final draw sizes.
            TextHeight.AddRange(DrawHeight)
            TextWidth.AddRange(DrawWidth)
            ' Resize kinds are set last because `SetFrameType` checks the final sizes for zero.
            For intRow As Integer = 0 To _Rows - 1
                For intCol As Integer = 0 To _Cols - 1
                    SetFrameType(intRow, intCol)
                Next
            Next
            Calculated = True
        End Sub

        ''' <summary>
        ''' Gives each visible -1 entry an equal share of what the other visible entries leave of
        ''' `intTotal`, with the last one taking the remainder. For example, a total of 100 over 30,
        ''' -1, -1, -1 leaves 70, shared as 23, 23, 24.
        ''' </summary>
        Private Sub SetRestSize(ByVal lst As List(Of Integer), ByVal intTotal As Integer, ByVal blnRow As Boolean)
            Dim intCount As Integer = 0
            For i As Integer = 0 To lst.Count - 1
                If Not If(blnRow, Me(i), ColVisible(i)) Then Continue For
                ' Only visible entries count toward the -1 total and the amount subtracted.
                If lst(i) = -1 Then intCount += 1 Else intTotal -= lst(i)
            Next
            For i As Integer = 0 To lst.Count - 1
                If lst(i) <> -1 Then Continue For
                If If(blnRow, Me(i), ColVisible(i)) AndAlso intCount > 0 Then
                    ' Integer division rounds down, and a negative remainder is clamped to 0, so
                    ' an overfull grid gives zero-sized rows or columns.
                    lst(i) = Math.Max(0, intTotal \ intCount)
                    intTotal -= lst(i)
                    intCount -= 1
                Else
                    ' Hidden -1 entries get 0.
                    lst(i) = 0
                End If
            Next
        End Sub

        '''<summary>行の表示/非表示(RowVisibleと同じ)</summary>
        Public Property Visible(ByVal intRow As Integer) As Boolean
            Get
                Return Me(intRow)
            End Get
            Set(value As Boolean)
                Me(intRow) = value
            End Set
        End Property

        '''<summary>行の表示/非表示</summary>
        Public ReadOnly Property Item(ByVal intRow As Integer) As Boolean
            Get
                Return Me(intRow)
            End Get
        End Property

        '''<summary>指定した行列番号のセル</summary>
        Default Public ReadOnly Property RowVisible(ByVal intRow As Integer, ByVal intCol As Integer) As CellInfo
            Get
                Return Item(intRow, intCol)
            End Get
        End Property

        '''<summary>パーセントタイプの行幅の再計算</summary>
        Private Sub SetPercentTypeHeight()
            Dim Sum_Height_NonPercent As Integer = 0
            Dim Sum_Height_Percent As Integer = 0

            Dim [Rem] As Integer = 0
            Dim Wari As Integer = 0
            Dim PercentCount As Integer = 0

            ' Every row gets an entry, hidden or not, so indexes stay aligned with the row
            ' numbers. The sum covers only visible fixed rows that are not -1.
            For I As Integer = 0 To _Rows - 1
                '20090608 Addになおしたので非表示セルの場合0入れる
                Me.DrawHeight.Add(Me.RowHeight(I))
                If Me.Item(I) Then
                    '固定幅のみ計算
                    If Me.RowType.Item(I) = EnumColType.固定幅 AndAlso Me.RowHeight.Item(I) <> -1 Then
                        Sum_Height_NonPercent += Me.RowHeight.Item(I)
                    End If
                End If
            Next
            ' From here `Sum_Height_NonPercent` holds the height left over after the fixed rows.
            Sum_Height_NonPercent = _Size.Height - Sum_Height_NonPercent

            ' Hidden redistributing rows give their percentage to a shared pool; visible ones and
            ' every plain percent row count as sharers.
            For I As Integer = 0 To _Rows - 1
                If Me.RowType.Item(I) = EnumColType.パーセント_非表示振り分け Then
                    If Me.Item(I) = False Then
                        Sum_Height_Percent += Me.RowHeight.Item(I)
                    Else
                        PercentCount += 1
                    End If
                ElseIf Me.RowType.Item(I) = EnumColType.パーセント Then
                    PercentCount += 1
                End If
            Next

            ' With no percent rows, `DrawHeight` keeps the raw `RowHeight` values.
            If PercentCount = 0 Then Exit Sub

            ' The pool is split evenly, and the first `Wari` visible redistributing rows get one
            ' point more. For example, a pool of 7 over 3 rows gives 2 each with 1 left over.
            [Rem] = Math.Floor(Sum_Height_Percent / PercentCount)
            Wari = Sum_Height_Percent - ([Rem] * PercentCount)

            ' Each row gets (own % + share) of the leftover height. For example, with 200 left, a
            ' hidden 20% row, a visible 30% redistributing row and a 40% percent row, the share is
            ' 10, so the rows get 80 and 100.
            For I As Integer = 0 To _Rows - 1
                If Me.RowType.Item(I) = EnumColType.パーセント_非表示振り分け AndAlso Me.Item(I) = True Then
                    If Wari > 0 Then
                        Me.DrawHeight.Item(I) = Sum_Height_NonPercent * (Me.RowHeight.Item(I) + [Rem] + 1) / 100
                        Wari = Wari - 1
                    Else
                        Me.DrawHeight.Item(I) = Sum_Height_NonPercent * (Me.RowHeight.Item(I) + [Rem]) / 100
                    End If
                ElseIf Me.RowType.Item(I) = EnumColType.パーセント Then
                    ' Plain percent rows also receive the share, but never the extra point.
                    Me.DrawHeight.Item(I) = Sum_Height_NonPercent * (Me.RowHeight.Item(I) + [Rem]) / 100
                End If
            Next
        End Sub

        '''<summary>パーセントタイプの列幅の再計算</summary>
        Private Function SetPercentTypeWidth() As Integer
            ' Works like `SetPercentTypeHeight`, with two differences. Redistributing columns
            ' divide by their own visible total instead of 100, and a final pass hands any
            ' leftover pixels to the percent columns. It returns the number of percent columns.
            Dim Sum_Width_NonPercent As Integer = 0
            Dim Sum_Width_NonPercentOrAutoHide As Integer = 0
            Dim Sum_Width_Percent As Integer = 0

            Dim [Rem] As Integer = 0
            Dim Wari As Integer = 0
            Dim PercentCount As Integer = 0

            For i As Integer = 0 To _Cols - 1
                '20090612 Visible=Falseの場合格納されていないので格納しておく
                Me.DrawWidth.Add(Me.ColWidth(i))
                If Me.ColVisible(i) AndAlso Me.ColType.Item(i) = EnumColType.固定幅 AndAlso Me.ColWidth.Item(i) <> -1 Then
                    Sum_Width_NonPercent += Me.ColWidth.Item(i)
                End If
            Next
            ' From here `Sum_Width_NonPercent` holds the width left over after the fixed visible
            ' columns.
            Sum_Width_NonPercent = _Size.Width - Sum_Width_NonPercent

            ' `Sum_Width_NonPercentOrAutoHide` totals the visible redistributing columns and is
            ' their divisor below. Hidden ones feed `Sum_Width_Percent`.
            For i As Integer = 0 To _Cols - 1
                If Me.ColType.Item(i) = EnumColType.パーセント_非表示振り分け Then
                    If Me.ColVisible(i) Then
                        PercentCount += 1
                        Sum_Width_NonPercentOrAutoHide += Me.ColWidth.Item(i)
                    Else
                        Sum_Width_Percent += Me.ColWidth.Item(i)
                    End If
                ElseIf Me.ColType.Item(i) = EnumColType.パーセント Then
                    PercentCount += 1
                End If
            Next

            ' With no percent columns, `DrawWidth` keeps the raw `ColWidth` values.
            If PercentCount = 0 Then Return 0

            [Rem] = Math.Floor(Sum_Width_Percent / PercentCount)
            Wari = Sum_Width_Percent - ([Rem] * PercentCount)

            Dim intPercentTotal As Integer = 0
            ' When the visible redistributing columns already total 100 or more, they get no share
            ' of the hidden columns.
            If Sum_Width_NonPercentOrAutoHide >= 100 Then
                'ぱーせんと指定合計が100以上なら，他の分が表示幅0でも表示しなくてよし
                [Rem] = 0
                Wari = 0
            End If
            ' Assigning the Double result to an Integer rounds, so the column sizes may not add up
            ' to the leftover width.
            For I As Integer = 0 To _Cols - 1
                If Me.ColType(I) = EnumColType.パーセント_非表示振り分け AndAlso Me.ColVisible(I) Then
                    If Wari > 0 Then
                        Me.DrawWidth.Item(I) = Sum_Width_NonPercent * (Me.ColWidth.Item(I) + [Rem] + 1) / Sum_Width_NonPercentOrAutoHide
                        Wari = Wari - 1
                    Else
                        Me.DrawWidth.Item(I) = Sum_Width_NonPercent * (Me.ColWidth.Item(I) + [Rem]) / Sum_Width_NonPercentOrAutoHide
                    End If
                    intPercentTotal += Me.DrawWidth.Item(I)
                ElseIf Me.ColType.Item(I) = EnumColType.パーセント Then
                    ' Plain percent columns use their own percentage of the leftover width, with
                    ' no share added.
                    Me.DrawWidth.Item(I) = Sum_Width_NonPercent * Me.ColWidth.Item(I) / 100
                    intPercentTotal += Me.DrawWidth.Item(I)
                End If
            Next

            '20090723 誤差修復
            Dim intRem As Integer = Math.Floor((Sum_Width_NonPercent - intPercentTotal) / PercentCount)
            ' Whatever remains of the leftover width, which can be negative, is split evenly
            ' across the percent columns. The percent columns then fill the leftover width
            ' exactly, even when their percentages do not add up to 100.
            Dim intWari As Integer = Sum_Width_NonPercent - intPercentTotal - (intRem * PercentCount)

            ' The pass runs from the last column back, so the extra single pixels go to the
            ' rightmost columns. For example, 301 split between two 50% columns gives 150 each,
            ' and the last column becomes 151.
            For I As Integer = _Cols - 1 To 0 Step -1
                If Me.ColType.Item(I) = EnumColType.パーセント_非表示振り分け AndAlso Me.ColVisible(I) Then
                    Me.DrawWidth(I) += intRem
                    If intWari > 0 Then
                        Me.DrawWidth(I) += 1
                        intWari -= 1
                    End If
                ElseIf Me.ColType.Item(I) = EnumColType.パーセント Then
                    Me.DrawWidth(I) += intRem
                    If intWari > 0 Then
                        Me.DrawWidth(I) += 1
                        intWari -= 1
                    End If
                End If
            Next

            ' `CalculateCellSize` does not use this count.
            Return PercentCount
        End Function

    End Class

End Class
