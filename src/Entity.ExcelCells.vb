' Places one layout element into spreadsheet cells by turning a rectangle in layout units into a
' cell range. ConvertXYtoRC maps each corner to a 1-based column and row, and GetAddress turns
' those into A1-style addresses; the text, border and image helpers all go through these two
' before touching a cell. Text and borders are written through the ComExcel wrapper with
' ExcelCreator attribute types, while pictures and link placeholders go through an Excel Interop
' worksheet. The shared G_ExecuteType setting decides how much formatting text receives and which
' borders are drawn. A rectangle overlap test and a resize clamp for the frame's Size complete the
' helpers.
Option Strict Off
Option Explicit On

Imports ComClass
Imports ComControl
Imports ComSys
Imports ComTeacher
Imports ComShare
Imports AdvanceSoftware.ExcelCreator

Partial Public Class Entity

    ''' <summary>
    ''' 文字列をExcelに書き込む
    ''' </summary>
    Public Shared Sub ExcelDrawString(ByVal clsExcel As ComExcel, _
                                            ByVal intNen As Integer, _
                                            ByVal prmText As String, _
                                            ByVal prmBasicEntity As Boolean, _
                                            ByVal prmWrap As Boolean, _
                                            ByVal prmValueInfo As TsutiValueInfo, _
                                            ByVal prmRect As Rectangle, _
                                            ByVal prmFontName As String, _
                                            ByVal prmFontSize As Single, _
                                            ByVal prmTriple As Boolean, _
                                            ByVal prmBold As Boolean, _
                                            ByVal prmItalic As Boolean, _
                                            ByVal prmUnderLine As Boolean, _
                                            ByVal prmAlignment As ContentAlignment, _
                                            ByVal prmHKintoWarituke As Integer, _
                                            ByVal prmVKintoWarituke As Integer, _
                                            ByVal prmVertical As Boolean, _
                                            ByVal prmCell As Entity.CellInfo, _
                                            ByVal prmSubCell As Boolean)


        ' ptStart and ptEnd hold the first and last cell covered by prmRect, with the column in X
        ' and the row in Y; both branches fill them from ConvertXYtoRC.
        Dim ptStart As New Point
        Dim ptEnd As New Point

        ' In 通知表 mode only the text is written, plus a computed font size when kinsoku printing is
        ' on; no merge, alignment or style is set. Every other mode takes the Else branch, which
        ' merges the range and formats the top-left cell.
        If G_ExecuteType = EnumExecuteType.通知表 Then

            ' Without value info nothing is written, because both the conversion and the kinsoku
            ' check read it.
            If prmValueInfo Is Nothing Then Exit Sub

            '変換を行う
            prmText = G_Manager.Conversion(prmText, intNen, prmValueInfo, prmCell)

            ' With prmTriple, each ③ becomes a full-width space; carriage returns are then removed
            ' so only line feeds remain as line breaks in the cell.
            If prmTriple Then prmText = prmText.Replace("③", "　")
            prmText = prmText.Replace(vbCr, "")

            ' The start corner uses the +1 form and the end corner uses both end flags, so
            ' together they name the inclusive range of cells under the rectangle.
            ptStart = ConvertXYtoRC(prmRect.Left, prmRect.Top)
            ptEnd = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)

            ' The text goes only to the top-left cell of the range.
            clsExcel.Cell(GetAddress(ptStart)).Value = prmText

            '縦書きは禁則処理、文字単位での割り付け対象外
            If prmValueInfo IsNot Nothing AndAlso prmValueInfo.UseKinsokuPrint AndAlso prmVertical = False Then
                ' Translates the nine ContentAlignment values into horizontal (Alignment) and
                ' vertical (LineAlignment) StringFormat settings for measuring; any other value
                ' leaves the StringFormat defaults.
                Dim monokiFormat As StringFormat = New StringFormat
                Select Case prmAlignment
                    Case prmAlignment.BottomCenter
                        monokiFormat.Alignment = StringAlignment.Center
                        monokiFormat.LineAlignment = StringAlignment.Far
                    Case prmAlignment.BottomLeft
                        monokiFormat.Alignment = StringAlignment.Near
                        monokiFormat.LineAlignment = StringAlignment.Far
                    Case prmAlignment.BottomRight
                        monokiFormat.Alignment = StringAlignment.Far
                        monokiFormat.LineAlignment = StringAlignment.Far
                    Case prmAlignment.MiddleCenter
                        monokiFormat.Alignment = StringAlignment.Center
                        monokiFormat.LineAlignment = StringAlignment.Center
                    Case prmAlignment.MiddleLeft
                        monokiFormat.Alignment = StringAlignment.Near
                        monokiFormat.LineAlignment = StringAlignment.Center
                    Case prmAlignment.MiddleRight
                        monokiFormat.Alignment = StringAlignment.Far
                        monokiFormat.LineAlignment = StringAlignment.Center
                    Case prmAlignment.TopCenter
                        monokiFormat.Alignment = StringAlignment.Center
                        monokiFormat.LineAlignment = StringAlignment.Near
                    Case prmAlignment.TopLeft
                        monokiFormat.Alignment = StringAlignment.Near
                        monokiFormat.LineAlignment = StringAlignment.Near
                    Case prmAlignment.TopRight
                        monokiFormat.Alignment = StringAlignment.Far
                        monokiFormat.LineAlignment = StringAlignment.Near
                End Select
                ' The font is built from the same name, size and style flags as the output, so the
                ' measurement in KinsokuPrint matches what is shown.
                Dim monokiFont As Font = CreateFont(prmFontName, prmFontSize, prmBold, prmItalic, prmUnderLine, prmVertical)

                ' The bitmap reaches the rectangle's right and bottom edges plus one pixel, so the
                ' whole rectangle lies inside the surface that the Graphics measures on.
                Using bgrMonoki As New Bitmap(prmRect.Left + prmRect.Width + 1, prmRect.Top + prmRect.Height + 1)

                    Using Monoki As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bgrMonoki)

                        ' KinsokuPrint lays the text out in prmRect on this off-screen Graphics,
                        ' and its Single result becomes the cell's font point size, so the sheet
                        ' uses the size that layout arrived at instead of prmFontSize.
                        Dim bunkatuPoint As Single = KinsokuPrint(Monoki, monokiFont, prmValueInfo.GetAutoFontControl(), prmRect, monokiFormat, prmText, 1)

                        clsExcel.Cell(GetAddress(ptStart)).Attr.FontPoint = bunkatuPoint

                    End Using

                End Using

                ' The font and StringFormat are not in Using blocks, so they are disposed here by
                ' hand.
                monokiFont.Dispose()
                monokiFormat.Dispose()

            End If

        Else

            '変換を行う
            prmText = G_Manager.Conversion(prmText, intNen, prmValueInfo, prmCell)

            ' The same text preparation as in the 通知表 branch.
            If prmTriple Then prmText = prmText.Replace("③", "　")
            prmText = prmText.Replace(vbCr, "")

            Dim HorizontalAlignment As AdvanceSoftware.ExcelCreator.HorizontalAlignment
            Dim VerticalAlignment As AdvanceSoftware.ExcelCreator.VerticalAlignment

            ' The Try block only rethrows with a bare Throw, which keeps the original stack trace.
            Try

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '縦の割り付け
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                If prmVKintoWarituke = -1 Then
                    ' A value of -1 means no even vertical distribution, so the position comes
                    ' from the top, middle or bottom row of prmAlignment; any other value selects
                    ' the distributed setting below.
                    Select Case prmAlignment
                        Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                            '上
                            VerticalAlignment = 1
                        Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                            '中央
                            VerticalAlignment = 2
                        Case Else
                            '下
                            VerticalAlignment = 3
                    End Select
                Else
                    '全体
                    VerticalAlignment = 5
                End If

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '横の割り付け
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                If prmHKintoWarituke = -1 Then
                    ' The same rule applies horizontally: -1 takes left, center or right from the
                    ' column of prmAlignment. For example, BottomRight falls to Case Else and
                    ' becomes right-aligned.
                    Select Case prmAlignment
                        Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                            '左詰め
                            HorizontalAlignment = 21
                        Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                            '中央
                            HorizontalAlignment = 22
                        Case Else
                            '右詰め
                            HorizontalAlignment = 23
                    End Select
                Else
                    '均等
                    HorizontalAlignment = 27
                End If

                '----------------------------------------------------------------------------------
                ptStart = ConvertXYtoRC(prmRect.Left, prmRect.Top)
                ptEnd = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)

                ' Outside sub cells, the whole range is merged into one cell so the text can span
                ' the rectangle.
                If prmSubCell = False Then
                    clsExcel.Cell(GetAddress(ptStart, ptEnd)).Attr.MergeCells = True
                Else
                    'セル結合に線を描いてるため、サブセルの場合 結合を行わない
                End If


                ' The text and every attribute are written only for a positive font size. With
                ' zero or a negative size the cell gets no value, and only the merge above takes
                ' effect.
                If prmFontSize > 0 Then
                    With clsExcel.Cell(GetAddress(ptStart))

                        .Value = prmText
                        .Attr.FontName = prmFontName
                        .Attr.FontPoint = prmFontSize
                        .Attr.HorizontalAlignment = HorizontalAlignment
                        .Attr.VerticalAlignment = VerticalAlignment

                        If prmVertical Then
                            ' Vertical text sets the orientation and turns wrapping on only when
                            ' prmWrap is set, never off. Horizontal text copies prmWrap either
                            ' way.
                            .Attr.Orientation = CType(101, AdvanceSoftware.ExcelCreator.Orientation)
                            If prmWrap Then .Attr.WrapText = True
                        Else
                            .Attr.WrapText = prmWrap
                        End If

                        ' The style is built as a sum: bold adds 1 and italic adds 2, so bold
                        ' italic gives 3 and neither gives 0.
                        Dim fontst As AdvanceSoftware.ExcelCreator.FontStyle = CType(0, AdvanceSoftware.ExcelCreator.FontStyle)
                        Dim ul As FontULine = CType(0, FontULine)

                        If prmBold Then
                            fontst = CType(CInt(fontst) + 1, AdvanceSoftware.ExcelCreator.FontStyle)
                        End If
                        If prmItalic Then
                            fontst = CType(CInt(fontst) + 2, AdvanceSoftware.ExcelCreator.FontStyle)
                        End If
                        .Attr.FontStyle = fontst

                        ' Underline is either style 1 or none; no other underline kind is
                        ' produced.
                        If prmUnderLine Then
                            .Attr.FontULine = CType(1, FontULine)
                        Else
                            .Attr.FontULine = 0
                        End If

                    End With

                End If

            Catch ex As Exception

                Throw

            End Try

        End If

    End Sub

    ''' <summary>
    ''' 罫線をExcelに描く
    ''' </summary>
    Public Shared Sub ExcelDrawKeisen(ByVal clsExcel As ComExcel, _
                                            ByVal prmRect As Rectangle, _
                                            ByVal prmKeisenType As TsutiKeisenType)

        ' Outside 通知表 mode the four edges and the top-left to bottom-right diagonal are drawn. The
        ' bottom-left to top-right diagonal below sits outside this If, so it is drawn in every
        ' mode.
        If G_ExecuteType <> EnumExecuteType.通知表 Then
            ' Each edge is a strip of the range one cell wide. The left edge is the first column
            ' from the top row down to the last row, and the end flag on Y keeps the bottom row
            ' inclusive.
            If prmKeisenType.Left <> EnumLineWeight.None Then
                Dim ptStart As Point = ConvertXYtoRC(prmRect.Left, prmRect.Top)
                Dim ptEnd As Point = ConvertXYtoRC(prmRect.Left, prmRect.Bottom, , True)
                clsExcel.Cell(GetAddress(ptStart, ptEnd)).Attr.LineLeft(ConvertKeisen(prmKeisenType.Left), CType(1879048200, AdvanceSoftware.ExcelCreator.xlColor))
            End If
            If prmKeisenType.Top <> EnumLineWeight.None Then
                Dim ptStart As Point = ConvertXYtoRC(prmRect.Left, prmRect.Top)
                Dim ptEnd As Point = ConvertXYtoRC(prmRect.Right, prmRect.Top, True, )
                clsExcel.Cell(GetAddress(ptStart, ptEnd)).Attr.LineTop(ConvertKeisen(prmKeisenType.Top), CType(1879048200, AdvanceSoftware.ExcelCreator.xlColor))
            End If
            If prmKeisenType.Right <> EnumLineWeight.None Then
                ' Both corners use the end flag on X, so the strip is the last column of the
                ' range.
                Dim ptStart As Point = ConvertXYtoRC(prmRect.Right, prmRect.Top, True)
                Dim ptEnd As Point = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)
                clsExcel.Cell(GetAddress(ptStart, ptEnd)).Attr.LineRight(ConvertKeisen(prmKeisenType.Right), CType(1879048200, AdvanceSoftware.ExcelCreator.xlColor))
            End If
            If prmKeisenType.Bottom <> EnumLineWeight.None Then
                ' Both corners use the end flag on Y, so the strip is the last row of the range.
                Dim ptStart As Point = ConvertXYtoRC(prmRect.Left, prmRect.Bottom, , True)
                Dim ptEnd As Point = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)
                clsExcel.Cell(GetAddress(ptStart, ptEnd)).Attr.LineBottom(ConvertKeisen(prmKeisenType.Bottom), CType(1879048200, AdvanceSoftware.ExcelCreator.xlColor))
            End If

            If prmKeisenType.LeftTopToRightBottom <> EnumLineWeight.None Then
                Dim ptStart As Point = ConvertXYtoRC(prmRect.Left, prmRect.Top)
                Dim ptEnd As Point = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)

                ' The diagonal is set cell by cell over the whole range, so a range of 3 columns
                ' by 2 rows gets six separate diagonal segments.
                For X As Integer = ptStart.X To ptEnd.X
                    For Y As Integer = ptStart.Y To ptEnd.Y
                        clsExcel.Cell(GetAddress(New Point(X, Y))).Attr.LineLeftUp(ConvertKeisen(prmKeisenType.LeftTopToRightBottom), CType(1879048200, AdvanceSoftware.ExcelCreator.xlColor))
                    Next
                Next

            End If
        End If

        If prmKeisenType.LeftBottomToRightTop <> EnumLineWeight.None Then
            Dim ptStart As Point = ConvertXYtoRC(prmRect.Left, prmRect.Top)
            Dim ptEnd As Point = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)

            For X As Integer = ptStart.X To ptEnd.X
                For Y As Integer = ptStart.Y To ptEnd.Y
                    clsExcel.Cell(GetAddress(New Point(X, Y))).Attr.LineRightUp(ConvertKeisen(prmKeisenType.LeftBottomToRightTop), CType(1879048200, AdvanceSoftware.ExcelCreator.xlColor))
                Next
            Next
        End If


    End Sub

    ''' <summary>
    ''' 画像をExcelに描く
    ''' </summary>
    Public Shared Sub ExcelDrawImage(ByVal xlsSheet As Microsoft.Office.Interop.Excel.Worksheet, _
                                        ByVal prmRect As Rectangle, _
                                        ByVal strFileName As String)


        ' Interop Cells takes (row, column), so Y comes first here. The picture's origin is the
        ' Left and Top of the top-left cell, in points.
        Dim ptStart As Point = ConvertXYtoRC(prmRect.Left, prmRect.Top)
        Dim ptEnd As Point = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)
        Dim intLeft As Single = CType(xlsSheet.Cells(ptStart.Y, ptStart.X).Left, Single)
        Dim intTop As Single = CType(xlsSheet.Cells(ptStart.Y, ptStart.X).Top, Single)
        Dim intWidth As Single = CType(0, Single)
        Dim intHight As Single = CType(0, Single)

        'エクセルの行、列の幅と、高さを求める

        For Y As Integer = ptStart.Y To ptEnd.Y
            ' The height sums row heights read from column 1, and the width sums column widths
            ' read from row 1, since a row's height and a column's width are the same in every
            ' cell along it.
            intHight += xlsSheet.Cells(Y, 1).Height
        Next
        For X As Integer = ptStart.X To ptEnd.X
            intWidth += xlsSheet.Cells(1, X).Width
        Next
        ' LinkToFile msoFalse and SaveWithDocument msoTrue embed the image in the workbook rather
        ' than linking the file. The image is stretched to the summed width and height.
        xlsSheet.Shapes.AddPicture(strFileName, Microsoft.Office.Core.MsoTriState.msoFalse, Microsoft.Office.Core.MsoTriState.msoTrue, intLeft, intTop, intWidth, intHight)
    End Sub

    ''' <summary>
    ''' 画像リンクをExcelに描く
    ''' </summary>
    Public Shared Sub ExcelDrawLinkImage(ByVal xlsSheet As Microsoft.Office.Interop.Excel.Worksheet, _
                                           ByVal prmRect As Rectangle, _
                                           ByVal strName As String)


        Dim ptStart As Point = ConvertXYtoRC(prmRect.Left, prmRect.Top)
        Dim ptEnd As Point = ConvertXYtoRC(prmRect.Right, prmRect.Bottom, True, True)
        Dim intLeft As Single = CType(xlsSheet.Cells(ptStart.Y, ptStart.X).Left, Single)
        Dim intTop As Single = CType(xlsSheet.Cells(ptStart.Y, ptStart.X).Top, Single)
        Dim intWidth As Single = CType(0, Single)
        Dim intHight As Single = CType(0, Single)
        Dim autoGazou As Microsoft.Office.Interop.Excel.Shape

        'エクセルの行、列の幅と、高さを求める

        For Y As Integer = ptStart.Y To ptEnd.Y
            intHight += xlsSheet.Cells(Y, 1).Height
        Next
        For X As Integer = ptStart.X To ptEnd.X
            intWidth += xlsSheet.Cells(1, X).Width
        Next


        ' An empty rectangle shape is placed over the same cell area that ExcelDrawImage would
        ' cover.
        autoGazou = xlsSheet.Shapes.AddShape(Microsoft.Office.Core.MsoAutoShapeType.msoShapeRectangle, intLeft, intTop, intWidth, intHight)
        ' The name is the fixed prefix plus strName, so the shape can be found again by name; the
        ' next line uses that same lookup to hide its outline.
        autoGazou.Name = "リンク画像" & strName
        xlsSheet.Shapes.Item("リンク画像" & strName).Line.Visible = Microsoft.Office.Core.MsoTriState.msoFalse

    End Sub

    ''' <summary>
    ''' 座標からセル位置に変換する
    ''' </summary>
    Public Shared Function ConvertXYtoRC(ByVal x As Integer, _
                                         ByVal y As Integer, _
                                         Optional ByVal blnEndFlagX As Boolean = False, _
                                         Optional ByVal blnEndFlagY As Boolean = False) As Point
        ' Columns are 8 units wide (x/2*1/4) and rows 4 units high (y/2*2/4), and the quotient is
        ' rounded by ToHalfAdjust with 0 digits. A start coordinate gets +1 so it becomes the
        ' 1-based index of the cell that begins there; an end coordinate, with its flag set, keeps
        ' the count so it names the cell that ends there.
        Dim pt As New Point

        ' Example: Left=0 and Right=16 give a start column of 0+1=1 and an end column of 16/8=2,
        ' so the rectangle covers columns 1 to 2. Top=0 and Bottom=8 give rows 1 to 8/4=2.
        If blnEndFlagX Then
            pt.X = CInt(ComShare.clsUtil.ToHalfAdjust((CDbl(x) / 2 * 1) / 4, 0))
        Else
            pt.X = CInt(ComShare.clsUtil.ToHalfAdjust((CDbl(x) / 2 * 1) / 4, 0) + 1)
        End If
        If blnEndFlagY Then
            pt.Y = CInt(ComShare.clsUtil.ToHalfAdjust((CDbl(y) / 2 * 2) / 4, 0))
        Else
            pt.Y = CInt(ComShare.clsUtil.ToHalfAdjust((CDbl(y) / 2 * 2) / 4, 0) + 1)
        End If

        Return pt

    End Function

    ''' <summary>
    ''' セルのアドレスを取得する
    ''' </summary>
    Public Shared Function GetAddress(ByVal p As Point) As String
        Dim strAddress As String = ""

        Try
            strAddress = ""
            ' Columns 1 to 26 get one letter. From column 27 on, a leading letter is taken from
            ' the integer part of (X-1)/26. Example: X=28 gives Int(27/26)=1, which is "A", and
            ' (27 Mod 26)+1=2, which is "B", so with Y=5 the result is "AB5"; X=27 gives "AA". At
            ' most two letters are produced.
            If Microsoft.VisualBasic.Int((CType(p.X, Integer) - 1) / 26) > 0 Then
                strAddress = strAddress & Mid("ABCDEFGHIJKLMNOPQRSTUVWXYZ", CInt(Microsoft.VisualBasic.Int((CType(p.X, Integer) - 1) / 26)), 1)
                strAddress = strAddress & Mid("ABCDEFGHIJKLMNOPQRSTUVWXYZ", ((CType(p.X, Integer) - 1) Mod 26) + 1, 1)
            Else
                strAddress = strAddress & Mid("ABCDEFGHIJKLMNOPQRSTUVWXYZ", ((CType(p.X, Integer) - 1) Mod 26) + 1, 1)
            End If
            ' The row number is appended unchanged, so Y must already be 1-based.
            strAddress = strAddress & p.Y.ToString()

            Return strAddress

        Catch ex As Exception

            Throw

        End Try

    End Function

    ''' <summary>
    ''' セルのアドレスを取得する
    ''' </summary>
    Public Shared Function GetAddress(ByVal p1 As Point, ByVal p2 As Point) As String
        Try
            ' Two single addresses are joined with a colon into a range such as "A1:B2". p1 is the
            ' top-left corner, as produced by the start form of ConvertXYtoRC.
            Return GetAddress(p1) & ":" & GetAddress(p2)

        Catch ex As Exception

            Throw

        End Try

    End Function

    ''' <summary>
    ''' Maps the program's line weights to ExcelCreator border styles. HairLine and the raw value 99
    ''' share one style, and DoubleLine, DoubleLine2 and DoubleLine3 all map to the same style.
    ''' None, or any value not listed, returns style 0.
    ''' </summary>
    Public Shared Function ConvertKeisen(ByVal prmLineWeight As mdlDefine.EnumLineWeight) As AdvanceSoftware.ExcelCreator.BorderStyle

        Select Case prmLineWeight

            Case EnumLineWeight.None
                Return CType(0, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.Normal
                Return CType(16777216, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.BoldLine
                Return CType(83886080, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.DoubleLine
                Return CType(100663296, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.DotLine
                Return CType(67108864, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.DashLine
                Return CType(50331648, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.HairLine, CType(99, EnumLineWeight)
                Return CType(117440512, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.DoubleLine2
                Return CType(100663296, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case EnumLineWeight.DoubleLine3
                Return CType(100663296, AdvanceSoftware.ExcelCreator.BorderStyle)

            Case Else
                Return CType(0, AdvanceSoftware.ExcelCreator.BorderStyle)
        End Select

    End Function

    ''' <summary>
    ''' Returns False as soon as r1 lies wholly on one side of r2, and True otherwise. The tests use
    ''' &lt;= and &gt;=, so rectangles that only share an edge do not count as overlapping:
    ''' r1.Right=10 with r2.Left=10 gives False.
    ''' </summary>
    Public Shared Function CheckRectangleOverrap(ByVal r1 As Rectangle, _
                                          ByVal r2 As Rectangle) As Boolean
        '長方形オーバーラップチェック
        '戻り Ture オーバーラップ Fales オーバーラップしてない

        If r1.Right <= r2.Left Then
            Return False
        End If

        If r1.Top >= r2.Bottom Then
            Return False
        End If

        If r1.Left >= r2.Right Then
            Return False
        End If

        If r1.Bottom <= r2.Top Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Clamps a resize delta so the frame's Size never falls below 8 in height or width. Moving the
    ''' top or left edge shrinks the frame by prmValue, while moving the bottom or right edge grows
    ''' it, which is why the checks differ in sign.
    ''' </summary>
    Public Function FrameResizeHosei(ByVal prmPosition As MousePosition.マウス位置, _
                                     ByVal prmValue As Integer) As Integer

        Select Case prmPosition

            Case MousePosition.マウス位置.上辺, MousePosition.マウス位置.下辺

                If prmPosition = MousePosition.マウス位置.上辺 Then
                    ' Example: with a height of 20 and the top edge moved by 15, 20-15=5 is under
                    ' 8, so 12 is returned and the height ends at 8.
                    If Size.Height - prmValue < 8 Then
                        Return Size.Height - 8
                    End If
                Else
                    ' Example: with a height of 20 and the bottom edge moved by -15, the result is
                    ' 5, so 8-20=-12 is returned and the height ends at 8.
                    If Size.Height + prmValue < 8 Then
                        Return 8 - Size.Height
                    End If
                End If

            Case MousePosition.マウス位置.左辺, MousePosition.マウス位置.右辺

                If prmPosition = MousePosition.マウス位置.左辺 Then
                    If Size.Width - prmValue < 8 Then
                        Return Size.Width - 8
                    End If
                Else
                    If Size.Width + prmValue < 8 Then
                        Return 8 - Size.Width
                    End If
                End If


        End Select

        ' Any other position, or a delta that leaves at least 8, passes through unchanged.
        Return prmValue

    End Function

End Class
