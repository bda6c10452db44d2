''' <summary>
''' Paints a spreadsheet text cell itself: background, then text scaled by the zoom factor, then
''' ruled lines and optional diagonals. Each instance keeps its spread, row and column so that
''' DrawKeisen and GetKeisenType can look up spans in the active sheet. For a merged cell, the right
''' and bottom lines come from the instances stored on the span's last column and last row.
''' </summary>
Public Class TsuikaTextCell
    Inherits FarPoint.Win.Spread.CellType.TextCellType

    Public Property FpSpread As ComSpread.ComSpread
    Public Property Row As Integer
    Public Property Col As Integer
    ''' <summary>
    ''' GetKeisenType works on a copy, so merging span lines never alters this stored value.
    ''' </summary>
    Public Property KeisenType As TsutiKeisenType = New TsutiKeisenType()
    ''' <summary>
    ''' -1 turns spaced layout off; PaintCell uses plain DrawString only when both spacing values
    ''' are -1.
    ''' </summary>
    Public Property HKintoWarituke As Integer = -1
    Public Property VKintoWarituke As Integer = -1
    Public Property OriginalSize As Single = 11.0F

    Public Sub New(ByVal prmSpread As ComSpread.ComSpread, ByVal intRow As Integer, ByVal intCol As Integer)
        FpSpread = prmSpread
        Row = intRow
        Col = intCol
    End Sub

    Public Overrides Sub PaintCell(g As System.Drawing.Graphics, r As System.Drawing.Rectangle, appearance As FarPoint.Win.Spread.Appearance, value As Object, isSelected As Boolean, isLocked As Boolean, zoomFactor As Single)
        Dim sf As System.Drawing.StringFormat = GetStringFormat(appearance)

        Using backBrush As New System.Drawing.SolidBrush(appearance.BackColor)
            g.FillRectangle(backBrush, r)
        End Using

        ' The cell bounds are divided by the zoom so that the ScaleTransform below maps them back
        ' onto r. At zoom 2, r (100, 40, 80, 20) becomes (50, 20, 40, 10), which is drawn at twice
        ' the scale.
        Dim rectZoom As New System.Drawing.Rectangle(CInt(r.Left / zoomFactor), CInt(r.Top / zoomFactor), CInt(r.Width / zoomFactor), CInt(r.Height / zoomFactor))

        ' A Nothing value skips the text only; the background and lines are still painted.
        If value IsNot Nothing Then
            g.ScaleTransform(zoomFactor, zoomFactor)

            If Not (HKintoWarituke <> -1 OrElse VKintoWarituke <> -1) Then
                Using foreBrush As New System.Drawing.SolidBrush(appearance.ForeColor)
                    g.DrawString(value.ToString(), appearance.Font, foreBrush, rectZoom, sf)
                End Using
            Else
                Entity.DrawKintoWarituke(g, appearance.Font, value.ToString(), rectZoom, sf, HKintoWarituke, VKintoWarituke)
            End If

            ' The transform returns to identity so DrawKeisen works in the unscaled coordinates of
            ' r.
            g.ResetTransform()
        End If
        sf.Dispose()

        DrawKeisen(g, r)
    End Sub

    ''' <summary>
    ''' General is treated as top and left, and any other value keeps the StringFormat defaults.
    ''' PaintCell disposes the result.
    ''' </summary>
    Protected Function GetStringFormat(ByVal Appearance As FarPoint.Win.Spread.Appearance) As System.Drawing.StringFormat
        Dim sf As New System.Drawing.StringFormat()

        Select Case Appearance.VerticalAlignment
            Case FarPoint.Win.Spread.CellVerticalAlignment.General, FarPoint.Win.Spread.CellVerticalAlignment.Top
                sf.LineAlignment = System.Drawing.StringAlignment.Near
            Case FarPoint.Win.Spread.CellVerticalAlignment.Center
                sf.LineAlignment = System.Drawing.StringAlignment.Center
            Case FarPoint.Win.Spread.CellVerticalAlignment.Bottom
                sf.LineAlignment = System.Drawing.StringAlignment.Far
        End Select

        Select Case Appearance.HorizontalAlignment
            Case FarPoint.Win.Spread.CellHorizontalAlignment.General, FarPoint.Win.Spread.CellHorizontalAlignment.Left
                sf.Alignment = System.Drawing.StringAlignment.Near
            Case FarPoint.Win.Spread.CellHorizontalAlignment.Center
                sf.Alignment = System.Drawing.StringAlignment.Center
            Case FarPoint.Win.Spread.CellHorizontalAlignment.Right
                sf.Alignment = System.Drawing.StringAlignment.Far
        End Select

        Return sf
    End Function

    Protected Function GetFont(ByVal Appearance As FarPoint.Win.Spread.Appearance, ByVal zoomFactor As Single) As System.Drawing.Font
        Dim fontSize As Single = CSng(GetFontSize(zoomFactor))
        Return New System.Drawing.Font(Appearance.Font.Name, Appearance.Font.Size * zoomFactor, Appearance.Font.Style, System.Drawing.GraphicsUnit.Pixel, CByte(1), Appearance.Font.GdiVerticalFont)
    End Function

    Protected Function GetFontSize(ByVal zoomFactor As Single) As Object
        ' With OriginalSize 11 this gives 11 / 2 * 4/3 ≈ 7.33, and at zoom 1.5 it gives 11.0. The
        ' value is returned boxed as Object.
        Dim size As Single = CSng(OriginalSize / 2.0F * 1.3333333333333333)
        size *= zoomFactor
        Return size
    End Function

    Public Sub DrawKeisen(ByVal g As System.Drawing.Graphics, ByVal r As System.Drawing.Rectangle)
        Dim intHeight As Integer
        Dim keisen As TsutiKeisenType
        Dim rectKeisen As System.Drawing.Rectangle
        Dim intWidth As Integer = r.Width
        intHeight = r.Height

        ' The rectangle starts one pixel up and left and grows by one pixel, except where the span
        ' ends on the sheet's last row. For example, row 3 with RowSpan 2 in a 5-row sheet ends at
        ' row 4, so the height stays r.Height.
        If Row + FpSpread.ActiveSheet.Cells(Row, Col).RowSpan - 1 <> FpSpread.ActiveSheet.RowCount - 1 Then
            intHeight += 1
        End If

        ' The same rule applies to the last column.
        If Col + FpSpread.ActiveSheet.Cells(Row, Col).ColumnSpan - 1 <> FpSpread.ActiveSheet.ColumnCount - 1 Then
            intWidth += 1
        End If

        rectKeisen = New System.Drawing.Rectangle(r.Left - 1, r.Top - 1, intWidth, intHeight)

        keisen = GetKeisenType()
        keisen.Draw(g, rectKeisen, True, False)

        ' Each diagonal spans the widened rectangle, and a weight of None skips it.
        If keisen.LeftBottomToRightTop <> mdlDefine.EnumLineWeight.None Then
            Using pen As System.Drawing.Pen = Entity.CreatePen(keisen.LeftBottomToRightTop, True)
                g.DrawLine(pen, New System.Drawing.Point(rectKeisen.Left, rectKeisen.Bottom), New System.Drawing.Point(rectKeisen.Right, rectKeisen.Top))
            End Using
        End If

        If keisen.LeftTopToRightBottom <> mdlDefine.EnumLineWeight.None Then
            Using pen As System.Drawing.Pen = Entity.CreatePen(keisen.LeftTopToRightBottom, True)
                g.DrawLine(pen, New System.Drawing.Point(rectKeisen.Left, rectKeisen.Top), New System.Drawing.Point(rectKeisen.Right, rectKeisen.Bottom))
            End Using
        End If
    End Sub

    Public Function GetKeisenType() As TsutiKeisenType
        Dim cell As TsuikaTextCell
        Dim keisen As New TsutiKeisenType(KeisenType)

        ' An unmerged cell uses its own lines. For a merged cell, cell (2, 1) with ColumnSpan 3
        ' takes its right line from (2, 3), and with RowSpan 2 it takes its bottom line from (3,
        ' 1); its left and top lines stay its own. Those cells must hold a TsuikaTextCell, or the
        ' cast fails.
        If Not (FpSpread.ActiveSheet.Cells(Row, Col).RowSpan <> 1 OrElse FpSpread.ActiveSheet.Cells(Row, Col).ColumnSpan <> 1) Then
            Return keisen
        Else
            cell = CType(FpSpread.ActiveSheet.Cells(Row, Col + FpSpread.ActiveSheet.Cells(Row, Col).ColumnSpan - 1).CellType, TsuikaTextCell)
            keisen.Right = cell.KeisenType.Right

            cell = CType(FpSpread.ActiveSheet.Cells(Row + FpSpread.ActiveSheet.Cells(Row, Col).RowSpan - 1, Col).CellType, TsuikaTextCell)
            keisen.Bottom = cell.KeisenType.Bottom

            Return keisen
        End If
    End Function

End Class
