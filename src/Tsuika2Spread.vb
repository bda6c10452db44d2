'2009/10/28　
'       spreadはcellの高さ、幅の印刷もできないので描画する
Public Class Tsuika2Spread
    Inherits ComSpread.ComSpread
    ''' <summary>
    ''' Extends the spread grid control so that it also paints each visible row height and column
    ''' width on top of the normal rendering, and reads or sets the ruled border lines (keisen) kept
    ''' on each cell's custom cell type. OnPaint calls the base paint first, so the figures are
    ''' drawn over the finished grid and are not painted over by it. The edge setters take the
    ''' anchor cell of a merged block and walk its RowSpan or ColumnSpan, so the whole visible edge
    ''' gets the weight. Each edge setter also writes TsutiKeisenType.Reverse of the weight onto the
    ''' facing edge of the neighbouring cell, so two cells that share a line hold matching values.
    ''' Top, Right, Bottom, Left and the two diagonal setters treat every touched cell as a
    ''' TsuikaTextCell, while the getters and SetKeisen also accept VerticalTextCell.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim tmpTopLow As Integer = Me.GetViewportTopRow(0)
        Dim tmpBottomLow As Integer = Me.GetViewportBottomRow(0)
        Dim tmpLeftLow As Integer = Me.GetViewportLeftColumn(0)
        Dim tmpRightLow As Integer = Me.GetViewportRightColumn(0)

        ' Both the start offsets and the step sizes are scaled by ZoomFactor, so at zoom 1.5 the
        ' first row label starts at y = 30 rather than 20.
        Dim wLeft As Integer = CInt(35 * Me.ZoomFactor)         '列Noを印刷するエリアの幅
        Dim wTop As Integer = CInt(20 * Me.ZoomFactor)          '行Noを印刷するエリアの高さ

        ' The upper bound is capped at RowCount - 1, so a viewport that reports a row past the end
        ' of the sheet is never indexed.
        For i As Integer = tmpTopLow To Math.Min(tmpBottomLow, Me.ActiveSheet.RowCount - 1)
            ' Only Top of this rectangle is used, and only as the y position of the text.
            Dim wRect As Rectangle = New Rectangle(0, wTop, _
                                                   CInt(35 * Me.ZoomFactor), _
                                                   CInt(Me.ActiveSheet.Rows(i).Height))
            e.Graphics.DrawString(Me.ActiveSheet.Rows(i).Height.ToString, Me.Font, Brushes.Blue, _
                                  0, wRect.Top)
            ' Each step moves down by the zoomed row height. For example, at zoom 1.5, a start of
            ' 30 and a row height of 20 give 60 for the next row.
            wTop = CInt(wTop + Me.ActiveSheet.Rows(i).Height * Me.ZoomFactor)
        Next i
        ' This mirrors the row loop along the x axis, starting after the 35 × zoom strip that
        ' holds the row figures.
        For i As Integer = tmpLeftLow To Math.Min(tmpRightLow, Me.ActiveSheet.ColumnCount - 1)
            Dim wRect As Rectangle = New Rectangle(wLeft, 0, _
                                                   CInt(Me.ActiveSheet.Columns(i).Width), _
                                                   CInt(20 * Me.ZoomFactor))
            e.Graphics.DrawString(Me.ActiveSheet.Columns(i).Width.ToString, Me.Font, Brushes.Blue, _
                                  wRect.Left, 0)
            wLeft = CInt(wLeft + Me.ActiveSheet.Columns(i).Width * Me.ZoomFactor)
        Next i
    End Sub

    Public Function GetCellBorder(ByVal intRow As Integer, ByVal intCol As Integer) As TsutiKeisenType
        Dim wText As TsuikaTextCell
        Dim wVTextType As VerticalTextCell
        ' A cell that is not a TsuikaTextCell is handled as a VerticalTextCell in the Else branch.
        If TypeOf Me.ActiveSheet.Cells(intRow, intCol).CellType Is TsuikaTextCell Then
            wText = Me.ActiveSheet.Cells(intRow, intCol).CellType
            Return wText.GetKeisenType()
        Else
            wVTextType = Me.ActiveSheet.Cells(intRow, intCol).CellType

            Return wVTextType.GetKeisenType
        End If
    End Function

    Public Sub SetKeisen(ByVal intRow As Integer, ByVal intCol As Integer, ByVal prmKeisenType As TsutiKeisenType)
        Dim wText As TsuikaTextCell
        Dim wVTextType As VerticalTextCell
        If TypeOf Me.ActiveSheet.Cells(intRow, intCol).CellType Is TsuikaTextCell Then
            wText = Me.ActiveSheet.Cells(intRow, intCol).CellType

            ' The cell gets a newly constructed TsutiKeisenType built from the argument, not the
            ' argument object itself.
            wText.KeisenType = New TsutiKeisenType(prmKeisenType)
        Else
            wVTextType = Me.ActiveSheet.Cells(intRow, intCol).CellType

            wVTextType.KeisenType = New TsutiKeisenType(prmKeisenType)
        End If
    End Sub
    Public Sub SetKeisenTop(ByVal intRow As Integer, ByVal intCol As Integer, ByVal prmLineWeight As EnumLineWeight)
        Dim wText As TsuikaTextCell
        Dim wText2 As TsuikaTextCell
        ' The loop covers each column of the block's top edge. For example, an anchor at (3,2)
        ' with ColumnSpan 2 touches columns 2 and 3.
        For i As Integer = intCol To intCol + Me.ActiveSheet.Cells(intRow, intCol).ColumnSpan - 1
            wText = Me.ActiveSheet.Cells(intRow, i).CellType
            wText.KeisenType.Top = prmLineWeight

            ' Row 0 has no cell above it, so only the cell's own Top is set there.
            If intRow <> 0 Then

                wText2 = Me.ActiveSheet.Cells(intRow - 1, i).CellType
                wText2.KeisenType.Bottom = TsutiKeisenType.Reverse(prmLineWeight)
            End If
        Next i
    End Sub
    Public Sub SetKeisenRight(ByVal intRow As Integer, ByVal intCol As Integer, ByVal prmLineWeight As EnumLineWeight)
        Dim wText As TsuikaTextCell
        Dim wText2 As TsuikaTextCell
        For i As Integer = intRow To intRow + Me.ActiveSheet.Cells(intRow, intCol).RowSpan - 1
            ' The right edge is the last spanned column. For example, intCol 4 with ColumnSpan 3
            ' gives column 6, and its neighbour is column 7.
            wText = Me.ActiveSheet.Cells(i, intCol + Me.ActiveSheet.Cells(intRow, intCol).ColumnSpan - 1).CellType
            wText.KeisenType.Right = prmLineWeight

            ' No neighbour is written when the block ends at the sheet's last column.
            If intCol + Me.ActiveSheet.Cells(intRow, intCol).ColumnSpan - 1 <> Me.ActiveSheet.ColumnCount - 1 Then
                wText2 = Me.ActiveSheet.Cells(i, intCol + Me.ActiveSheet.Cells(intRow, intCol).ColumnSpan).CellType
                wText2.KeisenType.Left = TsutiKeisenType.Reverse(prmLineWeight)
            End If
        Next
    End Sub
    Public Sub SetKeisenBottom(ByVal intRow As Integer, ByVal intCol As Integer, ByVal prmLineWeight As EnumLineWeight)
        Dim wText As TsuikaTextCell
        Dim wText2 As TsuikaTextCell
        For i As Integer = intCol To intCol + Me.ActiveSheet.Cells(intRow, intCol).ColumnSpan - 1
            ' The bottom edge row is intRow + RowSpan - 1, and the row below it receives the
            ' reversed Top value.
            wText = Me.ActiveSheet.Cells(intRow + Me.ActiveSheet.Cells(intRow, intCol).RowSpan - 1, i).CellType
            wText.KeisenType.Bottom = prmLineWeight

            If intRow + Me.ActiveSheet.Cells(intRow, intCol).RowSpan - 1 <> Me.ActiveSheet.RowCount - 1 Then
                wText2 = Me.ActiveSheet.Cells(intRow + Me.ActiveSheet.Cells(intRow, intCol).RowSpan, i).CellType
                wText2.KeisenType.Top = TsutiKeisenType.Reverse(prmLineWeight)
            End If
        Next
    End Sub
    Public Sub SetKeisenLeft(ByVal intRow As Integer, ByVal intCol As Integer, ByVal prmLineWeight As EnumLineWeight)
        Dim wText As TsuikaTextCell
        Dim wText2 As TsuikaTextCell

        For i As Integer = intRow To intRow + Me.ActiveSheet.Cells(intRow, intCol).RowSpan - 1
            wText = Me.ActiveSheet.Cells(i, intCol).CellType
            wText.KeisenType.Left = prmLineWeight

            ' Column 0 has no cell to its left, so no Right value is mirrored.
            If intCol <> 0 Then
                wText2 = Me.ActiveSheet.Cells(i, intCol - 1).CellType
                wText2.KeisenType.Right = TsutiKeisenType.Reverse(prmLineWeight)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The diagonal is set on every cell of the merged block and mirrors nothing onto neighbours,
    ''' because a diagonal is not shared with another cell.
    ''' </summary>
    Public Sub SetKeisenLBRT(ByVal intRow As Integer, ByVal intCol As Integer, ByVal prmLineWeight As EnumLineWeight)
        Dim wText As TsuikaTextCell
        For i As Integer = intRow To intRow + Me.ActiveSheet.Cells(intRow, intCol).RowSpan - 1
            For j As Integer = intCol To intCol + Me.ActiveSheet.Cells(intRow, intCol).ColumnSpan - 1
                wText = Me.ActiveSheet.Cells(i, j).CellType
                wText.KeisenType.LeftBottomToRightTop = prmLineWeight
            Next
        Next

    End Sub
    Public Sub SetKeisenLTRB(ByVal intRow As Integer, ByVal intCol As Integer, ByVal prmLineWeight As EnumLineWeight)
        Dim wText As TsuikaTextCell
        For i As Integer = intRow To intRow + Me.ActiveSheet.Cells(intRow, intCol).RowSpan - 1
            For j As Integer = intCol To intCol + Me.ActiveSheet.Cells(intRow, intCol).ColumnSpan - 1
                wText = Me.ActiveSheet.Cells(i, j).CellType
                wText.KeisenType.LeftTopToRightBottom = prmLineWeight
            Next
        Next
    End Sub
    ''' <summary>
    ''' The getter returns the cell type's KeisenType property directly, unlike GetCellBorder, which
    ''' calls GetKeisenType().
    ''' </summary>
    Public Function GetKeisen(ByVal intRow As Integer, ByVal intCol As Integer) As TsutiKeisenType
        Dim wText As TsuikaTextCell
        Dim wVtext As VerticalTextCell
        If TypeOf Me.ActiveSheet.Cells(intRow, intCol).CellType Is TsuikaTextCell Then
            wText = Me.ActiveSheet.Cells(intRow, intCol).CellType

            Return wText.KeisenType
        Else '垂直テキスト
            wVtext = Me.ActiveSheet.Cells(intRow, intCol).CellType

            Return wVtext.KeisenType
        End If

    End Function

End Class
'--------------------------------------------------
Public Class TsuikaTreeView
    Inherits TreeView

End Class
