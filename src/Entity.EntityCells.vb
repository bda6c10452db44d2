' Works out and limits resize amounts for a grid of cells that is held as a list of CellInfo. Each
' counted row or column is kept at a minimum of 8. FrameResizeHosei clamps a drag of the outer
' edges against the whole table size, and LeftTopResize spreads an accepted change over the
' leading rows and columns. For a single cell edge, GetMousePosition returns the first position a
' visible cell reports for a point, GetResizeLine builds the guide line and snaps Delta, and
' ResizeValueHosei clamps Delta against the neighbouring row or column; both of these rewrite
' Delta on the MousePosition they receive. CellMergeRow sets RowSpan from runs of equal SubjectCd,
' and CellIsVisible, used by the hit test and the guide line, judges a cell by every row and
' column it spans.
Partial Public Class Entity
    Partial Public Class EntityCells
        Inherits System.Collections.Generic.List(Of Entity.CellInfo)

        ''' <summary>
        ''' Clamps a frame drag of prmValue so the table height or width from TableSize(False) stays
        ''' at least 8 for each counted row or column; an acceptable value, or any other position,
        ''' is returned unchanged.
        ''' </summary>
        Public Function FrameResizeHosei(ByVal prmPosition As MousePosition.マウス位置, ByVal prmValue As Integer) As Integer

            Dim size As Size = Me.TableSize(False)

            Select Case CInt(prmPosition)

                Case MousePosition.マウス位置.上辺, MousePosition.マウス位置.下辺

                    ' Counts rows for which Me(i) is true and RowHeight is positive, forced to at
                    ' least 1 so the floor is never 0.
                    Dim intOffset As Integer = 0
                    For i As Integer = 0 To Me.Rows - 1

                        If Me(i) AndAlso Me.RowHeight(i) > 0 Then
                            intOffset = intOffset + 1
                        End If
                    Next
                    If intOffset = 0 Then intOffset = 1

                    Dim res As Integer
                    ' A positive value on the top edge shrinks the table. Example: height 50,
                    ' three counted rows (floor 24), value 40 gives 10 < 24, so 26 is returned,
                    ' leaving exactly 24.
                    If prmPosition = MousePosition.マウス位置.上辺 Then
                        res = size.Height - prmValue
                        If res < 8 * intOffset Then
                            Return size.Height - 8 * intOffset
                        End If
                    Else
                        ' On the bottom edge a negative value shrinks the table; the returned
                        ' amount lands exactly on the floor, e.g. height 50 and floor 24 return
                        ' -26.
                        res = size.Height + prmValue
                        If res < 8 * intOffset Then
                            Return 8 * intOffset - size.Height
                        End If
                    End If

                Case MousePosition.マウス位置.左辺, MousePosition.マウス位置.右辺

                    ' Same count and clamp for columns, using ColVisible, ColWidth and the table
                    ' width.
                    Dim intOffset As Integer = 0
                    For i As Integer = 0 To Me.Cols - 1
                        If Me.ColVisible(i) AndAlso Me.ColWidth(i) > 0 Then
                            intOffset = intOffset + 1
                        End If
                    Next
                    If intOffset = 0 Then intOffset = 1

                    Dim res As Integer
                    If prmPosition = MousePosition.マウス位置.左辺 Then
                        res = size.Width - prmValue
                        If res < 8 * intOffset Then
                            Return size.Width - 8 * intOffset
                        End If
                    Else
                        res = size.Width + prmValue
                        If res < 8 * intOffset Then
                            Return 8 * intOffset - size.Width
                        End If
                    End If
            End Select
            ' Reached when no clamp was needed, and for positions other than the four frame edges.
            Return prmValue
        End Function

        ''' <summary>
        ''' Applies height change intH and width change intW to the first eligible rows and columns;
        ''' each row with Me(i) true and a positive RowHeight takes what it can without going below
        ''' 8, and the remainder carries on to the next one.
        ''' </summary>
        Public Sub LeftTopResize(ByVal intH As Integer, ByVal intW As Integer)

            For i As Integer = 0 To Me.Rows - 1
                If Me(i) AndAlso Me.RowHeight(i) > 0 Then

                    ' Example: heights 20 and 30 with intH -15: row 0 would become 5, so it is set
                    ' to 8 and intH becomes -15 + 12 = -3; row 1 then becomes 27. Any growth goes
                    ' entirely to the first eligible row.
                    If Me.RowHeight(i) + intH < 8 Then
                        intH = intH + (Me.RowHeight(i) - 8)
                        Me.RowHeight(i) = 8
                    Else
                        Me.RowHeight(i) += intH
                        intH = 0
                    End If
                End If
                ' Stops once the change is used up, immediately if it starts at 0; a remainder
                ' still left after the last row is dropped.
                If intH = 0 Then Exit For
            Next
            ' Columns are handled the same way with ColVisible and ColWidth.
            For i As Integer = 0 To Me.Cols - 1
                If Me.ColVisible(i) AndAlso Me.ColWidth(i) > 0 Then

                    If Me.ColWidth(i) + intW < 8 Then
                        intW = intW + (Me.ColWidth(i) - 8)
                        Me.ColWidth(i) = 8
                    Else
                        Me.ColWidth(i) += intW
                        intW = 0
                    End If
                End If
                If intW = 0 Then Exit For
            Next
        End Sub

        ''' <summary>
        ''' セルを行方向に結合
        ''' </summary>
        Public Sub CellMergeRow(ByVal intKeyCol As Integer, ByVal lstCol() As Integer)

            ' Walks rows top to bottom, tracking the run's top row, its length and the SubjectCd
            ' of the key column. When the code changes, the finished run's length is written as
            ' RowSpan into the top-row cell of each column in lstCol.
            Dim intTopRow As Integer = -1
            Dim intRowSpan As Integer
            Dim intCode As Integer = -1
            intRowSpan = 1

            For intRow As Integer = 0 To Me._Rows - 1

                Dim InfoKey As Entity.CellInfo = Me.Item(intRow, intKeyCol)

                ' Rows whose key cell has no ValueInfo are skipped; they neither end the current
                ' run nor add to its span.
                If InfoKey.ValueInfo Is Nothing Then
                    Continue For

                ElseIf InfoKey.ValueInfo.SubjectCd <> intCode Then
                    '教科が違えば

                    '繰り込み発生

                    If intTopRow <> -1 AndAlso intRowSpan > 1 Then
                        ' Only runs of two or more rows get a RowSpan written; single rows keep
                        ' whatever RowSpan they already had.
                        For Each id As Integer In lstCol
                            Me.Item(intTopRow, id).RowSpan = intRowSpan
                        Next
                    End If
                    ' Opens a new run here; intCode starts at -1, so the first row with a value
                    ' normally opens the first run.
                    intTopRow = intRow
                    intRowSpan = 1
                    intCode = InfoKey.ValueInfo.SubjectCd

                Else
                    intRowSpan += 1
                End If
            Next
            ' Flushes the last run, which the loop itself never closes. Example: SubjectCd 5,5,5,7
            ' gives RowSpan 3 on row 0 and nothing on row 3.
            If intTopRow <> -1 AndAlso intRowSpan > 1 Then
                For Each id As Integer In lstCol
                    Me.Item(intTopRow, id).RowSpan = intRowSpan
                Next
            End If

        End Sub

        ''' <summary>
        ''' 指定セルの上の行が非表示である場合、FALSEを返す
        ''' 非表示の行の先頭セルではなく下の行のセルから呼び出されても対応可能
        ''' </summary>
        Public Function CellIsVisible(ByVal intRow As Integer, ByVal intCol As Integer) As Boolean

            ' The cell is visible if at least one row it spans has Me(r) true and a positive
            ' DrawHeight, and at least one column it spans has ColVisible true and a positive
            ' DrawWidth.
            Dim info As Entity.CellInfo = Me.Item(intRow, intCol)

            Dim blnIsVisible As Boolean = False
            '非表示行を調査
            For r As Integer = intRow To (intRow + info.RowSpan) - 1
                If Me(r) AndAlso Me.DrawHeight(r) > 0 Then
                    blnIsVisible = True
                    Exit For
                End If
            Next
            If blnIsVisible = False Then Return False
            ' Reset so the column test starts fresh.
            blnIsVisible = False

            'すべての縦列幅が０であれば FALSE を返す
            For c As Integer = intCol To intCol + info.ColSpan - 1
                ' And, unlike AndAlso, evaluates DrawWidth even for columns that are not visible.
                If Me.ColVisible(c) And Me.DrawWidth(c) > 0 Then
                    blnIsVisible = True
                    Exit For
                End If
            Next
            If blnIsVisible = False Then Return False

            Return True
        End Function

        ''' <summary>
        ''' Row-major hit test: passes each visible cell the row's RowHeight and the column's
        ''' ColWidth and returns the first non-Nothing result, or Nothing when no cell claims the
        ''' point.
        ''' </summary>
        Public Function GetMousePosition(ByVal p As Point) As Entity.MousePosition

            For i As Integer = 0 To Me.Rows - 1
                For c As Integer = 0 To Me.Cols - 1

                    If CellIsVisible(i, c) = False Then Continue For

                    Dim info As Entity.CellInfo = Me.Item(i, c)
                    Dim mp As Entity.MousePosition = info.GetMousePosition(p, Me.RowHeight(i), Me.ColWidth(c))
                    If mp Is Nothing = False Then Return mp
                Next
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Builds a two-point guide line for dragging a cell edge and, as a side effect, replaces
        ''' prmPosition.Delta with the offset actually reached after snapping.
        ''' </summary>
        Public Function GetResizeLine(ByVal prmPosition As Entity.MousePosition) As Point()


            Dim prmInfo As Entity.CellInfo = Me.Item(prmPosition.Row, prmPosition.Col)

            If prmPosition.Position = MousePosition.マウス位置.セル上辺 OrElse prmPosition.Position = MousePosition.マウス位置.セル下辺 Then

                ' Sentinels so the first visible cell sets both bounds; if no cell in the row is
                ' visible, they are returned as they are.
                Dim intLeft As Integer = 9999999
                Dim intRight As Integer = -9999999

                For c As Integer = 0 To Me.Cols - 1

                    If CellIsVisible(prmPosition.Row, c) Then
                        ' The line spans the combined CellRect extent of all visible cells in the
                        ' dragged cell's row.
                        intLeft = Math.Min(Me.Item(prmPosition.Row, c).CellRect.Left, intLeft)
                        intRight = Math.Max(Me.Item(prmPosition.Row, c).CellRect.Right, intRight)
                    End If
                Next

                Dim intTo As Integer = 0
                Dim intY As Integer = 0

                If prmPosition.Position = MousePosition.マウス位置.セル上辺 Then
                    intTo = prmInfo.CellRect.Top
                Else
                    intTo = prmInfo.CellRect.Bottom
                End If

                ' The proposed edge (cell edge plus Delta) goes through SelectedInfo.Hosei, and
                ' Delta is recomputed from the result so it matches the drawn line. Example:
                ' bottom 100 and Delta 7, with Hosei returning 105, leave Delta at 5.
                intY = TsutiPreviewPanel.SelectedInfo.Hosei(intTo + prmPosition.Delta)

                prmPosition.Delta = intY - intTo

                Return {New Point(intLeft, intY), New Point(intRight, intY)}
            Else

                ' Any position other than top or bottom is treated as a left or right edge: a
                ' vertical line over the visible cells of the column.
                Dim intTop As Integer = 9999999
                Dim intBottom As Integer = -9999999

                For r As Integer = 0 To Me.Rows - 1
                    If CellIsVisible(r, prmPosition.Col) Then
                        intTop = Math.Min(Me.Item(r, prmPosition.Col).CellRect.Top, intTop)
                        intBottom = Math.Max(Me.Item(r, prmPosition.Col).CellRect.Bottom, intBottom)
                    End If
                Next

                Dim intTo As Integer = 0
                Dim intX As Integer = 0

                If prmPosition.Position = MousePosition.マウス位置.セル左辺 Then
                    intTo = prmInfo.CellRect.Left
                Else
                    intTo = prmInfo.CellRect.Right
                End If

                ' Same snapping and Delta rewrite as for rows, applied to x.
                intX = TsutiPreviewPanel.SelectedInfo.Hosei(intTo + prmPosition.Delta)

                prmPosition.Delta = intX - intTo

                Return {New Point(intX, intTop), New Point(intX, intBottom)}
            End If
        End Function


        ''' <summary>
        ''' Clamps prmPosition.Delta for a cell-edge drag so the row or column losing space keeps at
        ''' least 8. A run of rows or columns sized -1 must keep at least 8 each in total.
        ''' </summary>
        Public Sub ResizeValueHosei(ByVal prmPosition As Entity.MousePosition)

            Dim prmInfo As Entity.CellInfo = Me.Item(prmPosition.Row, prmPosition.Col)

            Dim size As Size = Me.TableSize(False)

            Select Case CInt(prmPosition.Position)

                Case MousePosition.マウス位置.セル上辺

                    Dim intRow As Integer = 0
                    Dim intMinimumValue As Integer = 0
                    Dim intOffset As Integer = 0
                    '基本、0以上の値となるはず
                    If prmPosition.Delta > 0 Then
                        '大きくする

                        '防止
                        If Me.DrawHeight(prmPosition.Row) - prmPosition.Delta < 8 Then
                            ' Positive Delta moves the top edge down into this row, so its
                            ' DrawHeight minus Delta must stay at least 8.
                            prmPosition.Delta = Me.DrawHeight(prmPosition.Row) - 8
                        End If

                    Else
                        '小さくする
                        For r As Integer = prmPosition.Row - 1 To 0 Step -1
                            ' Moving up takes space from the nearest row above with Me(r) true and
                            ' a nonzero RowHeight; if there is none, intRow stays 0.
                            If Me(r) AndAlso Me.RowHeight(r) <> 0 Then
                                intRow = r
                                Exit For
                            End If
                        Next

                        ' A positive RowHeight clamps that single row. Example: DrawHeight 20 with
                        ' Delta -15 would leave 5, so Delta becomes -12.
                        If Me.RowHeight(intRow) > 0 Then
                            If Me.DrawHeight(intRow) + prmPosition.Delta < 8 Then
                                prmPosition.Delta = 8 - Me.DrawHeight(intRow)
                            End If
                        Else
                            ' Otherwise sums DrawHeight over the consecutive rows upward whose
                            ' RowHeight is -1, skipping rows with Me(r) false, and keeps the total
                            ' at least 8 per row. Example: 12 and 10 give 22 against a floor of
                            ' 16, so Delta -10 becomes -6.
                            For r As Integer = intRow To 0 Step -1
                                If Me(r) = False Then Continue For
                                If Me.RowHeight(r) <> -1 Then
                                    Exit For
                                Else
                                    intMinimumValue = intMinimumValue + Me.DrawHeight(r)
                                    intOffset = intOffset + 1
                                End If
                            Next
                            If intMinimumValue + prmPosition.Delta < intOffset * 8 Then
                                prmPosition.Delta = intOffset * 8 - intMinimumValue
                            End If
                        End If

                    End If

                Case MousePosition.マウス位置.セル下辺
                    Dim intRow As Integer = 0
                    Dim intMinimumValue As Integer = 0
                    Dim intOffset As Integer = 0
                    ' The bottom edge mirrors the top: negative Delta shrinks the row itself, and
                    ' positive Delta takes space from the nearest qualifying row below.
                    If prmPosition.Delta < 0 Then
                        '小さくする

                        '防止
                        If Me.DrawHeight(prmPosition.Row) + prmPosition.Delta < 8 Then
                            prmPosition.Delta = 8 - Me.DrawHeight(prmPosition.Row)
                        End If
                    Else
                        '大きくする
                        For r As Integer = prmPosition.Row + 1 To Me.Rows - 1
                            If Me(r) AndAlso Me.RowHeight(r) <> 0 Then
                                intRow = r
                                Exit For
                            End If
                        Next

                        If Me.RowHeight(intRow) > 0 Then
                            If Me.DrawHeight(intRow) - prmPosition.Delta < 8 Then
                                prmPosition.Delta = Me.DrawHeight(intRow) - 8
                            End If
                        Else
                            For r As Integer = intRow To Me.Rows - 1
                                If Me(r) = False Then Continue For
                                If Me.RowHeight(r) <> -1 Then
                                    Exit For
                                Else
                                    intMinimumValue = intMinimumValue + Me.DrawHeight(r)
                                    intOffset = intOffset + 1
                                End If
                            Next
                            ' Example: a run totalling 22 over two rows with Delta 10 would leave
                            ' 12 < 16, so Delta becomes 6.
                            If intMinimumValue - prmPosition.Delta < intOffset * 8 Then
                                prmPosition.Delta = intMinimumValue - intOffset * 8
                            End If
                        End If

                    End If

                ' Left and right edges repeat the row logic for columns, using ColVisible,
                ' ColWidth and DrawWidth.
                Case MousePosition.マウス位置.セル左辺
                    Dim intCol As Integer = 0
                    Dim intMinimumValue As Integer = 0
                    Dim intOffset As Integer = 0
                    If prmPosition.Delta > 0 Then
                        '大きくする

                        '防止
                        If Me.DrawWidth(prmPosition.Col) - prmPosition.Delta < 8 Then
                            prmPosition.Delta = Me.DrawWidth(prmPosition.Col) - 8
                        End If

                    Else
                        '小さくする
                        For c As Integer = prmPosition.Col - 1 To 0 Step -1
                            If Me.ColVisible(c) AndAlso Me.ColWidth(c) <> 0 Then
                                intCol = c
                                Exit For
                            End If
                        Next

                        ' If no column to the left qualifies, intCol stays 0 and column 0 is
                        ' checked.
                        If Me.ColWidth(intCol) > 0 Then
                            If Me.DrawWidth(intCol) + prmPosition.Delta < 8 Then
                                prmPosition.Delta = 8 - Me.DrawWidth(intCol)
                            End If
                        Else
                            For c As Integer = intCol To 0 Step -1
                                If Me.ColVisible(c) = False Then Continue For
                                If Me.ColWidth(c) <> -1 Then
                                    Exit For
                                Else
                                    intMinimumValue = intMinimumValue + Me.DrawWidth(c)
                                    intOffset = intOffset + 1
                                End If
                            Next
                            If intMinimumValue + prmPosition.Delta < intOffset * 8 Then
                                prmPosition.Delta = intOffset * 8 - intMinimumValue
                            End If
                        End If
                    End If

                Case MousePosition.マウス位置.セル右辺
                    Dim intCol As Integer = 0
                    Dim intMinimumValue As Integer = 0
                    Dim intOffset As Integer = 0
                    If prmPosition.Delta < 0 Then
                        '小さくする

                        '防止
                        If Me.DrawWidth(prmPosition.Col) + prmPosition.Delta < 8 Then
                            prmPosition.Delta = 8 - Me.DrawWidth(prmPosition.Col)
                        End If
                    Else
                        '大きくする
                        For c As Integer = prmPosition.Col + 1 To Me.Cols - 1
                            If Me.ColVisible(c) AndAlso Me.ColWidth(c) <> 0 Then
                                intCol = c
                                Exit For
                            End If
                        Next

                        ' Growing from the right edge clamps the next qualifying column to the
                        ' right, or its run of columns with width -1.
                        If Me.ColWidth(intCol) > 0 Then
                            If Me.DrawWidth(intCol) - prmPosition.Delta < 8 Then
                                prmPosition.Delta = Me.DrawWidth(intCol) - 8
                            End If
                        Else
                            For c As Integer = intCol To Me.Cols - 1
                                If Me.ColVisible(c) = False Then Continue For
                                If Me.ColWidth(c) <> -1 Then
                                    Exit For
                                Else
                                    intMinimumValue = intMinimumValue + Me.DrawWidth(c)
                                    intOffset = intOffset + 1
                                End If
                            Next
                            If intMinimumValue - prmPosition.Delta < intOffset * 8 Then
                                prmPosition.Delta = intMinimumValue - intOffset * 8
                            End If
                        End If
                    End If
            End Select

        End Sub

    End Class

End Class
