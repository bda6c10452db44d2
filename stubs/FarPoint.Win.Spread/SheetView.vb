' Stand-in for FarPoint.Win.Spread.SheetView (the commercial grid's sheet) with its cells, columns, rows and headers.
Imports System.Runtime.CompilerServices
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Namespace FarPoint.Win.Spread
    ''' <summary>Cell, column or row: keeps what was set, by property name, and tells the grid.</summary>
    Public MustInherit Class SheetPart
        Friend S As SheetView, R, C As Integer
        Private ReadOnly _p As New Dictionary(Of String, Object)
        Friend Function G(Of T)(d As T, <CallerMemberName> Optional k As String = Nothing) As T
            Dim v As Object = Nothing
            Return If(_p.TryGetValue(k, v), DirectCast(v, T), d)
        End Function
        Friend Sub P(v As Object, <CallerMemberName> Optional k As String = Nothing)
            _p(k) = v : S.Touch()
        End Sub
    End Class

    Public Class Column : Inherits SheetPart
        Public Property Width As Single
            Get
                Return G(60.0F)
            End Get
            Set(v As Single)
                P(v)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return G(True)
            End Get
            Set(v As Boolean)
                P(v)
            End Set
        End Property
        Public Property Locked As Boolean
            Get
                Return G(False)
            End Get
            Set(v As Boolean)
                P(v)
            End Set
        End Property
        Public Property Resizable As Boolean
            Get
                Return G(True)
            End Get
            Set(v As Boolean)
                P(v)
            End Set
        End Property
        Public Property CellType As BaseCellType
            Get
                Return G(Of BaseCellType)(Nothing)
            End Get
            Set(v As BaseCellType)
                P(v)
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return G(CellHorizontalAlignment.General)
            End Get
            Set(v As CellHorizontalAlignment)
                P(v)
            End Set
        End Property
        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return G(CellVerticalAlignment.General)
            End Get
            Set(v As CellVerticalAlignment)
                P(v)
            End Set
        End Property
    End Class

    Public Class Row : Inherits SheetPart
        Public Property Height As Single
            Get
                Return G(20.0F)
            End Get
            Set(v As Single)
                P(v)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return G(True)
            End Get
            Set(v As Boolean)
                P(v)
            End Set
        End Property
    End Class

    ''' <summary>A cell; what it does not set comes from its column.</summary>
    Public Class Cell : Inherits SheetPart
        Private ReadOnly Property Col As Column
            Get
                Return S.Columns(C)
            End Get
        End Property
        Public Property Value As Object
            Get
                Return G(Of Object)(Nothing)
            End Get
            Set(v As Object)
                P(v) : If S.Owner IsNot Nothing Then S.Owner.ValueSet(Me)
            End Set
        End Property
        ''' <summary>The value as shown; while the cell is edited, the editor's text.</summary>
        Public Property Text As String
            Get
                If S.Owner IsNot Nothing AndAlso S.Owner.EditCellOf Is Me Then Return S.Owner.EditingControl.Text
                Return Kind.Format(Value)
            End Get
            Set(v As String)
                Value = Kind.Parse(v)
            End Set
        End Property
        Public Property Tag As Object
            Get
                Return G(Of Object)(Nothing)
            End Get
            Set(v As Object)
                P(v)
            End Set
        End Property
        Public Property CellType As BaseCellType
            Get
                Return G(Col.CellType)
            End Get
            Set(v As BaseCellType)
                P(v)
            End Set
        End Property
        Public Property Locked As Boolean
            Get
                Return G(Col.Locked)
            End Get
            Set(v As Boolean)
                P(v)
            End Set
        End Property
        Public Property HorizontalAlignment As CellHorizontalAlignment
            Get
                Return G(Col.HorizontalAlignment)
            End Get
            Set(v As CellHorizontalAlignment)
                P(v)
            End Set
        End Property
        Public Property VerticalAlignment As CellVerticalAlignment
            Get
                Return G(Col.VerticalAlignment)
            End Get
            Set(v As CellVerticalAlignment)
                P(v)
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return G(SystemColors.Window)
            End Get
            Set(v As Color)
                P(v)
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return G(SystemColors.WindowText)
            End Get
            Set(v As Color)
                P(v)
            End Set
        End Property
        Public Property Font As Font
            Get
                Return G(If(S.Owner IsNot Nothing, S.Owner.Font, Control.DefaultFont))
            End Get
            Set(v As Font)
                P(v)
            End Set
        End Property
        Public Property Border As Border
            Get
                Return G(Of Border)(Nothing)
            End Get
            Set(v As Border)
                P(v)
            End Set
        End Property
        Public Property ImeMode As ImeMode
            Get
                Return G(ImeMode.NoControl)
            End Get
            Set(v As ImeMode)
                P(v)
            End Set
        End Property
        Public Property TabStop As Boolean
            Get
                Return G(True)
            End Get
            Set(v As Boolean)
                P(v)
            End Set
        End Property
        Public Property RowSpan As Integer
            Get
                Return G(1)
            End Get
            Set(v As Integer)
                P(v)
            End Set
        End Property
        Public Property ColumnSpan As Integer
            Get
                Return G(1)
            End Get
            Set(v As Integer)
                P(v)
            End Set
        End Property
        Friend ReadOnly Property Kind As BaseCellType
            Get
                Return If(CellType, BaseCellType.Plain)
            End Get
        End Property
    End Class

    ''' <summary>Columns or rows by index, made when first asked for.</summary>
    Public Class PartList(Of T As {SheetPart, New})
        Private ReadOnly _s As SheetView, _d As New Dictionary(Of Integer, T)
        Friend Sub New(s As SheetView)
            _s = s
        End Sub
        Default Public ReadOnly Property Item(i As Integer) As T
            Get
                Dim x As T = Nothing
                If Not _d.TryGetValue(i, x) Then x = New T With {.S = _s, .R = i, .C = i} : _d(i) = x
                Return x
            End Get
        End Property
        Public Function [Get](i As Integer) As T
            Return Item(i)
        End Function
        Public ReadOnly Property [Default] As T
            Get
                Return Item(-1)
            End Get
        End Property
        Friend Sub Trim(n As Integer)
            For Each k In _d.Keys.Where(Function(i) i >= n).ToList() : _d.Remove(k) : Next
        End Sub
    End Class

    Public Class Cells
        Private ReadOnly _s As SheetView
        Friend ReadOnly D As New Dictionary(Of Long, Cell)
        Friend Sub New(s As SheetView)
            _s = s
        End Sub
        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Dim x As Cell = Nothing, k = (CLng(row) << 20) Or column
                If Not D.TryGetValue(k, x) Then x = New Cell With {.S = _s, .R = row, .C = column} : D(k) = x
                Return x
            End Get
        End Property
        Public Function [Get](row As Integer, column As Integer) As Cell
            Return Item(row, column)
        End Function
    End Class

    Public Class SheetHeader
        Friend ReadOnly S As SheetView
        Private _visible As Boolean = True
        Friend Sub New(s As SheetView)
            Me.S = s : Columns = New PartList(Of Column)(s)
        End Sub
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(v As Boolean)
                _visible = v : S.Touch()
            End Set
        End Property
        Public Property RowCount As Integer
        Public ReadOnly Property Columns As PartList(Of Column)
    End Class

    ''' <summary>One sheet of the grid: its cells, sizes, headers, frozen part and active cell.</summary>
    Public Class SheetView
        Implements ComponentModel.ISupportInitialize
        Friend Owner As FpSpread
        Friend Sel As Rectangle
        Private _nr, _nc, _fr, _fc As Integer
        Public Property Cells As Cells
        Public Property Columns As PartList(Of Column)
        Public Property Rows As PartList(Of Row)
        Public Property RowHeader As SheetHeader
        Public Property ColumnHeader As SheetHeader
        Public Property ColumnFooter As SheetHeader
        Public Property SheetName As String
        Public Property ReferenceStyle As ReferenceStyle
        Public Property OperationMode As OperationMode
        Public Property SelectionPolicy As SelectionPolicy
        Public Property SelectionUnit As SelectionUnit
        Public Property ActiveRowIndex As Integer
        Public Property ActiveColumnIndex As Integer

        Public Sub New()
            Reset()
        End Sub
        Public Sub Reset()
            Cells = New Cells(Me) : Columns = New PartList(Of Column)(Me) : Rows = New PartList(Of Row)(Me)
            RowHeader = New SheetHeader(Me) : ColumnHeader = New SheetHeader(Me) : ColumnFooter = New SheetHeader(Me)
            _nr = 0 : _nc = 0 : _fr = 0 : _fc = 0 : Sel = Rectangle.Empty
            ReferenceStyle = ReferenceStyle.A1 : OperationMode = OperationMode.Normal : SelectionUnit = SelectionUnit.Cell
            Touch()
        End Sub
        Friend Sub Touch()
            If Owner IsNot Nothing Then Owner.SheetChanged()
        End Sub

        Public Property RowCount As Integer
            Get
                Return _nr
            End Get
            Set(v As Integer)
                _nr = v : Rows.Trim(v)
                For Each k In Cells.D.Where(Function(x) x.Value.R >= v).Select(Function(x) x.Key).ToList() : Cells.D.Remove(k) : Next
                Touch()
            End Set
        End Property
        Public Property ColumnCount As Integer
            Get
                Return _nc
            End Get
            Set(v As Integer)
                _nc = v : Columns.Trim(v)
                For Each k In Cells.D.Where(Function(x) x.Value.C >= v).Select(Function(x) x.Key).ToList() : Cells.D.Remove(k) : Next
                Touch()
            End Set
        End Property
        Public Property FrozenRowCount As Integer
            Get
                Return _fr
            End Get
            Set(v As Integer)
                _fr = v : Touch()
            End Set
        End Property
        Public Property FrozenColumnCount As Integer
            Get
                Return _fc
            End Get
            Set(v As Integer)
                _fc = v : Touch()
            End Set
        End Property
        Public Property RowHeaderVisible As Boolean
            Get
                Return RowHeader.Visible
            End Get
            Set(v As Boolean)
                RowHeader.Visible = v
            End Set
        End Property
        Public Property ColumnHeaderVisible As Boolean
            Get
                Return ColumnHeader.Visible
            End Get
            Set(v As Boolean)
                ColumnHeader.Visible = v
            End Set
        End Property

        Public ReadOnly Property ActiveCell As Cell
            Get
                Return If(ActiveRowIndex < 0 OrElse ActiveColumnIndex < 0, Nothing, Cells(ActiveRowIndex, ActiveColumnIndex))
            End Get
        End Property
        Public Sub SetActiveCell(row As Integer, column As Integer)
            ActiveRowIndex = row : ActiveColumnIndex = column
            If Owner IsNot Nothing Then Owner.ActiveMoved()
        End Sub
        Public Sub AddSelection(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Sel = New Rectangle(column, row, columnCount, rowCount) : Touch()
        End Sub
        Public Sub ClearSelection()
            Sel = Rectangle.Empty : Touch()
        End Sub
        ''' <summary>The selected block; with none, the active cell; Nothing without an active cell.</summary>
        Public Function GetSelection(index As Integer) As CellRange
            If Not Sel.IsEmpty Then Return New CellRange(Sel.Y, Sel.X, Sel.Height, Sel.Width)
            Return If(ActiveCell Is Nothing, Nothing, New CellRange(ActiveRowIndex, ActiveColumnIndex, 1, 1))
        End Function

        ''' <summary>The cell whose span covers (r, c), or that cell itself.</summary>
        Friend Function Anchor(r As Integer, c As Integer) As Cell
            For Each x In Cells.D.Values
                If (x.RowSpan > 1 OrElse x.ColumnSpan > 1) AndAlso r >= x.R AndAlso r < x.R + x.RowSpan AndAlso c >= x.C AndAlso c < x.C + x.ColumnSpan Then Return x
            Next
            Return Cells(r, c)
        End Function
        Friend Function Shown(r As Integer, c As Integer) As Boolean
            Return Rows(r).Visible AndAlso Rows(r).Height > 0 AndAlso Columns(c).Visible AndAlso Columns(c).Width > 0
        End Function

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
