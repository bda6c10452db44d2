' Handles border drags on an entity's cell grid and checks where its cells overlap those of other
' entities. ResizeCell moves one edge by a delta. It grows the cell on one side, shrinks the
' nearest visible neighbour on the other, and writes each new size either into a named property of
' the page object from G_Page (through UpdateProperty) or into RowHeight/ColWidth. It then freezes
' the remaining proportional rows and columns at their drawn size and ends by calling UpdateEntity
' or CalculateCellSize. The CheckOverrap overloads lay out cell rectangles from an origin, store
' each on its cell as CellRect and record intersecting content cells in an OverrupList, with
' ClearOverrapFlag resetting the per-cell flags those checks set. GetKeisenType, IsLastRow and
' IsLastCol decide which outer dotted or dashed lines are dropped.
Partial Public Class Entity
    Partial Public Class EntityCells
        Inherits List(Of CellInfo)

        Public Enum EnumArrageType
            均等振り分け
            右_下優先
            振り分けなし
            非表示考慮振り分け
        End Enum

        ''' <summary>
        ''' ResizeCell uses 固定幅 as the state each row or column is switched to once an absolute size
        ''' has been written to its property, and its final sweeps skip rows and columns already in
        ''' that state.
        ''' </summary>
        Public Enum EnumColType
            固定幅
            パーセント_非表示振り分け
            パーセント
        End Enum

        ''' <summary>
        ''' A positive Delta moves the dragged border down or right. The cell before the border
        ''' grows by Delta and the first visible neighbour after it shrinks, so the two sizes trade
        ''' space and the rest of the grid is not shifted by this step.
        ''' </summary>
        Public Sub ResizeCell(ByVal prmPosition As MousePosition)
            'サイズ変更対象のオブジェクト
            Dim objAreaString As Object
            ' Every UpdateProperty call in this method writes to this one object, looked up from
            ' the entity's page and original page, by property name.
            objAreaString = G_Page(Me._Entity.EntityPage.Nen, Me._Entity.OriginalPage)
            Dim C_Info As ResizeInfo
            Dim sinRatio As Single = 0
            Dim strEntityName As String
            '側面のサイズ変更の場合
            strEntityName = String.Empty
            ' Position selects which edge of the cell at prmPosition.Row/Col was grabbed. The top
            ' and left cases adjust the preceding neighbour and the bottom and right cases adjust
            ' the following one.
            Select Case prmPosition.Position
                Case MousePosition.マウス位置.上
                    Dim intRow As Integer
                    ' Scans upward for the nearest row with Me(row) True and a non-zero
                    ' DrawHeight. Only that single row is adjusted (Exit For); if none exists,
                    ' only the current row changes.
                    For intRow = prmPosition.Row - 1 To 0 Step -1
                        If Me(intRow) AndAlso Me.DrawHeight(intRow) <> 0 Then
                            C_Info = Me.RowResize(intRow)
                            If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                                If C_Info.Ratio <> 0 Then
                                    ' With a property, the new drawn height is converted back
                                    ' through Ratio. For example, DrawHeight 40, Delta 10 and
                                    ' Ratio 2 give 25. With Ratio 0 the drawn size moves by only
                                    ' half of Delta, so 40 becomes 45.
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng((Me.DrawHeight(intRow) + prmPosition.Delta) / C_Info.Ratio))
                                Else
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawHeight(intRow) + (prmPosition.Delta / 2)))
                                End If
                                ' Marking the row fixed keeps the value just written from being
                                ' overwritten by the proportional sweep at the end of this method.
                                If Me.RowType(intRow) <> EnumColType.固定幅 Then
                                    Me.RowType(intRow) = EnumColType.固定幅
                                End If
                            Else
                                ' A height of -1 is left untouched, so such rows are never shifted
                                ' by a plain RowHeight adjustment.
                                If Me.RowHeight(intRow) <> -1 Then
                                    Me.RowHeight(intRow) += prmPosition.Delta
                                End If
                            End If
                            Exit For
                        End If
                    Next

                    ' The grabbed row loses what its upper neighbour gained. For example, heights
                    ' 40 and 30 with Delta 5 become 45 and 25.
                    C_Info = Me.RowResize(prmPosition.Row)
                    If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                        If C_Info.Ratio <> 0 Then
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng((Me.DrawHeight(prmPosition.Row) - prmPosition.Delta) / C_Info.Ratio))
                        Else
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawHeight(prmPosition.Row) - (prmPosition.Delta / 2)))
                        End If
                        If Me.RowType(prmPosition.Row) <> EnumColType.固定幅 Then
                            Me.RowType(prmPosition.Row) = EnumColType.固定幅
                        End If
                    Else
                        If Me.RowHeight(prmPosition.Row) <> -1 Then
                            Me.RowHeight(prmPosition.Row) -= prmPosition.Delta
                        End If
                    End If

                Case MousePosition.マウス位置.右
                    Dim intCol As Integer
                    ' For the right edge, the grabbed column grows and the first following column
                    ' that is visible and has non-zero DrawWidth shrinks by the same Delta (or
                    ' Delta/2 in the Ratio 0 branch).
                    For intCol = prmPosition.Col + 1 To Me.Cols - 1
                        If Me.ColVisible(intCol) AndAlso Me.DrawWidth(intCol) <> 0 Then
                            C_Info = Me.ColResize(intCol)
                            If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                                If C_Info.Ratio <> 0 Then
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng((Me.DrawWidth(intCol) - prmPosition.Delta) / C_Info.Ratio))
                                Else
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawWidth(intCol) - (prmPosition.Delta / 2)))
                                End If
                                If Me.ColType(intCol) <> EnumColType.固定幅 Then
                                    Me.ColType(intCol) = EnumColType.固定幅
                                End If
                            Else
                                If Me.ColWidth(intCol) <> -1 Then
                                    Me.ColWidth(intCol) -= prmPosition.Delta
                                End If
                            End If
                            Exit For
                        End If
                    Next

                    C_Info = Me.ColResize(prmPosition.Col)
                    If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                        If C_Info.Ratio <> 0 Then
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng((Me.DrawWidth(prmPosition.Col) + prmPosition.Delta) / C_Info.Ratio))
                        Else
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawWidth(prmPosition.Col) + (prmPosition.Delta / 2)))
                        End If
                        If Me.ColType(prmPosition.Col) <> EnumColType.固定幅 Then
                            Me.ColType(prmPosition.Col) = EnumColType.固定幅
                        End If
                    Else
                        If Me.ColWidth(prmPosition.Col) <> -1 Then
                            Me.ColWidth(prmPosition.Col) = Me.ColWidth(prmPosition.Col) + prmPosition.Delta
                        End If
                    End If

                Case MousePosition.マウス位置.下
                    'background_color
                    Dim intCoef As Integer = 1

                    '地色があった場合、各エリアの縦の高さは地色の項目数分で割る
                    If Me.Entity.Name.IndexOf("認印") <> -1 Then
                        ' intCoef counts the rows after the grabbed row with Me(row) True. If
                        ' there are none, the loop below also finds no qualifying row, so the
                        ' division by zero is never reached.
                        intCoef = 0
                        Dim intRow As Integer
                        For intRow = prmPosition.Row + 1 To Me.Rows - 1
                            If Me(intRow) = True Then
                                intCoef += 1
                            End If
                        Next
                    End If

                    Dim intRow1 As Integer
                    ' Only the first following visible, non-zero-height row is changed, but its
                    ' share of Delta is divided by intCoef.
                    For intRow1 = prmPosition.Row + 1 To Me.Rows - 1
                        If Me(intRow1) AndAlso Me.DrawHeight(intRow1) <> 0 Then
                            C_Info = Me.RowResize(intRow1)
                            If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                                If C_Info.Ratio <> 0 Then
                                    ' For example, with three qualifying rows below, Delta 9,
                                    ' DrawHeight 30 and Ratio 1, the neighbour is written as 27
                                    ' while the grabbed row grows by the full 9.
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng(((Me.DrawHeight(intRow1) - (prmPosition.Delta / intCoef)) / C_Info.Ratio)))
                                Else
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawHeight(intRow1) - (((prmPosition.Delta / intCoef)) / 2)))
                                End If
                                If Me.RowType(intRow1) <> EnumColType.固定幅 Then
                                    Me.RowType(intRow1) = EnumColType.固定幅
                                End If
                            Else
                                If Me.RowHeight(intRow1) <> -1 Then
                                    ' CInt rounds the quotient with banker's rounding (2.5 becomes
                                    ' 2), so the integer RowHeight change can differ slightly from
                                    ' the exact share.
                                    Me.RowHeight(intRow1) -= CInt(prmPosition.Delta / intCoef)
                                End If
                            End If
                            Exit For
                        End If
                    Next

                    C_Info = Me.RowResize(prmPosition.Row)
                    If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                        If C_Info.Ratio <> 0 Then
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng((Me.DrawHeight(prmPosition.Row) + prmPosition.Delta) / C_Info.Ratio))
                        Else
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawHeight(prmPosition.Row) + (prmPosition.Delta / 2)))
                        End If
                        If Me.RowType(prmPosition.Row) <> EnumColType.固定幅 Then
                            Me.RowType(prmPosition.Row) = EnumColType.固定幅
                        End If
                    Else
                        If Me.RowHeight(prmPosition.Row) <> -1 Then
                            Me.RowHeight(prmPosition.Row) += prmPosition.Delta
                        End If
                    End If

                ' Handles the left edge and any other position. The preceding visible column grows
                ' by Delta and the grabbed column shrinks by Delta.
                Case Else 'MousePosition.マウス位置.左
                    Dim intCol As Integer
                    For intCol = prmPosition.Col - 1 To 0 Step -1
                        If Me.ColVisible(intCol) AndAlso Me.DrawWidth(intCol) <> 0 Then
                            C_Info = Me.ColResize(intCol)
                            If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                                If C_Info.Ratio <> 0 Then
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng((Me.DrawWidth(intCol) + prmPosition.Delta) / C_Info.Ratio))
                                Else
                                    UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawWidth(intCol) + (prmPosition.Delta / 2)))
                                End If
                                If Me.ColType(intCol) <> EnumColType.固定幅 Then
                                    Me.ColType(intCol) = EnumColType.固定幅
                                End If
                            Else
                                If Me.ColWidth(intCol) <> -1 Then
                                    Me.ColWidth(intCol) = Me.ColWidth(intCol) + prmPosition.Delta
                                End If
                            End If
                            Exit For
                        End If
                    Next

                    C_Info = Me.ColResize(prmPosition.Col)
                    If String.IsNullOrEmpty(C_Info.PropertyName) = False Then
                        If C_Info.Ratio <> 0 Then
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng((Me.DrawWidth(prmPosition.Col) - prmPosition.Delta) / C_Info.Ratio))
                        Else
                            UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawWidth(prmPosition.Col) - (prmPosition.Delta / 2)))
                        End If
                        If Me.ColType(prmPosition.Col) <> EnumColType.固定幅 Then
                            Me.ColType(prmPosition.Col) = EnumColType.固定幅
                        End If
                    Else
                        If Me.ColWidth(prmPosition.Col) <> -1 Then
                            Me.ColWidth(prmPosition.Col) = Me.ColWidth(prmPosition.Col) - prmPosition.Delta
                        End If
                    End If
            End Select

            Dim intRow2 As Integer
            Dim intCol2 As Integer

            ' Every visible row not yet 固定幅 that has a property and a non-zero Ratio gets its
            ' current DrawHeight written back and is marked fixed. This pins it at the size it was
            ' drawn with before the entity is recalculated.
            For intRow2 = 0 To Me.Rows - 1
                If Me(intRow2) = True AndAlso Me.RowType(intRow2) <> EnumColType.固定幅 Then
                    C_Info = Me.RowResize(intRow2)
                    If String.IsNullOrEmpty(C_Info.PropertyName) = False AndAlso C_Info.Ratio <> 0 Then
                        UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawHeight(intRow2) / C_Info.Ratio))
                        Me.RowType(intRow2) = EnumColType.固定幅
                    End If
                End If
            Next intRow2

            ' Same freeze for visible columns, using DrawWidth divided by Ratio.
            For intCol2 = 0 To Me.Cols - 1
                If Me.ColVisible(intCol2) AndAlso Me.ColType(intCol2) <> EnumColType.固定幅 Then
                    C_Info = Me.ColResize(intCol2)
                    If String.IsNullOrEmpty(C_Info.PropertyName) = False AndAlso C_Info.Ratio <> 0 Then
                        UpdateProperty(objAreaString, C_Info.PropertyName, CSng(Me.DrawWidth(intCol2) / C_Info.Ratio))
                        Me.ColType(intCol2) = EnumColType.固定幅
                    End If

                End If
            Next intCol2

            ' Basic entities are refreshed through UpdateEntity with their page and name; other
            ' entities only rerun CalculateCellSize on this grid.
            If Me._Entity.BasicEntity = True Then
                Call UpdateEntity(False, Me._Entity.EntityPage.Nen, False, Me._Entity.OriginalPage, Me._Entity.Name, False)
            Else
                Call CalculateCellSize()
            End If

        End Sub

        ''' <summary>
        ''' Reads the property's current value first so the new value keeps its type. An Integer
        ''' property receives CInt(prmValue), so 22.5 is stored as 22. Any other value, including
        ''' Nothing, receives the Single unchanged.
        ''' </summary>
        Private Sub UpdateProperty(ByVal prmObjject As Object, ByVal prmProperty As String, ByVal prmValue As Single)
            Dim objValue As Object = mdlCommon.GetProperty(prmObjject, prmProperty)
            If TypeOf (objValue) Is Integer Then
                SetProperty(prmObjject, prmProperty, CInt(prmValue))
            Else
                SetProperty(prmObjject, prmProperty, prmValue)
            End If
        End Sub

        ''' <summary>
        ''' Tests this grid against ENT's whole bounds, passing -1 for row and column to stand for
        ''' the entity itself. ENT.Overrapped is set only when the inner check returns True, which
        ''' happens only when blnFlagSet is False.
        ''' </summary>
        Public Sub CheckOverrap(ByVal prmOrigin As Point, ByVal blnFlagSet As Boolean, ENT As Entity, Result As OverrupList)
            If CheckOverrap(prmOrigin, blnFlagSet, ENT,
                         -1, -1, New Rectangle(ENT.Location, ENT.Size), Result) Then
                ENT.Overrapped = True
            End If
        End Sub

        '   備考
        '       前提条件：呼び出し元でfor文を回し該当のCell(Cells(intRow, intCol))を指定しているので、「CellInfo」を指定する必要はない
        Public Function CheckOverrap(ByVal prmOrigin As Point, ByVal blnFlagSet As Boolean,
                                     ByVal ENT As Entity, ByVal prmRow As Integer, ByVal prmCol As Integer,
                                     ByVal r As Rectangle, ByVal Result As OverrupList) As Boolean
            'ByBal prmOrigin   rectangleの原点

            Dim OverrapDetected As Boolean = False
            ' x restarts at prmOrigin.X for every row, while y keeps accumulating DrawHeight for
            ' each row with Me(row) True.
            Dim intX As Integer = 0
            Dim intY As Integer = prmOrigin.Y

            Dim intRow As Integer
            Dim intCol As Integer
            For intRow = 0 To Me._Rows - 1
                intX = prmOrigin.X

                For intCol = 0 To Me._Cols - 1
                    '「固定幅」種類のセルの場合は、他のエンティティに更にサイズ変更を行う必要がないので取得しない
                    If Me.CellIsVisible(intRow, intCol) = False Then
                        Continue For
                    End If

                    Dim C_Info As CellInfo = Me(intRow, intCol)
                    ' The computed rectangle is stored on the CellInfo object, so later readers of
                    ' CellRect see the layout from the most recent check.
                    C_Info.CellRect = New Rectangle(New Point(intX, intY), CellSize(intRow, intCol, 1))

                    '若い番号に合わせるため、重なり発生エリアは塗りつぶす

                    '結合されているセルの場合は、１個目のセルのサイズを設定されていないケースなので重なりの判定を行った時に誤検出するので除外する
                    If C_Info.Merged = False AndAlso C_Info.CellRect.Width > 0 AndAlso C_Info.CellRect.Height > 0 Then
                        ' Only cells with text or a ValueInfo take part; empty cells never produce
                        ' overlap entries.
                        If String.IsNullOrEmpty(C_Info.Text) = False OrElse C_Info.ValueInfo Is Nothing = False Then
                            If CheckRectangleOverrap(C_Info.CellRect, r) = True Then
                                ' With blnFlagSet, the entry lists ENT's cell first and this
                                ' grid's cell second, and this cell is flagged Overrapped.
                                ' Otherwise the order is reversed and only the return value
                                ' reports the hit.
                                If blnFlagSet Then
                                    Result.Add(G_Gaki, New OverrupInfo(Entity.EntityPage.Nen,
                                               ENT, prmRow, prmCol, Entity, intRow, intCol))
                                    C_Info.Overrapped = True
                                Else
                                    Result.Add(G_Gaki, New OverrupInfo(Entity.EntityPage.Nen,
                                               Entity, intRow, intCol, ENT, prmRow, prmCol))

                                    OverrapDetected = True
                                End If
                            End If
                        End If
                    End If

                    ' x advances by DrawWidth only for visible columns, so hidden columns occupy
                    ' no width in the layout.
                    If Me.ColVisible(intCol) Then intX += Me.DrawWidth(intCol)
                Next intCol

                If Me(intRow) Then intY += Me.DrawHeight(intRow)
            Next intRow

            Return OverrapDetected
        End Function

        ''' <summary>
        ''' Lays out this grid's cells from prmOrigin. Each content cell's rectangle is then passed
        ''' to ENT.Cells.CheckOverrap with blnFlagSet True, so matching cells of ENT are flagged and
        ''' each entry lists this entity's cell first.
        ''' </summary>
        Public Sub CheckOverrap(ByVal prmOrigin As Point, ENT As Entity, Result As OverrupList)
            Dim intX As Integer = 0
            Dim intY As Integer = prmOrigin.Y

            Dim intRow As Integer
            Dim intCol As Integer
            Dim strKey As String

            For intRow = 0 To Me._Rows - 1
                intX = prmOrigin.X

                For intCol = 0 To Me._Cols - 1
                    '「固定幅」種類のセルの場合は、他のエンティティに更にサイズ変更を行う必要がないので取得しない
                    If Me.CellIsVisible(intRow, intCol) = False Then
                        Continue For
                    End If

                    Dim C_Info As CellInfo = Me(intRow, intCol)
                    C_Info.CellRect = New Rectangle(New Point(intX, intY), CellSize(intRow, intCol, 1))

                    '結合されているセルの場合は、１個目のセルのサイズを設定されていないケースなので重なりの判定を行った時に誤検出するので除外する
                    If C_Info.Merged = False AndAlso C_Info.CellRect.Width > 0 AndAlso C_Info.CellRect.Height > 0 Then
                        If String.IsNullOrEmpty(C_Info.Text) = False OrElse C_Info.ValueInfo Is Nothing = False Then
                            strKey = Me.Entity.Name & " (" & intRow.ToString & "," & intCol.ToString & ")"
                            ' ENT's grid is laid out from ENT.Location, so both rectangles must
                            ' share the same coordinate space as prmOrigin.
                            ENT.Cells.CheckOverrap(ENT.Location, True, Me.Entity, intRow, intCol, C_Info.CellRect, Result)
                        End If
                    End If

                    If Me.ColVisible(intCol) Then intX += Me.DrawWidth(intCol)
                Next intCol

                If Me(intRow) Then intY += Me.DrawHeight(intRow)
            Next intRow
        End Sub

        ''' <summary>
        ''' Resets Overrapped on every cell, hidden ones included. The checks only ever set the flag
        ''' to True, so without this call flags from an earlier pass would remain.
        ''' </summary>
        Public Sub ClearOverrapFlag()
            For intRow As Integer = 0 To Me.Rows - 1
                For intCol As Integer = 0 To Me.Cols - 1
                    Dim C_Info As CellInfo = Me(intRow, intCol)
                    C_Info.Overrapped = False
                Next intCol
            Next intRow
        End Sub

#Region "金種の割り付けに必要な処理"

        ''' <summary>
        ''' Starts from the cell's own line types. For a single cell, a dotted or dashed bottom or
        ''' right line is removed when no visible row or column follows it.
        ''' </summary>
        Private Function GetKeisenType(ByVal intRow As Integer, ByVal intCol As Integer) As TsutiKeisenType

            Dim TKT As New TsutiKeisenType(Me(intRow, intCol).KeisenType)
            If Me(intRow, intCol).RowSpan = 1 AndAlso Me(intRow, intCol).ColSpan = 1 Then
                If Me.IsLastRow(intRow) AndAlso (TKT.Bottom = EnumLineWeight.DotLine OrElse TKT.Bottom = EnumLineWeight.DashLine) Then
                    TKT.Bottom = EnumLineWeight.None
                End If

                If Me.IsLastCol(intCol) AndAlso (TKT.Right = EnumLineWeight.DotLine OrElse TKT.Right = EnumLineWeight.DashLine) Then
                    TKT.Right = EnumLineWeight.None
                End If
            Else
                ' For a spanned cell, the right line comes from the last column of the span in the
                ' same row and the bottom line from the last row of the span in the same column.
                ' For example, RowSpan 2 at row 3 takes its bottom from row 4.
                TKT.Right = Me(intRow, intCol + Me(intRow, intCol).ColSpan - 1).KeisenType.Right
                TKT.Bottom = Me(intRow + Me(intRow, intCol).RowSpan - 1, intCol).KeisenType.Bottom

                ' The last-row and last-column tests are applied at the end of the span, not at
                ' its starting row or column. Solid lines are always kept.
                If Me.IsLastRow(intRow + Me(intRow, intCol).RowSpan - 1) AndAlso (TKT.Bottom = EnumLineWeight.DotLine OrElse TKT.Bottom = EnumLineWeight.DashLine) Then
                    TKT.Bottom = EnumLineWeight.None
                End If
                If Me.IsLastCol(intCol + Me(intRow, intCol).ColSpan - 1) AndAlso (TKT.Right = EnumLineWeight.DotLine OrElse TKT.Right = EnumLineWeight.DashLine) Then
                    TKT.Right = EnumLineWeight.None
                End If
            End If
            Return TKT
        End Function

        ''' <summary>
        ''' Returns True when no row after intRow has Me(row) True, including when intRow is already
        ''' the final row. The row itself is not tested.
        ''' </summary>
        Public Function IsLastRow(ByVal intRow As Integer) As Boolean
            Dim intRowTmp As Integer

            For intRowTmp = intRow + 1 To Me.Rows - 1
                '空白行以降にデータが存在しない場合
                If Me(intRowTmp) = True Then
                    Return False
                End If
            Next intRowTmp
            '最後の空白行の場合の処理
            Return True
        End Function

        ''' <summary>
        ''' The column counterpart of IsLastRow. It is True when no later column is ColVisible, and
        ''' intCol's own visibility is ignored.
        ''' </summary>
        Public Function IsLastCol(ByVal intCol As Integer) As Boolean
            Dim intColTmp As Integer

            For intColTmp = intCol + 1 To Me.Cols - 1
                '空白行以降にデータが存在しない場合
                If Me.ColVisible(intColTmp) = True Then
                    Return False
                End If
            Next intColTmp
            '最後空白列の場合の処理
            Return True
        End Function
#End Region
    End Class



    Partial Public Class CellInfo

        Public Property Cells As EntityCells

        '   日本語名:   位置行
        Public Property Row As Integer

        '   日本語名:   位置列
        Public Property Col As Integer

        '   日本語名:   サブセル情報
        Public Property SubCell As CellInfo

        ''' <summary>
        ''' The overlap checks treat a cell as having content when Text is non-empty or its
        ''' ValueInfo is set.
        ''' </summary>
        Public Property Text As String
        Public Property Alignment As ContentAlignment
        Public Property FontName As String
        Public Property FontSize As Single
        Public Property Vertical As Boolean
    End Class
End Class
