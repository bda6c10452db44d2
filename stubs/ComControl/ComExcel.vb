' Stand-in for ComControl.ComExcel (a workbook writer over an Excel file library) and
' ComControl.clsExcel (Excel process helper): cells are written through NPOI into the book
' the interop stand-in also uses.
Imports NPOI.SS.Util
Imports AdvanceSoftware.ExcelCreator
Imports NS = NPOI.SS.UserModel
Imports Xl = Microsoft.Office.Interop.Excel

Namespace ComControl
    Public Class ComExcel
        ''' <summary>Raised by CloseBook(True) before the save, with the open book and AppParams.</summary>
        Public Event UpdateWorkbook(xlsBook As Xl.Workbook, AppParams As Object())
        Public Property AppParams As Object()
        Public Property SheetNo As Integer
        Private Bk As Xl.Workbook

        ''' <summary>Opens an existing file; the password is unused (no file here has one).</summary>
        Public Sub OpenBook(FileName As String, Password As String)
            Bk = New Xl.Workbook(FileName)
            SheetNo = 0
        End Sub
        Public Sub OpenBookSyoshiki(FileName As String, Password As String)
            OpenBook(FileName, Password)
        End Sub
        ''' <summary>Also prints the layout name in every sheet's header.</summary>
        Public Sub OpenBookSyoshikiMei(FileName As String, Password As String, SyoshikiMei As String)
            OpenBook(FileName, Password)
            For i As Integer = 0 To SheetCount - 1
                Bk.Book.GetSheetAt(i).Header.Center = SyoshikiMei
            Next
        End Sub
        Public Sub CloseBook(Save As Boolean)
            If Save Then
                RaiseEvent UpdateWorkbook(Bk, AppParams)
                Bk.Save()
            End If
            Bk = Nothing
        End Sub
        Public Sub CloseBookSyoshiki(Save As Boolean)
            CloseBook(Save)
        End Sub

        Public ReadOnly Property SheetCount As Integer
            Get
                Return Bk.Book.NumberOfSheets
            End Get
        End Property
        Public Function SheetName2(Index As Integer) As String
            Return Bk.Book.GetSheetName(Index)
        End Function
        ''' <summary>Copies sheet Source to position Dest under the name.</summary>
        Public Sub CopySheet(Source As Integer, Dest As Integer, Name As String)
            Bk.Flush()
            Bk.Book.CloneSheet(Source)
            Bk.Book.SetSheetName(SheetCount - 1, Name)
            Bk.Book.SetSheetOrder(Name, Math.Min(Dest, SheetCount - 1))
        End Sub
        Public Sub DeleteSheet(Index As Integer, Count As Integer)
            Bk.Flush()
            For i As Integer = 1 To Count
                Bk.Book.RemoveSheetAt(Index)
            Next
        End Sub
        ''' <summary>Removes Count columns from the 0-based column Index of the current sheet; the rest move left.</summary>
        Public Sub ColumnDelete(Index As Integer, Count As Integer)
            Bk.Flush()
            Dim sh As NS.ISheet = Bk.Book.GetSheetAt(SheetNo)
            For m As Integer = sh.NumMergedRegions - 1 To 0 Step -1
                Dim a As CellRangeAddress = sh.GetMergedRegion(m)
                If a.LastColumn < Index Then Continue For
                sh.RemoveMergedRegion(m)
                If a.FirstColumn >= Index + Count Then sh.AddMergedRegion(New CellRangeAddress(a.FirstRow, a.LastRow, a.FirstColumn - Count, a.LastColumn - Count))
            Next
            Dim last As Integer = Index
            For Each row As NS.IRow In sh
                last = Math.Max(last, row.LastCellNum)
            Next
            For Each row As NS.IRow In sh
                For c As Integer = Index To last - 1
                    Dim src As NS.ICell = row.GetCell(c + Count), dst As NS.ICell = row.GetCell(c)
                    If dst IsNot Nothing Then row.RemoveCell(dst)
                    If src Is Nothing Then Continue For
                    dst = row.CreateCell(c)
                    dst.CellStyle = src.CellStyle
                    Select Case src.CellType
                        Case NS.CellType.String : dst.SetCellValue(src.RichStringCellValue)
                        Case NS.CellType.Numeric : dst.SetCellValue(src.NumericCellValue)
                        Case NS.CellType.Boolean : dst.SetCellValue(src.BooleanCellValue)
                        Case NS.CellType.Formula : dst.SetCellFormula(src.CellFormula)
                    End Select
                Next
            Next
            For c As Integer = Index To last - 1
                sh.SetColumnWidth(c, sh.GetColumnWidth(c + Count))
            Next
        End Sub

        ''' <summary>A cell or range of the current sheet by address ("A1", "A1:C3").</summary>
        Public Function Cell(Address As String) As Range
            Return New Range(Bk, Bk.Book.GetSheetAt(SheetNo), CellRangeAddress.ValueOf(Address))
        End Function

        Public Class Range
            Friend ReadOnly Bk As Xl.Workbook, Sh As NS.ISheet, R1 As Integer, R2 As Integer, C1 As Integer, C2 As Integer
            Friend Sub New(b As Xl.Workbook, s As NS.ISheet, a As CellRangeAddress)
                Bk = b : Sh = s
                R1 = Math.Min(a.FirstRow, a.LastRow) : R2 = Math.Max(a.FirstRow, a.LastRow)
                C1 = Math.Min(a.FirstColumn, a.LastColumn) : C2 = Math.Max(a.FirstColumn, a.LastColumn)
            End Sub
            Public WriteOnly Property Value As Object
                Set(v As Object)
                    ForEach(Sub(c, r, k)
                                If v Is Nothing Then
                                    c.SetBlank()
                                ElseIf IsNumeric(v) AndAlso Not TypeOf v Is String Then
                                    c.SetCellValue(CDbl(v))
                                Else
                                    c.SetCellValue(CStr(v))
                                End If
                            End Sub)
                End Set
            End Property
            Public ReadOnly Property Attr As New CellAttr(Me)
            Friend Sub ForEach(act As Action(Of NS.ICell, Integer, Integer))
                For r As Integer = R1 To R2
                    For k As Integer = C1 To C2
                        act(Xl.Workbook.GetCell(Sh, r, k), r, k)
                    Next
                Next
            End Sub
        End Class

        Public Class CellAttr
            Private ReadOnly Rg As Range
            Friend Sub New(r As Range)
                Rg = r
            End Sub
            Private Sub Restyle(key As String, edit As Action(Of NS.ICellStyle))
                Rg.ForEach(Sub(c, r, k) Rg.Bk.Restyle(c, key, edit))
            End Sub
            ''' <summary>Changes the font of the cells; Nothing or -1 keeps that part.</summary>
            Private Sub SetFont(name As String, pt As Double, st As Integer, ul As Integer)
                Dim b As NS.IWorkbook = Rg.Bk.Book
                Restyle("F" & name & "," & pt & "," & st & "," & ul,
                        Sub(s)
                            Dim o As NS.IFont = s.GetFont(b)
                            Dim bold As Boolean = If(st < 0, o.IsBold, (st And 1) <> 0), ital As Boolean = If(st < 0, o.IsItalic, (st And 2) <> 0)
                            Dim u As NS.FontUnderlineType = If(ul < 0, o.Underline, If(ul = 1, NS.FontUnderlineType.Single, NS.FontUnderlineType.None))
                            Dim h As Short = If(pt > 0, CShort(pt * 20), CShort(o.FontHeight))
                            Dim f As NS.IFont = b.FindFont(bold, o.Color, h, If(name, o.FontName), ital, o.IsStrikeout, o.TypeOffset, u)
                            If f Is Nothing Then
                                f = b.CreateFont()
                                f.CloneStyleFrom(o)
                                f.IsBold = bold : f.IsItalic = ital : f.Underline = u : f.FontHeight = h : f.FontName = If(name, o.FontName)
                            End If
                            s.SetFont(f)
                        End Sub)
            End Sub
            Public WriteOnly Property FontName As String
                Set(v As String)
                    SetFont(v, 0, -1, -1)
                End Set
            End Property
            Public WriteOnly Property FontPoint As Single
                Set(v As Single)
                    SetFont(Nothing, v, -1, -1)
                End Set
            End Property
            Public WriteOnly Property FontStyle As FontStyle
                Set(v As FontStyle)
                    SetFont(Nothing, 0, v, -1)
                End Set
            End Property
            Public WriteOnly Property FontULine As FontULine
                Set(v As FontULine)
                    SetFont(Nothing, 0, -1, v)
                End Set
            End Property
            Public WriteOnly Property HorizontalAlignment As HorizontalAlignment
                Set(v As HorizontalAlignment)
                    Restyle("H" & v, Sub(s) s.Alignment = CType(v - 20, NS.HorizontalAlignment))
                End Set
            End Property
            Public WriteOnly Property VerticalAlignment As VerticalAlignment
                Set(v As VerticalAlignment)
                    Restyle("V" & v, Sub(s) s.VerticalAlignment = CType(v - 1, NS.VerticalAlignment))
                End Set
            End Property
            ''' <summary>Vertical is stacked (top-down) text.</summary>
            Public WriteOnly Property Orientation As Orientation
                Set(v As Orientation)
                    Restyle("O" & v, Sub(s) s.Rotation = If(v = AdvanceSoftware.ExcelCreator.Orientation.Vertical, 255S, 0S))
                End Set
            End Property
            Public WriteOnly Property WrapText As Boolean
                Set(v As Boolean)
                    Restyle("W" & v, Sub(s) s.WrapText = v)
                End Set
            End Property
            Public WriteOnly Property BackColor As xlColor
                Set(v As xlColor)
                    Restyle("C" & v, Sub(s)
                                         s.FillForegroundColor = CShort(v And &HFF)
                                         s.FillPattern = NS.FillPattern.SolidForeground
                                     End Sub)
                End Set
            End Property
            ''' <summary>True merges the range into one cell (replacing merges it overlaps); False splits them.</summary>
            Public WriteOnly Property MergeCells As Boolean
                Set(v As Boolean)
                    Dim a As New CellRangeAddress(Rg.R1, Rg.R2, Rg.C1, Rg.C2)
                    For m As Integer = Rg.Sh.NumMergedRegions - 1 To 0 Step -1
                        If Rg.Sh.GetMergedRegion(m).Intersects(a) Then Rg.Sh.RemoveMergedRegion(m)
                    Next
                    If v AndAlso a.NumberOfCells > 1 Then Rg.Sh.AddMergedRegionUnsafe(a)
                End Set
            End Property

            Public Sub LineLeft(Style As BorderStyle, Color As xlColor)
                Lines(Style, Color, Function(r, k) If(k = Rg.C1, 1, 0))
            End Sub
            Public Sub LineTop(Style As BorderStyle, Color As xlColor)
                Lines(Style, Color, Function(r, k) If(r = Rg.R1, 2, 0))
            End Sub
            Public Sub LineRight(Style As BorderStyle, Color As xlColor)
                Lines(Style, Color, Function(r, k) If(k = Rg.C2, 4, 0))
            End Sub
            Public Sub LineBottom(Style As BorderStyle, Color As xlColor)
                Lines(Style, Color, Function(r, k) If(r = Rg.R2, 8, 0))
            End Sub
            ''' <summary>Diagonal from the top left to the bottom right of each cell.</summary>
            Public Sub LineLeftUp(Style As BorderStyle, Color As xlColor)
                Lines(Style, Color, Function(r, k) 16)
            End Sub
            ''' <summary>Diagonal from the bottom left to the top right of each cell.</summary>
            Public Sub LineRightUp(Style As BorderStyle, Color As xlColor)
                Lines(Style, Color, Function(r, k) 32)
            End Sub
            ''' <summary>Box: outline; Ltc: every edge; Topside: top edge; Inside_Top: lines between rows;
            ''' Left / Right: that edge of every cell; Odds / Evens: every edge of the 1st, 3rd... / 2nd, 4th... rows.</summary>
            Public Sub Box(Type As BoxType, Style As BorderStyle, Color As xlColor)
                Lines(Style, Color, Function(r, k)
                                        Select Case Type
                                            Case BoxType.Box : Return If(k = Rg.C1, 1, 0) Or If(r = Rg.R1, 2, 0) Or If(k = Rg.C2, 4, 0) Or If(r = Rg.R2, 8, 0)
                                            Case BoxType.Ltc : Return 15
                                            Case BoxType.Topside : Return If(r = Rg.R1, 2, 0)
                                            Case BoxType.Inside_Top : Return If(r > Rg.R1, 2, 0)
                                            Case BoxType.Left : Return 1
                                            Case BoxType.Right : Return 4
                                            Case BoxType.Odds : Return If((r - Rg.R1) Mod 2 = 0, 15, 0)
                                            Case BoxType.Evens : Return If((r - Rg.R1) Mod 2 = 1, 15, 0)
                                        End Select
                                        Return 0
                                    End Function)
            End Sub
            ''' <summary>Sets the lines that edges(row, col) picks (1 left, 2 top, 4 right, 8 bottom, 16 and 32 diagonals).</summary>
            Private Sub Lines(st As BorderStyle, col As xlColor, edges As Func(Of Integer, Integer, Integer))
                Dim ln As NS.BorderStyle = CType(CInt(st) >> 24, NS.BorderStyle), cl As Short = CShort(col And &HFF)
                Rg.ForEach(Sub(c, r, k)
                               Dim e As Integer = edges(r, k)
                               If e = 0 Then Return
                               Rg.Bk.Restyle(c, "L" & e & "," & ln & "," & cl,
                                   Sub(s)
                                       If (e And 1) <> 0 Then s.BorderLeft = ln : s.LeftBorderColor = cl
                                       If (e And 2) <> 0 Then s.BorderTop = ln : s.TopBorderColor = cl
                                       If (e And 4) <> 0 Then s.BorderRight = ln : s.RightBorderColor = cl
                                       If (e And 8) <> 0 Then s.BorderBottom = ln : s.BottomBorderColor = cl
                                       If e >= 16 Then
                                           s.BorderDiagonal = CType(s.BorderDiagonal Or If(e = 16, NS.BorderDiagonal.Backward, NS.BorderDiagonal.Forward), NS.BorderDiagonal)
                                           s.BorderDiagonalLineStyle = ln : s.BorderDiagonalColor = cl
                                       End If
                                   End Sub)
                           End Sub)
            End Sub
        End Class
    End Class

    ''' <summary>Excel process helper: the Excel stand-in runs inside this program, so it starts no process.</summary>
    Public Class clsExcel
        Public Shared Function GetProcessIdList() As ArrayList
            Return New ArrayList
        End Function
        ''' <summary>Ends the processes listed after but not before.</summary>
        Public Shared Sub EndProcess(Before As ArrayList, After As ArrayList)
            For Each id As Integer In After
                If Not Before.Contains(id) Then Process.GetProcessById(id).Kill()
            Next
        End Sub
    End Class
End Namespace
