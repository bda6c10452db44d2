' Paints a spreadsheet cell's value as vertical, right-to-left text. It maps the cell's vertical
' and horizontal alignment onto a vertical StringFormat, scales the drawing for the grid's zoom,
' and then draws the cell's rule lines. The value goes through Entity.DrawTategaki, or through
' Entity.DrawKintoWarituke when VKintoWarituke or HKintoWarituke is not -1.
Imports FarPoint.Win.Spread

Public Class VerticalTextCell
    Inherits TsuikaTextCell

    Public Sub New(prmSpread As ComSpread.ComSpread, intRow As Integer, intCol As Integer)
        MyBase.New(prmSpread, intRow, intCol)
    End Sub

    Public Overrides Sub PaintCell(g As Graphics, r As Rectangle, appearance As FarPoint.Win.Spread.Appearance, value As Object, isSelected As Boolean, isLocked As Boolean, zoomFactor As Single)
        Dim brsBack As Brush = New SolidBrush(appearance.BackColor)
        Dim brsFore As Brush = New SolidBrush(appearance.ForeColor)
        g.FillRectangle(brsBack, r)
        Dim sfFormat As StringFormat
        ' The target rectangle is divided by the zoom factor and the Graphics is later scaled back
        ' up by it, so text and font scale together. Example: r = (100, 40, 60, 200) at zoom 2
        ' becomes (50, 20, 30, 100), which the transform draws at the original pixels.
        Dim rectZoom As Rectangle = New Rectangle(CInt(r.Left / zoomFactor), CInt(r.Top / zoomFactor), CInt(r.Width / zoomFactor), CInt(r.Height / zoomFactor))
        sfFormat = New StringFormat
        sfFormat.FormatFlags = StringFormatFlags.DirectionRightToLeft Or StringFormatFlags.DirectionVertical

        ' CStr on an enum yields its numeric value, so the key is the two numbers joined. In
        ' vertical text, Alignment runs down the column and LineAlignment runs across columns,
        ' where right-to-left makes Near the right edge; Left therefore maps to Far and Right to
        ' Near. Unlisted alignments keep the default Near/Near, which is top and right.
        Select Case CStr(appearance.VerticalAlignment) & CStr(appearance.HorizontalAlignment)
            Case CStr(CellVerticalAlignment.Bottom) & CStr(CellHorizontalAlignment.Center)
                sfFormat.Alignment = StringAlignment.Far
                sfFormat.LineAlignment = StringAlignment.Center
            Case CStr(CellVerticalAlignment.Bottom) & CStr(CellHorizontalAlignment.Left)
                sfFormat.Alignment = StringAlignment.Far
                sfFormat.LineAlignment = StringAlignment.Far
            Case CStr(CellVerticalAlignment.Bottom) & CStr(CellHorizontalAlignment.Right)
                sfFormat.Alignment = StringAlignment.Far
                sfFormat.LineAlignment = StringAlignment.Near
            Case CStr(CellVerticalAlignment.Center) & CStr(CellHorizontalAlignment.Center)
                sfFormat.Alignment = StringAlignment.Center
                sfFormat.LineAlignment = StringAlignment.Center
            Case CStr(CellVerticalAlignment.Center) & CStr(CellHorizontalAlignment.Left)
                sfFormat.Alignment = StringAlignment.Center
                sfFormat.LineAlignment = StringAlignment.Far
            Case CStr(CellVerticalAlignment.Center) & CStr(CellHorizontalAlignment.Right)
                sfFormat.Alignment = StringAlignment.Center
                sfFormat.LineAlignment = StringAlignment.Near
            Case CStr(CellVerticalAlignment.Top) & CStr(CellHorizontalAlignment.Center)
                sfFormat.Alignment = StringAlignment.Near
                sfFormat.LineAlignment = StringAlignment.Center
            Case CStr(CellVerticalAlignment.Top) & CStr(CellHorizontalAlignment.Left)
                sfFormat.Alignment = StringAlignment.Near
                sfFormat.LineAlignment = StringAlignment.Far
            Case CStr(CellVerticalAlignment.Top) & CStr(CellHorizontalAlignment.Right)
                sfFormat.Alignment = StringAlignment.Near
                sfFormat.LineAlignment = StringAlignment.Near
        End Select

        ' A Nothing value paints only the background and the rule lines.
        If value IsNot Nothing Then
            If VKintoWarituke = -1 AndAlso HKintoWarituke = -1 Then
                g.ScaleTransform(zoomFactor, zoomFactor)
                Entity.DrawTategaki(g, value.ToString(), appearance.Font, brsFore, rectZoom, sfFormat)
                ' The transform is reset after drawing so that DrawKeisen below works in unscaled
                ' coordinates with the original r.
                g.ResetTransform()
            Else
                g.ScaleTransform(zoomFactor, zoomFactor)
                Entity.DrawKintoWarituke(g, appearance.Font, value.ToString(), rectZoom, sfFormat, HKintoWarituke, VKintoWarituke)
                g.ResetTransform()
            End If
        End If
        brsBack.Dispose()
        brsFore.Dispose()
        sfFormat.Dispose()
        DrawKeisen(g, r)
    End Sub

End Class
