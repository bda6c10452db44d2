' Stand-in for FarPoint.Win, the shared types of the commercial grid: cell borders, text orientation and a cell type's picture.
Namespace FarPoint.Win
    Public Enum ComplexBorderSideStyle : None : ThinLine : End Enum
    Public Enum TextOrientation : Horizontal : TextHorizontal : End Enum
    Public Enum RenderStyle : Normal : End Enum
    Public Enum HorizontalAlignment : Center : End Enum
    Public Enum VerticalAlignment : Center : End Enum

    ''' <summary>An image drawn centred in the cell.</summary>
    Public Class Picture
        Friend ReadOnly Img As Image
        Public Sub New(image As Image, style As RenderStyle, backColor As Color, transparency As Integer, h As HorizontalAlignment, v As VerticalAlignment)
            Img = image
        End Sub
    End Class

    ''' <summary>Lines round a cell; r's edges are the lines (the cell's grid lines).</summary>
    Public MustInherit Class Border
        Friend MustOverride Sub Draw(g As Graphics, r As Rectangle)
    End Class

    Public Class LineBorder : Inherits Border
        Private ReadOnly _c As Color
        Public Sub New(color As Color)
            _c = color
        End Sub
        Friend Overrides Sub Draw(g As Graphics, r As Rectangle)
            Using p As New Pen(_c) : g.DrawRectangle(p, r) : End Using
        End Sub
    End Class

    Public Class ComplexBorderSide
        Friend ReadOnly Style As ComplexBorderSideStyle, Color As Color, W As Integer
        Public Sub New(style As ComplexBorderSideStyle)
            Me.New(style, Drawing.Color.Black)
        End Sub
        Public Sub New(style As ComplexBorderSideStyle, color As Color)
            Me.New(style, color, 1)
        End Sub
        Friend Sub New(style As ComplexBorderSideStyle, color As Color, width As Integer)
            Me.Style = style : Me.Color = color : W = width
        End Sub
        Friend Sub Draw(g As Graphics, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
            If Style = ComplexBorderSideStyle.None Then Return
            Using p As New Pen(Color, W) : g.DrawLine(p, x1, y1, x2, y2) : End Using
        End Sub
    End Class

    Public Class ComplexBorder : Inherits Border
        Friend ReadOnly L, T, R, B As ComplexBorderSide
        Public Sub New(left As ComplexBorderSide, top As ComplexBorderSide, right As ComplexBorderSide, bottom As ComplexBorderSide)
            L = left : T = top : R = right : B = bottom
        End Sub
        Friend Overrides Sub Draw(g As Graphics, rc As Rectangle)
            L.Draw(g, rc.Left, rc.Top, rc.Left, rc.Bottom) : T.Draw(g, rc.Left, rc.Top, rc.Right, rc.Top)
            R.Draw(g, rc.Right, rc.Top, rc.Right, rc.Bottom) : B.Draw(g, rc.Left, rc.Bottom, rc.Right, rc.Bottom)
        End Sub
    End Class
End Namespace
