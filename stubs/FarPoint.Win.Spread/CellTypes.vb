' Stand-in for FarPoint.Win.Spread.CellType (the commercial grid's cell types): how a cell is painted, shown as text and edited.
Namespace FarPoint.Win.Spread.CellType
    Public Enum EditorValue : ItemData : End Enum
    Public Enum EditorFocusCursorPosition : AtEnd : End Enum

    ''' <summary>Root of the cell types: paints the value as text and edits it in the grid's text box.</summary>
    Public Class BaseCellType
        Friend Shared ReadOnly Plain As New TextCellType
        Public Overridable Sub PaintCell(g As Graphics, r As Rectangle, appearance As Appearance, value As Object, isSelected As Boolean, isLocked As Boolean, zoomFactor As Single)
            Using b As New SolidBrush(appearance.BackColor) : g.FillRectangle(b, r) : End Using
            DrawText(g, r, appearance, Format(value), zoomFactor, False)
        End Sub
        Friend Overridable Function Format(v As Object) As String
            Return If(v Is Nothing, "", v.ToString())
        End Function
        Friend Overridable Function Parse(s As String) As Object
            Return s
        End Function
        ''' <summary>The grid's editor set up for this type, or Nothing when the type is not edited as text.</summary>
        Friend Overridable Function Editor(sp As FpSpread) As Control
            sp.TextEditor.MaxLength = 32767 : sp.TextEditor.WordWrap = False
            Return sp.TextEditor
        End Function
        Friend Overridable Function Accepts(ch As Char) As Boolean
            Return True
        End Function
        ''' <summary>True for types whose value a click or the space key turns over.</summary>
        Friend Overridable ReadOnly Property Toggles As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Shared Function IsTrue(v As Object) As Boolean
            Try
                Return CBool(v)
            Catch
                Return False
            End Try
        End Function
        Friend Shared Function Align(h As CellHorizontalAlignment) As StringAlignment
            Return If(h = CellHorizontalAlignment.Center, StringAlignment.Center, If(h = CellHorizontalAlignment.Right, StringAlignment.Far, StringAlignment.Near))
        End Function
        Friend Shared Sub DrawText(g As Graphics, r As Rectangle, ap As Appearance, s As String, zoom As Single, wrap As Boolean)
            Using sf As New StringFormat, b As New SolidBrush(ap.ForeColor), f As New Font(ap.Font.FontFamily, ap.Font.Size * zoom, ap.Font.Style)
                sf.Alignment = Align(ap.HorizontalAlignment)
                sf.LineAlignment = If(ap.VerticalAlignment = CellVerticalAlignment.Center, StringAlignment.Center, If(ap.VerticalAlignment = CellVerticalAlignment.Bottom, StringAlignment.Far, StringAlignment.Near))
                If Not wrap Then sf.FormatFlags = StringFormatFlags.NoWrap
                ' Mono's DrawString sets right-aligned text flush with the box, where the cell's border covers its last glyph.
                If sf.Alignment = StringAlignment.Far Then r.Width -= 2
                g.DrawString(s, f, b, r, sf)
            End Using
        End Sub
    End Class

    ''' <summary>Text cell: a background picture, and when set up by a helper, line breaks, wrapping and a length limit.</summary>
    Public Class TextCellType : Inherits BaseCellType
        Friend Multi, Wrap As Boolean, MaxLen As Integer
        Public Property BackgroundImage As Picture
        Public Property FocusPosition As EditorFocusCursorPosition?
        Public Overrides Sub PaintCell(g As Graphics, r As Rectangle, appearance As Appearance, value As Object, isSelected As Boolean, isLocked As Boolean, zoomFactor As Single)
            Using b As New SolidBrush(appearance.BackColor) : g.FillRectangle(b, r) : End Using
            If BackgroundImage IsNot Nothing AndAlso BackgroundImage.Img IsNot Nothing Then
                Dim im = BackgroundImage.Img
                g.DrawImage(im, r.Left + (r.Width - im.Width) \ 2, r.Top + (r.Height - im.Height) \ 2, im.Width, im.Height)
            End If
            DrawText(g, r, appearance, Format(value), zoomFactor, Wrap)
        End Sub
        Friend Overrides Function Parse(s As String) As Object
            Return If(Multi, s, s.Replace(vbCr, "").Replace(vbLf, ""))
        End Function
        Friend Overrides Function Editor(sp As FpSpread) As Control
            MyBase.Editor(sp)
            If MaxLen > 0 Then sp.TextEditor.MaxLength = MaxLen
            sp.TextEditor.WordWrap = Wrap
            Return sp.TextEditor
        End Function
    End Class
End Namespace
