' Stand-in for Microsoft.Office.Interop.Excel (Excel automation): the workbooks are read and
' written in-process through NPOI; no Excel runs. ComControl.ComExcel shares Workbook.
Imports System.IO
Imports NPOI.SS.UserModel
Imports NPOI.HSSF.UserModel
Imports NPOI.XSSF.UserModel
Imports Microsoft.Office.Core

Namespace Microsoft.Office.Interop.Excel
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks
        Public Property DisplayAlerts As Boolean = True
        Public Property Visible As Boolean
        ''' <summary>Closes the open books unsaved; no process to end.</summary>
        Public Sub Quit()
            Workbooks.Close()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly Books As New List(Of Workbook)
        Public Function Open(Filename As String) As Workbook
            Dim b As New Workbook(Filename) With {.Owner = Books}
            Books.Add(b)
            Return b
        End Function
        Public Function Item(Index As Integer) As Workbook
            Return Books(Index - 1)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return Books.Count
            End Get
        End Property
        Public Sub Close()
            Books.Clear()
        End Sub
    End Class

    Public Class Workbook
        Friend Book As IWorkbook
        Friend Owner As List(Of Workbook)
        Private ReadOnly FileName As String
        Private ReadOnly Styles As New Dictionary(Of String, ICellStyle)
        Private ReadOnly Pending As New Dictionary(Of ICell, List(Of KeyValuePair(Of String, Action(Of ICellStyle))))

        Friend Sub New(path As String)
            FileName = path
            Book = WorkbookFactory.Create(New MemoryStream(File.ReadAllBytes(path)))
        End Sub
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return New Sheets(Me)
            End Get
        End Property
        Public Sub Save()
            Flush()
            For i As Integer = 0 To Book.NumberOfSheets - 1
                Book.GetSheetAt(i).IsSelected = (i = 0)
            Next
            Book.SetActiveSheet(0)
            Using fs As New FileStream(FileName, FileMode.Create)
                Book.Write(fs)
            End Using
        End Sub
        Public Sub Close()
            If Owner IsNot Nothing Then Owner.Remove(Me)
        End Sub
        ''' <summary>Queues a style change of the cell; Flush gives each changed cell one copy of its
        ''' style with all its changes (equal changes share a copy: an .xls holds at most 4000 styles).</summary>
        Friend Sub Restyle(c As ICell, key As String, edit As Action(Of ICellStyle))
            Dim l As List(Of KeyValuePair(Of String, Action(Of ICellStyle))) = Nothing
            If Not Pending.TryGetValue(c, l) Then
                l = New List(Of KeyValuePair(Of String, Action(Of ICellStyle)))
                Pending(c) = l
            End If
            l.Add(New KeyValuePair(Of String, Action(Of ICellStyle))(key, edit))
        End Sub
        Friend Sub Flush()
            For Each p In Pending
                Dim k As String = p.Key.CellStyle.Index & "|" & String.Join("|", p.Value.Select(Function(e) e.Key)), s As ICellStyle = Nothing
                If Not Styles.TryGetValue(k, s) Then
                    s = Book.CreateCellStyle()
                    s.CloneStyleFrom(p.Key.CellStyle)
                    For Each e In p.Value
                        e.Value.Invoke(s)
                    Next
                    Styles(k) = s
                End If
                p.Key.CellStyle = s
            Next
            Pending.Clear()
        End Sub
        Friend Shared Function GetCell(sh As ISheet, r As Integer, c As Integer) As ICell
            Dim row As IRow = If(sh.GetRow(r), sh.CreateRow(r))
            Return If(row.GetCell(c), row.CreateCell(c))
        End Function
    End Class

    Public Class Sheets
        Private ReadOnly Bk As Workbook
        Friend Sub New(b As Workbook)
            Bk = b
        End Sub
        ''' <summary>By 1-based number or by name.</summary>
        Default Public ReadOnly Property Item(Index As Object) As Worksheet
            Get
                Dim sh As ISheet = If(TypeOf Index Is String, Bk.Book.GetSheet(CStr(Index)), Bk.Book.GetSheetAt(CInt(Index) - 1))
                If sh Is Nothing Then Throw New ArgumentException(CStr(Index))
                Return New Worksheet(Bk, sh)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Bk As Workbook, Sh As ISheet
        Friend Sub New(b As Workbook, s As ISheet)
            Bk = b : Sh = s
        End Sub
        Public ReadOnly Property Cells(RowIndex As Integer, ColumnIndex As Integer) As Range
            Get
                Return New Range(Me, RowIndex - 1, ColumnIndex - 1)
            End Get
        End Property
        Public ReadOnly Property Shapes As Shapes
            Get
                Return New Shapes(Me)
            End Get
        End Property
        ''' <summary>Column width and row height in points.</summary>
        Friend Function ColW(c As Integer) As Double
            Return Sh.GetColumnWidthInPixels(c) * 0.75
        End Function
        Friend Function RowH(r As Integer) As Double
            Dim row As IRow = Sh.GetRow(r)
            Return If(row Is Nothing, Sh.DefaultRowHeightInPoints, row.HeightInPoints)
        End Function
        Friend Function Sum(size As Func(Of Integer, Double), n As Integer) As Double
            For i As Integer = 0 To n - 1
                Sum += size(i)
            Next
        End Function
        ''' <summary>The cell anchor of a rectangle given in points.</summary>
        Friend Function Anchor(l As Double, t As Double, w As Double, h As Double) As IClientAnchor
            Dim c1, c2, r1, r2 As Integer, x1, x2, y1, y2 As Double
            Locate(l, AddressOf ColW, c1, x1) : Locate(l + w, AddressOf ColW, c2, x2)
            Locate(t, AddressOf RowH, r1, y1) : Locate(t + h, AddressOf RowH, r2, y2)
            If TypeOf Sh Is HSSFSheet Then
                ' .xls offsets are 1/1024 of the column and 1/256 of the row.
                Return New HSSFClientAnchor(CInt(x1 / ColW(c1) * 1023), CInt(y1 / RowH(r1) * 255), CInt(x2 / ColW(c2) * 1023), CInt(y2 / RowH(r2) * 255), c1, r1, c2, r2)
            End If
            Return New XSSFClientAnchor(CInt(x1 * 12700), CInt(y1 * 12700), CInt(x2 * 12700), CInt(y2 * 12700), c1, r1, c2, r2)
        End Function
        Private Shared Sub Locate(p As Double, size As Func(Of Integer, Double), ByRef i As Integer, ByRef off As Double)
            i = 0 : off = p
            Do While off >= size(i)
                off -= size(i) : i += 1
            Loop
        End Sub
        Friend Function Drawing() As IDrawing
            Return If(Sh.DrawingPatriarch, Sh.CreateDrawingPatriarch())
        End Function
    End Class

    Public Class Range
        Private ReadOnly Ws As Worksheet, R As Integer, C As Integer
        Friend Sub New(w As Worksheet, row As Integer, col As Integer)
            Ws = w : R = row : C = col
        End Sub
        Public ReadOnly Property Left As Double
            Get
                Return Ws.Sum(AddressOf Ws.ColW, C)
            End Get
        End Property
        Public ReadOnly Property Top As Double
            Get
                Return Ws.Sum(AddressOf Ws.RowH, R)
            End Get
        End Property
        Public ReadOnly Property Width As Double
            Get
                Return Ws.ColW(C)
            End Get
        End Property
        Public ReadOnly Property Height As Double
            Get
                Return Ws.RowH(R)
            End Get
        End Property
        ''' <summary>True indents the text one step from both edges.</summary>
        Public WriteOnly Property AddIndent As Boolean
            Set(value As Boolean)
                Ws.Bk.Restyle(Workbook.GetCell(Ws.Sh, R, C), "I" & value, Sub(s) s.Indention = If(value, 1S, 0S))
            End Set
        End Property
    End Class

    Public Class Shapes
        Private ReadOnly Ws As Worksheet
        Friend Sub New(w As Worksheet)
            Ws = w
        End Sub
        ''' <summary>The picture is always embedded (as PNG).</summary>
        Public Function AddPicture(Filename As String, LinkToFile As MsoTriState, SaveWithDocument As MsoTriState, Left As Single, Top As Single, Width As Single, Height As Single) As Shape
            Dim ms As New MemoryStream
            Using img As New Bitmap(New MemoryStream(File.ReadAllBytes(Filename)))
                img.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
            End Using
            Dim idx As Integer = Ws.Sh.Workbook.AddPicture(ms.ToArray(), PictureType.PNG)
            Return New Shape(Ws, CType(Ws.Drawing().CreatePicture(Ws.Anchor(Left, Top, Width, Height), idx), IShape))
        End Function
        Public Function AddShape(Type As MsoAutoShapeType, Left As Single, Top As Single, Width As Single, Height As Single) As Shape
            Dim a As IClientAnchor = Ws.Anchor(Left, Top, Width, Height)
            If TypeOf a Is HSSFClientAnchor Then
                Dim s As HSSFSimpleShape = CType(Ws.Drawing(), HSSFPatriarch).CreateSimpleShape(CType(a, HSSFClientAnchor))
                s.ShapeType = HSSFSimpleShape.OBJECT_TYPE_RECTANGLE
                Return New Shape(Ws, s)
            End If
            Dim x As XSSFSimpleShape = CType(Ws.Drawing(), XSSFDrawing).CreateSimpleShape(CType(a, XSSFClientAnchor))
            x.ShapeType = ShapeTypes.Rectangle
            Return New Shape(Ws, x)
        End Function
        Public Function Item(Index As Object) As Shape
            For Each s As IShape In List()
                If Shape.GetName(s) = CStr(Index) Then Return New Shape(Ws, s)
            Next
            Throw New ArgumentException(CStr(Index))
        End Function
        Friend Function List() As IEnumerable
            Dim d As IDrawing = Ws.Drawing()
            Return If(TypeOf d Is XSSFDrawing, CType(d, XSSFDrawing).GetShapes(), CType(d, IEnumerable))
        End Function
    End Class

    Public Class Shape
        Private ReadOnly Ws As Worksheet, S As IShape
        Friend Sub New(w As Worksheet, sh As IShape)
            Ws = w : S = sh
        End Sub
        Public Property Name As String
            Get
                Return GetName(S)
            End Get
            Set(value As String)
                If TypeOf S Is HSSFShape Then
                    ' NPOI reads but does not write an .xls shape name: it is the escher property set here.
                    GetType(HSSFShape).GetMethod("SetPropertyValue", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(S,
                        {New NPOI.DDF.EscherComplexProperty(NPOI.DDF.EscherProperties.GROUPSHAPE__SHAPENAME, False, Text.Encoding.Unicode.GetBytes(value & ChrW(0)))})
                Else
                    S.Name = value
                End If
            End Set
        End Property
        Friend Shared Function GetName(s As IShape) As String
            Return If(s.ShapeName, "").TrimEnd(ChrW(0))
        End Function
        Public ReadOnly Property Line As New LineFormat(Me)
        Friend Sub SetLine(visible As Boolean)
            If TypeOf S Is HSSFShape Then
                S.LineStyle = CType(If(visible, 0, -1), NPOI.SS.UserModel.LineStyle) ' .xls: 0 solid, -1 none
            ElseIf visible Then
                S.SetLineStyleColor(0, 0, 0)
            Else
                CType(S, XSSFSimpleShape).GetCTShape().spPr.AddNewLn().noFill = New NPOI.OpenXmlFormats.Dml.CT_NoFillProperties
            End If
        End Sub
        Public Sub Delete()
            If TypeOf S Is HSSFShape Then
                CType(Ws.Drawing(), HSSFPatriarch).RemoveShape(CType(S, HSSFShape))
            Else
                CType(Ws.Drawing(), XSSFDrawing).GetCTDrawing().CellAnchors.Remove(CType(S, XSSFShape).cellanchor)
            End If
        End Sub
    End Class

    Public Class LineFormat
        Private ReadOnly Sp As Shape
        Friend Sub New(s As Shape)
            Sp = s
        End Sub
        Public WriteOnly Property Visible As MsoTriState
            Set(value As MsoTriState)
                Sp.SetLine(value <> MsoTriState.msoFalse)
            End Set
        End Property
    End Class
End Namespace
