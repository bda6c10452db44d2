' Stand-in for the small types of FarPoint.Win.Spread (the commercial grid): enums, key maps, renderers, scroll bars, event args.
Namespace FarPoint.Win.Spread
    Public Enum CellHorizontalAlignment : General : Left : Center : Right : End Enum
    Public Enum CellVerticalAlignment : General : Top : Center : Bottom : End Enum
    Public Enum ScrollBarPolicy : AsNeeded : Always : Never : End Enum
    Public Enum SplitBoxPolicy : Never : End Enum
    Public Enum ScrollBarTrackPolicy : Both : End Enum
    Public Enum SpreadPanningMode : Both : None : Never : Panning : PanEntire : Off : Horizontal : Disabled : End Enum
    Public Enum BorderCollapse : Separate : Collapse : Clip : End Enum
    Public Enum OperationMode : Normal : SingleSelect : End Enum
    Public Enum InputMapMode : WhenFocused : WhenAncestorOfFocused : End Enum
    Public Enum SpreadActions : ClipboardCopyAsStringSkipHidden : End Enum

    Public Class Keystroke
        Friend ReadOnly KeyData As Keys
        Public Sub New(key As Keys, modifiers As Keys)
            KeyData = key Or modifiers
        End Sub
    End Class

    ''' <summary>Keystroke to action (a SpreadActions value or an action name the grid knows).</summary>
    Public Class InputMap
        Friend ReadOnly Map As New Dictionary(Of Keys, Object)
        Public Sub Put(keystroke As Keystroke, action As Object)
            Map(keystroke.KeyData) = action
        End Sub
    End Class

    Public Class DefaultScrollBarRenderer
        Public Property Buttons As FpScrollBarButtonCollection
    End Class
    Public Class FpScrollBarButtonCollection
        Public Sub New(buttons As String) : End Sub
    End Class
    Public Class SpreadHScrollBar : Inherits HScrollBar
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Renderer As DefaultScrollBarRenderer
    End Class
    Public Class SpreadVScrollBar : Inherits VScrollBar
        Public Property Buttons As FpScrollBarButtonCollection
        Public Property Renderer As DefaultScrollBarRenderer
    End Class

    ''' <summary>Active cell outline in one colour and thickness.</summary>
    Public Class SolidFocusIndicatorRenderer
        Friend ReadOnly Color As Color, Thickness As Integer
        Public Sub New(color As Color, thickness As Integer)
            Me.Color = color : Me.Thickness = Math.Max(thickness, 1)
        End Sub
    End Class
    ''' <summary>Active cell outline as a dotted focus rectangle.</summary>
    Public Class DefaultFocusIndicatorRenderer
        Public Sub New(thickness As Integer) : End Sub
    End Class

    Public Class LeaveCellEventArgs : Inherits EventArgs
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Public Sub New(row As Integer, column As Integer)
            Me.Row = row : Me.Column = column
        End Sub
    End Class
    Public Class SelectionChangedEventArgs : Inherits EventArgs : End Class

    Public Class SheetViewCollection : Inherits ObjectModel.Collection(Of SheetView)
        Private ReadOnly _owner As FpSpread
        Friend Sub New(owner As FpSpread)
            _owner = owner
        End Sub
        Public Sub AddRange(sheets As SheetView())
            For Each s In sheets : Add(s) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As SheetView)
            item.Owner = _owner : MyBase.InsertItem(index, item) : _owner.SheetChanged()
        End Sub
    End Class

    Public Class Appearance
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property HorizontalAlignment As CellHorizontalAlignment
        Public Property VerticalAlignment As CellVerticalAlignment
    End Class
End Namespace
Namespace FarPoint.Win.Spread.Model
    Public Enum ReferenceStyle : A1 : R1C1 : End Enum
    Public Enum SelectionPolicy : [Single] : End Enum
    Public Enum SelectionUnit : Cell : Row : End Enum

    ''' <summary>A block of cells: first row and column and how many of each.</summary>
    Public Class CellRange
        Public ReadOnly Row, Column, RowCount, ColumnCount As Integer
        Public Sub New(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Me.Row = row : Me.Column = column : Me.RowCount = rowCount : Me.ColumnCount = columnCount
        End Sub
    End Class
End Namespace
