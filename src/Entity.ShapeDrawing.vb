' Draws an entity's shapes, labels, images and tables onto a Graphics at an offset and an integer
' scale, and tests whether a point or a dragged rectangle hits the entity. Label text goes to
' DrawText. KinsokuPrint works at a reduced internal scale: it can shrink the font until the text
' fits, then inserts its own line breaks and draws the text scaled back up. Images are fitted
' inside Size with their aspect ratio kept; CalculateImage stores the fit in ImageRect, which
' DrawImage reads right after calling it. A group of pixel helpers finds a glyph's black-pixel
' bounding box and scans rendered text for exact copies of that box.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Drawing.Drawing2D
Imports ExcelCreator.XlsCreator
Imports ComSpread
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread.CellType
Imports ComControl.ComControl
Imports ComTeacher.clsGengou
Imports ComSys.clsSysMst
Imports PRJ_TsutiSakusei.mdlForError

Partial Public Class Entity

#Region "フィールド"

#End Region

    ''' <summary>
    ''' Sizes a new bitmap from MeasureString and renders a glyph in black on white. It then scans
    ''' every pixel and returns, through the ByRef bounds, the box around pixels that are exactly
    ''' black. The caller owns the returned bitmap. If no pixel is pure black, the bounds keep their
    ''' start values: for a 20x22 bitmap those are 21, 23, -1 and -1.
    ''' </summary>
    Private Shared Function GetTripleCircleInfo(g As Graphics, prmFont As Font, ByRef intW As Integer, ByRef intH As Integer, ByRef outMinX As Integer, ByRef outMinY As Integer, ByRef outMaxX As Integer, ByRef outMaxY As Integer) As Bitmap
        Dim bmp As Bitmap
        Dim sizeChar As SizeF
        Dim clrPixel As Color

        sizeChar = g.MeasureString("◎", prmFont, New SizeF(100.0F, 100.0F))
        intW = CInt(Math.Ceiling(sizeChar.Width))
        intH = CInt(Math.Ceiling(sizeChar.Height))
        bmp = New Bitmap(intW, intH)
        Using gr As Graphics = Graphics.FromImage(bmp)
            gr.FillRectangle(Brushes.White, New Rectangle(0, 0, 100, 100))
            gr.DrawString("③", prmFont, Brushes.Black, 0.0F, 0.0F)
        End Using

        ' Min starts past the bitmap and max starts below zero, so the first black pixel sets all
        ' four bounds.
        outMinX = intW + 1
        outMinY = intH + 1
        outMaxX = -1
        outMaxY = -1
        For y As Integer = 0 To intH - 1
            For x As Integer = 0 To intW - 1
                clrPixel = bmp.GetPixel(x, y)
                ' Only pure black counts, so grey anti-aliased edge pixels fall outside the box.
                If clrPixel.R = 0 AndAlso clrPixel.G = 0 AndAlso clrPixel.B = 0 Then
                    outMinX = Math.Min(outMinX, x)
                    outMinY = Math.Min(outMinY, y)
                    outMaxX = Math.Max(outMaxX, x)
                    outMaxY = Math.Max(outMaxY, y)
                End If
            Next
        Next
        Return bmp
    End Function

    ''' <summary>
    ''' Renders prmText through DrawTategaki onto a white bitmap the size of prmRect. It tries every
    ''' offset where the glyph box from b fits and returns the top-left offsets where BitmapMatching
    ''' finds an exact pixel match. The points are relative to prmRect's origin, not absolute.
    ''' </summary>
    Private Shared Function ConvertTripleCircle(b As Bitmap, prmText As String, prmFont As Font, prmRect As Rectangle, fm As StringFormat, intMinX As Integer, intMinY As Integer, intMaxX As Integer, intMaxY As Integer) As List(Of Point)
        Dim lstPoint As New List(Of Point)

        Using bmp As New Bitmap(prmRect.Width, prmRect.Height)
            Using gr As Graphics = Graphics.FromImage(bmp)
                gr.FillRectangle(Brushes.White, New Rectangle(0, 0, prmRect.Width, prmRect.Height))
                DrawTategaki(gr, prmText, prmFont, Brushes.Black, New Rectangle(0, 0, prmRect.Width, prmRect.Height), fm)
            End Using

            ' The limits keep the inclusive box inside the bitmap: with Width 100 and
            ' intMaxX-intMinX = 9 (a box 10 wide), x runs to 90, so the box covers 90..99.
            For y As Integer = 0 To prmRect.Height - (intMaxY - intMinY) - 1
                For x As Integer = 0 To prmRect.Width - (intMaxX - intMinX) - 1
                    If BitmapMatching(b, bmp, x, y, intMinX, intMinY, intMaxX, intMaxY) Then
                        lstPoint.Add(New Point(x, y))
                    End If
                Next
            Next
        End Using
        Return lstPoint
    End Function

    ''' <summary>
    ''' Compares each pixel of b's inclusive box with w, shifted so that (intMinX, intMinY) lands on
    ''' (intX, intY). It returns False at the first mismatch, so the full box is read only on a
    ''' match.
    ''' </summary>
    Private Shared Function BitmapMatching(b As Bitmap, w As Bitmap, intX As Integer, intY As Integer, intMinX As Integer, intMinY As Integer, intMaxX As Integer, intMaxY As Integer) As Boolean
        For y As Integer = intMinY To intMaxY
            For x As Integer = intMinX To intMaxX
                If Not b.GetPixel(x, y).Equals(w.GetPixel(intX + x - intMinX, intY + y - intMinY)) Then Return False
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Measures strChar as one character range inside a box intW wide and one font line tall,
    ''' aligned like fm. Near returns the right edge of the measured region, Center returns the
    ''' region's width, and any other alignment returns the space from the region's left edge to
    ''' intW (intW=100, Left=70 gives 30).
    ''' </summary>
    Private Shared Function GetStringWidth(strChar As String, prmFont As Font, fm As StringFormat, intW As Integer) As Integer
        Dim intH As Integer = CInt(Math.Ceiling(prmFont.GetHeight()))
        Dim intResult As Integer = -1

        Using bmp As New Bitmap(intW, intH)
            Using gr As Graphics = Graphics.FromImage(bmp)
                Dim ranges As CharacterRange() = {New CharacterRange(0, strChar.Length)}
                ' Only the alignment is copied from fm; its other flags do not affect this
                ' measurement.
                Dim sf As New StringFormat()
                sf.SetMeasurableCharacterRanges(ranges)
                sf.Alignment = fm.Alignment
                Dim regions As Region() = gr.MeasureCharacterRanges(strChar, prmFont, New Rectangle(0, 0, intW, intH), sf)
                Dim rectBounds As RectangleF = regions(0).GetBounds(gr)
                Select Case fm.Alignment
                    Case StringAlignment.Near
                        intResult = CInt(rectBounds.Right)
                    Case StringAlignment.Center
                        intResult = CInt(rectBounds.Width)
                    Case Else
                        intResult = CInt(intW - rectBounds.Left)
                End Select
            End Using
        End Using
        Return intResult
    End Function

    ''' <summary>
    ''' Works at half scale when intRitu is 1 and at quarter scale otherwise, shrinking the
    ''' rectangle and the font together. This replaces the value first computed from intRitu. It
    ''' breaks lines itself, draws into r with the font scaled back up, and returns the final size
    ''' in points divided by the scale. The caller's Fm is left with NoWrap and no trimming.
    ''' </summary>
    Private Shared Function KinsokuPrint(g As Graphics, objFont As Font, prmFontControl As Boolean, r As Rectangle, Fm As StringFormat, prmText As String, intRitu As Integer) As Single
        Dim blnKinsoku As Boolean
        Dim intIndex As Integer
        ' Characters that must not start a line; one that overflows stays at the end of the
        ' current line.
        Dim strKinsoku As String = """,)]｝、）〕〉》」』】〙〗〟’｠»ゝゞ‐゠–?!‼⁇⁈⁉:;/。.，,）)」]】’:;。.、"
        Dim sngH, sngW As Single
        Dim sizeA As SizeF
        Dim strLine, strResult As String
        Dim rect As Rectangle
        Dim sngMargin As Single
        Dim sngRitu As Single = CSng(CDec(1.0F / intRitu))
        Dim sngFontSize As Single
        Dim sizeText, sizeLine As SizeF
        Dim strChar As String

        If intRitu = 1 Then
            sngRitu = 0.5F
        Else
            sngRitu = 0.25F
        End If
        ' The wrap width is the scaled width minus 20% of the measured width of one full-width
        ' character: with sngW=200 and a width of 10, the limit is 198.
        sngMargin = 0.2F
        sngW = r.Width * sngRitu
        sngH = r.Height * sngRitu
        ' Reassigning the ByVal parameter to a new font means the ReplaceFontSize calls below
        ' dispose only fonts made here, never the caller's font.
        objFont = New Font(objFont.Name, objFont.Size * sngRitu, objFont.Style, GraphicsUnit.Pixel, objFont.GdiCharSet, objFont.GdiVerticalFont)

        If prmFontControl Then
            ' Fitting starts at twice the scaled size and drops 0.1 per pass while the wrapped
            ' height, floored, is greater than sngH. For example, a scaled size of 10 starts at
            ' 20.
            sngFontSize = objFont.Size * 2.0F
            ReplaceFontSize(objFont, sngFontSize)
            Do While True
                sizeA = g.MeasureString("あ", objFont, CInt(sngW), Fm)
                rect = New Rectangle(r.Left, r.Top, CInt(sngW - sizeA.Width * sngMargin), CInt(sngH))
                sizeText = g.MeasureString(prmText, objFont, rect.Width, Fm)
                If Math.Floor(sizeText.Height) > sngH Then
                    sngFontSize -= 0.1F
                    ' Below 0.2 the size is clamped to 0.2 and the search stops even if the text
                    ' still overflows.
                    If sngFontSize < 0.2F Then
                        ReplaceFontSize(objFont, 0.2F)
                        Exit Do
                    End If
                    ReplaceFontSize(objFont, sngFontSize)
                Else
                    Exit Do
                End If
            Loop
            If sngFontSize < 0.2F Then
                ReplaceFontSize(objFont, 0.2F)
            Else
                ReplaceFontSize(objFont, sngFontSize)
            End If
        End If

        ' NoWrap makes MeasureString report single-line widths, and the drawn text breaks only at
        ' the CrLf inserted below.
        Fm.FormatFlags = StringFormatFlags.NoWrap
        Fm.Trimming = StringTrimming.None
        sizeA = g.MeasureString("あ", objFont, CInt(sngW), Fm)
        strLine = String.Empty
        strResult = String.Empty
        blnKinsoku = False
        rect = New Rectangle(r.Left, r.Top, CInt(sngW - sizeA.Width * sngMargin), CInt(sngH))

        intIndex = 0
        Do While intIndex < prmText.Length
            strChar = prmText.Substring(intIndex, 1)
            ' LF is dropped and CR ends a line, so CRLF gives one break and a lone LF gives none.
            If strChar = vbLf Then
                intIndex += 1
            ElseIf strChar = vbCr Then
                strResult &= strLine
                ' When the line just ended with a break added for a prohibited character, the CR
                ' adds no second break, so no empty line appears.
                If Not blnKinsoku Then strResult &= vbCrLf
                blnKinsoku = False
                strLine = String.Empty
                intIndex += 1
            Else
                sizeLine = g.MeasureString(strLine & strChar, objFont, CInt(sngW), Fm)
                ' The measured width is truncated before the compare, so a line measuring 198.7
                ' still fits a limit of 198.
                If ComShare.clsUtil.ToRoundDown(sizeLine.Width, 0) > rect.Width Then
                    ' A prohibited character, or one with this Asc code, is appended to the
                    ' overflowing line before the break. Any other character moves down and starts
                    ' the next line.
                    If InStr(strKinsoku, strChar) > 0 OrElse Asc(CChar(strChar)) = -32408 Then
                        strResult = strResult & strLine & strChar & vbCrLf
                        strLine = String.Empty
                        intIndex += 1
                        blnKinsoku = True
                    Else
                        strResult = strResult & strLine & vbCrLf
                        strLine = strChar
                        intIndex += 1
                        blnKinsoku = False
                    End If
                Else
                    strLine &= strChar
                    intIndex += 1
                    blnKinsoku = False
                End If
            End If
        Loop
        strResult &= strLine

        ' The drawing size undoes the internal scale: 5 px at a scale of 0.5 draws at 10 px into
        ' the full rectangle r.
        Using objDrawFont As New Font(objFont.Name, objFont.Size / sngRitu, objFont.Style, GraphicsUnit.Pixel, objFont.GdiCharSet, objFont.GdiVerticalFont)
            g.DrawString(strResult, objDrawFont, Brushes.Black, r, Fm)
        End Using
        Return objFont.SizeInPoints / sngRitu
    End Function

    ''' <summary>
    ''' Swaps prmFont for a pixel-unit copy at the new size and disposes the old one. Any other
    ''' reference to the old font becomes unusable.
    ''' </summary>
    Private Shared Sub ReplaceFontSize(ByRef prmFont As Font, sngSize As Single)
        Dim objOld As Font = prmFont
        prmFont = New Font(objOld.Name, sngSize, objOld.Style, GraphicsUnit.Pixel, objOld.GdiCharSet, objOld.GdiVerticalFont)
        objOld.Dispose()
    End Sub

    ''' <summary>
    ''' The text rectangle is scaled by intRatio and grown by 2 px. Text is drawn only when Text is
    ''' non-empty or ValueInfo is set. The ruled frame uses the rectangle without the extra 2 px.
    ''' </summary>
    Private Sub DrawLabel(g As Graphics, prmOffset As Point, intRatio As Integer)
        Dim rect As New Rectangle(Location.X * intRatio + prmOffset.X, Location.Y * intRatio + prmOffset.Y, Size.Width * intRatio + 2, Size.Height * intRatio + 2)
        Dim blnHyouka As Boolean

        If Not String.IsNullOrEmpty(Text) OrElse ValueInfo IsNot Nothing Then
            Using objFont As Font = CreateFont(FontName, FontSize * intRatio, Bold, Italic, UnderLine, Vertical)
                blnHyouka = False
                ' Only an entity with this exact Name passes True for blnHyouka to DrawText.
                If Name = "学習_学習のようす評価" Then blnHyouka = True
                DrawText(g, objFont, Text, intRatio, Wrap, rect, Alignment, HKintoWarituke, VKintoWarituke, Me.EntityPage.Nen, BasicEntity, blnHyouka, ValueInfo, Nothing)
            End Using
        End If

        If Keisen Then
            rect = New Rectangle(Location.X * intRatio + prmOffset.X, Location.Y * intRatio + prmOffset.Y, Size.Width * intRatio, Size.Height * intRatio)
            KeisenType.Draw(g, rect, False, False)
        End If
    End Sub

    ''' <summary>
    ''' In 書式設定 mode this draws a grey placeholder box with labels. Otherwise it loads the linked
    ''' image and fits it inside Size with GetImageRect. Unlike DrawLabel, nothing here is scaled by
    ''' a ratio.
    ''' </summary>
    Private Sub DrawLinkImage(g As Graphics, prmOffset As Point)
        Dim objFont As Font
        Dim rect As Rectangle
        Dim strFile As String
        Dim bmp As Bitmap
        Dim rectImage As Rectangle

        If mdlGlobals.G_ExecuteType = mdlDefine.EnumExecuteType.書式設定 Then
            rect = New Rectangle(New Point(Location.X + prmOffset.X, Location.Y + prmOffset.Y), Size)
            objFont = New Font("ＭＳ 明朝", 18.0F)
            g.DrawRectangle(Pens.Gray, rect)
            g.DrawString("リンク", objFont, Brushes.Gray, rect.Left + 8, rect.Top + 8)
            g.DrawString("画像", objFont, Brushes.Gray, rect.Left + 8, rect.Top + 32)
            objFont.Dispose()
        Else
            strFile = mdlGlobals.G_Manager.GetLinkImage()
            If String.IsNullOrEmpty(strFile) Then
                Return
            End If
            Try
                ' Only the file-name part of the stored link is kept and joined to the image
                ' folder plus "Seito". Load and draw errors are swallowed, so nothing is drawn on
                ' failure.
                bmp = New Bitmap(Path.Combine(ComShare.GL.Path.P_ImagePass, "Seito", Path.GetFileName(strFile)))
                rectImage = GetImageRect(bmp)
                g.InterpolationMode = InterpolationMode.HighQualityBicubic
                g.DrawImage(bmp, rectImage.Left + Location.X + prmOffset.X, rectImage.Top + Location.Y + prmOffset.Y, rectImage.Width, rectImage.Height)
                bmp.Dispose()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cell sizes are computed from _Size once, when they are not yet calculated, before the first
    ''' draw.
    ''' </summary>
    Private Sub DrawTable(g As Graphics, prmOffset As Point, intRatio As Integer)
        If Not Cells.Calculated Then Cells.CalculateCellSize(_Size)
        Dim pt As New Point(Location.X * intRatio + prmOffset.X, Location.Y * intRatio + prmOffset.Y)
        Cells.DrawTable(g, pt, intRatio, Keisen, KeisenType, False)
    End Sub

    Private Sub DrawImage(g As Graphics, prmOffset As Point)
        If String.IsNullOrEmpty(ImageFile) Then
            Return
        End If

        ' CalculateImage must run before the draw because the position and size come from the
        ' ImageRect it sets, relative to Location.
        Using bmp As New Bitmap(ImageFile)
            CalculateImage(bmp)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(bmp, Location.X + ImageRect.Location.X + prmOffset.X, Location.Y + ImageRect.Location.Y + prmOffset.Y, ImageRect.Size.Width, ImageRect.Height)
        End Using
    End Sub

    Private Sub DrawCircle(g As Graphics, prmOffset As Point)
        Dim rect As New Rectangle(Location.X + prmOffset.X, Location.Y + prmOffset.Y, Size.Width, Size.Height)
        Dim intLeft, intRight, intTop, intBottom As Integer

        Using objPen As Pen = CreatePen(LineWeight, False)
            intLeft = rect.Left
            intRight = rect.Right
            intTop = rect.Top
            intBottom = rect.Bottom
            ' Adding 1 makes the ellipse span Left to Right inclusive: a Size of 50x30 draws in a
            ' 51x31 box.
            g.DrawEllipse(objPen, New Rectangle(intLeft, intTop, intRight - intLeft + 1, intBottom - intTop + 1))
        End Using
    End Sub

    Private Sub DrawRectangle(g As Graphics, prmOffset As Point)
        Using objPen As Pen = CreatePen(LineWeight, False)
            g.DrawRectangle(objPen, New Rectangle(Location.X + prmOffset.X, Location.Y + prmOffset.Y, Size.Width, Size.Height))
        End Using
    End Sub

    Private Sub DrawRectangleR(g As Graphics, prmOffset As Point)
        Dim rect As New Rectangle(Location.X + prmOffset.X, Location.Y + prmOffset.Y, Size.Width, Size.Height)
        Dim intLeft, intRight, intTop, intBottom As Integer
        Dim objPath As GraphicsPath

        Using objPen As Pen = CreatePen(LineWeight, False)
            intLeft = rect.Left
            intRight = rect.Right
            intTop = rect.Top
            intBottom = rect.Bottom
            objPath = New GraphicsPath()
            objPath.StartFigure()
            ' Each corner is a 16 px arc (radius 8), and the lines join its tangent points at ±8
            ' from the corners. A side shorter than 16 px makes the arcs overlap.
            objPath.AddArc(intLeft, intTop, 16, 16, 180.0F, 90.0F)
            objPath.AddLine(intLeft + 8, intTop, intRight - 8, intTop)
            objPath.AddArc(intRight - 16, intTop, 16, 16, 270.0F, 90.0F)
            objPath.AddLine(intRight, intTop + 8, intRight, intBottom - 8)
            objPath.AddArc(intRight - 16, intBottom - 16, 16, 16, 0.0F, 90.0F)
            objPath.AddLine(intRight - 8, intBottom, intLeft + 8, intBottom)
            objPath.AddArc(intLeft, intBottom - 16, 16, 16, 90.0F, 90.0F)
            objPath.AddLine(intLeft, intBottom - 8, intLeft, intTop + 8)
            objPath.CloseFigure()
            g.DrawPath(objPen, objPath)
            objPath.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' Without ZoomImage, scales by the smaller ratio so the whole bitmap fits, then centres it.
    ''' Size 200x100 with a 400x400 bitmap gives ratios 0.5 and 0.25, so the image is 100x100 at
    ''' (50,0). With ZoomImage the image stretches to fill Size. For Nothing, ImageRect stays
    ''' unchanged.
    ''' </summary>
    Public Sub CalculateImage(prmBmp As Bitmap)
        Dim dblRatioW, dblRatioH As Double
        Dim intH, intW, intX, intY As Integer

        If prmBmp Is Nothing Then
            Return
        End If

        If Not ZoomImage Then
            intX = 0
            intY = 0
            intW = Size.Width
            intH = Size.Height
            dblRatioW = Size.Width / prmBmp.Size.Width
            dblRatioH = Size.Height / prmBmp.Size.Height
            If dblRatioW < dblRatioH Then
                intW = CInt(Math.Round(prmBmp.Width * dblRatioW))
                intH = CInt(Math.Round(prmBmp.Height * dblRatioW))
            Else
                intW = CInt(Math.Round(prmBmp.Width * dblRatioH))
                intH = CInt(Math.Round(prmBmp.Height * dblRatioH))
            End If
            intX = CInt(intX + Math.Round((Size.Width - intW) / 2))
            intY = CInt(intY + Math.Round((Size.Height - intH) / 2))
            Me.ImageRect = New Rectangle(intX, intY, intW, intH)
        Else
            Me.ImageRect = New Rectangle(0, 0, Size.Width, Size.Height)
        End If
    End Sub

    ''' <summary>
    ''' Computes the same fit-and-centre rectangle as CalculateImage, relative to Location. It
    ''' ignores ZoomImage and stores nothing.
    ''' </summary>
    Public Function GetImageRect(prmImage As Bitmap) As Rectangle
        Dim dblRatioW, dblRatioH As Double
        Dim intH, intW As Integer
        Dim intX As Integer = 0
        Dim intY As Integer = 0

        intW = Size.Width
        intH = Size.Height
        dblRatioW = Size.Width / prmImage.Size.Width
        dblRatioH = Size.Height / prmImage.Size.Height
        If dblRatioW < dblRatioH Then
            intW = CInt(prmImage.Width * dblRatioW)
            intH = CInt(prmImage.Height * dblRatioW)
        Else
            intW = CInt(prmImage.Width * dblRatioH)
            intH = CInt(prmImage.Height * dblRatioH)
        End If
        intX = intX + CInt((Size.Width - intW) / 2)
        intY = intY + CInt((Size.Height - intH) / 2)
        Dim rect As New Rectangle(intX, intY, intW, intH)
        Return rect
    End Function

    ''' <summary>
    ''' Tables draw their cells at ratio 1 with the last flag True; other entities get a prmPen
    ''' outline. No offset is applied, so g must use entity coordinates.
    ''' </summary>
    Public Sub DrawFrame(g As Graphics, prmPen As Pen)
        If EntityType = 図形タイプ.表 Then
            Cells.DrawTable(g, Location, 1, Keisen, KeisenType, True)
        Else
            Dim rect As New Rectangle(Location, Size)
            g.DrawRectangle(prmPen, rect)
        End If
    End Sub

    ''' <summary>
    ''' Returns a new pen the caller must dispose; unknown weights get a plain black pen. Compound
    ''' bands on the 4 px pens split them as follows: 二重線 gives 1 px, a 2 px gap, then 1 px; 太細線
    ''' gives 2 px, a gap, then 1 px; 細太線 gives 1 px, a gap, then 2 px.
    ''' </summary>
    Public Shared Function CreatePen(prmLineWeight As mdlDefine.EnumLineWeight, prmChangeColor As Boolean) As Pen
        Dim objPen As Pen = Nothing

        Select Case prmLineWeight
            Case mdlDefine.EnumLineWeight.実線
                objPen = New Pen(Color.Black)
            Case mdlDefine.EnumLineWeight.点線
                objPen = New Pen(Color.Black)
                objPen.DashStyle = DashStyle.Dot
            Case mdlDefine.EnumLineWeight.破線
                objPen = New Pen(Color.Black)
                objPen.DashStyle = DashStyle.Dash
            Case mdlDefine.EnumLineWeight.太線
                objPen = New Pen(Color.Black)
                objPen.Width = 2.0F
            Case mdlDefine.EnumLineWeight.二重線
                objPen = New Pen(Color.Black)
                objPen.Width = 4.0F
                objPen.CompoundArray = New Single() {0.0F, 0.25F, 0.75F, 1.0F}
            Case mdlDefine.EnumLineWeight.極細線
                If prmChangeColor Then
                    objPen = New Pen(Color.DarkGray)
                Else
                    objPen = New Pen(Color.Black)
                End If
                objPen.Width = 0.1F
            Case mdlDefine.EnumLineWeight.太細線
                objPen = New Pen(Color.Black)
                objPen.Width = 4.0F
                objPen.CompoundArray = New Single() {0.0F, 0.5F, 0.75F, 1.0F}
            Case mdlDefine.EnumLineWeight.細太線
                objPen = New Pen(Color.Black)
                objPen.Width = 4.0F
                objPen.CompoundArray = New Single() {0.0F, 0.25F, 0.5F, 1.0F}
            Case Else
                objPen = New Pen(Color.Black)
        End Select
        Return objPen
    End Function

    ''' <summary>
    ''' Returns False for a hidden entity, a table whose cells are all hidden, an image without a
    ''' file in 書式設定 mode, or zero size. Tables test against their cell-table size instead of Size.
    ''' p must be in the same coordinates as Location.
    ''' </summary>
    Public Function HitTest(p As Point) As Boolean
        Dim rect As Rectangle

        If Not Visible Then
            Return False
        Else
            If EntityType = 図形タイプ.表 Then
                If Not Cells.IsVisible() Then Return False
            End If
            If mdlGlobals.G_ExecuteType = mdlDefine.EnumExecuteType.書式設定 Then
                If EntityType = 図形タイプ.イメージ AndAlso String.IsNullOrEmpty(ImageFile) Then Return False
            End If
            If Size.Width = 0 OrElse Size.Height = 0 Then
                Return False
            Else
                If EntityType = 図形タイプ.表 Then
                    rect = New Rectangle(Location, Cells.TableSize(False))
                Else
                    rect = New Rectangle(Location, Size)
                End If
                Return rect.Contains(p)
            End If
        End If
    End Function

    ''' <summary>
    ''' Dragging left to right selects anything the rectangle touches. Any other drag (p1.X &gt;=
    ''' p2.X) needs the entity fully inside. For example, an entity at (10,10) sized 20x20 is hit by
    ''' p1=(40,0), p2=(0,50). Image entities without a file are never hit here, in any mode.
    ''' </summary>
    Public Function HitTest(p1 As Point, p2 As Point) As Boolean
        Dim blnHit As Boolean
        Dim rect, rectSelect As Rectangle

        If Not Visible Then
            Return False
        Else
            If EntityType = 図形タイプ.イメージ AndAlso String.IsNullOrEmpty(ImageFile) Then
                Return False
            Else
                If Size.Width = 0 OrElse Size.Height = 0 Then
                    Return False
                Else
                    rect = New Rectangle(Location, Size)
                    blnHit = False
                    If p1.X < p2.X Then
                        rectSelect = New Rectangle(New Point(p1.X, Math.Min(p1.Y, p2.Y)), New Size(p2.X - p1.X, Math.Abs(p1.Y - p2.Y)))
                        blnHit = rect.IntersectsWith(rectSelect)
                    Else
                        If rect.Left >= p2.X AndAlso rect.Top >= Math.Min(p1.Y, p2.Y) AndAlso rect.Right <= p1.X AndAlso rect.Bottom <= Math.Max(p1.Y, p2.Y) Then
                            blnHit = True
                        End If
                    End If
                    Return blnHit
                End If
            End If
        End If
    End Function

End Class
