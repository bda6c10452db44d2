' Renders a cell's text into a rectangle on a GDI+ Graphics, for both horizontal fonts and
' vertical (GdiVerticalFont) fonts. DrawText is the entry point: it turns a ContentAlignment into
' a StringFormat and passes the text through G_Manager.Conversion. It then hands the text to
' KinsokuPrint, to DrawKintoWarituke for spread-out characters, or to DrawTategaki for ordinary
' drawing. A ③ in the text can be replaced by a full-width space and drawn afterwards as three
' concentric circles, at positions worked out from GetTripleCircleInfo and ConvertTripleCircle.
' DrawKintoWarituke wraps lines with DivideString and places each character itself, and vertical
' strings end up in DrawTategaki, which lays out columns by hand.
Partial Public Class Entity

#Region "描画情報"

    ''' <summary>
    ''' 文字列描画
    ''' </summary>
    Private Shared Sub DrawText(g As Graphics, prmFont As Font, prmText As String, prmFactor As Integer, prmWrap As Boolean, _
                                prmRect As System.Drawing.Rectangle, prmAlignment As System.Drawing.ContentAlignment, _
                                prmHKintoWarituke As Integer, prmVKintoWarituke As Integer, intNen As Integer, _
                                prmBasicEntity As Boolean, prmTripleCircle As Boolean, prmValueInfo As TsutiValueInfo _
                                , prmCell As CellInfo)

        ' An empty or inverted box draws nothing, and this check comes before any StringFormat is
        ' created.
        If (prmRect.Width <= 0) OrElse (prmRect.Height <= 0) Then
            Return
        End If

        If String.IsNullOrEmpty(prmText) = False Then
            ' CRLF is folded to a bare LF so the later line splitting, which looks for LF only,
            ' sees one break per line end.
            prmText = prmText.Replace(ControlChars.CrLf, ControlChars.Lf)
        End If
        Dim fm As New StringFormat

        ' For a vertical font the axes swap: Alignment places text along the column (Near top, Far
        ' bottom), and LineAlignment places columns across the box, where Near is the right edge
        ' and Far the left, matching DrawTategaki. So BottomLeft becomes Alignment Far with
        ' LineAlignment Far, and a value outside the nine cases falls back to top-left.
        If prmFont.GdiVerticalFont Then
            Select Case prmAlignment
                Case ContentAlignment.BottomCenter
                    fm.LineAlignment = StringAlignment.Center
                    fm.Alignment = StringAlignment.Far
                Case ContentAlignment.BottomLeft
                    fm.LineAlignment = StringAlignment.Far
                    fm.Alignment = StringAlignment.Far
                Case ContentAlignment.BottomRight
                    fm.LineAlignment = StringAlignment.Near
                    fm.Alignment = StringAlignment.Far
                Case ContentAlignment.MiddleCenter
                    fm.LineAlignment = StringAlignment.Center
                    fm.Alignment = StringAlignment.Center
                Case ContentAlignment.MiddleLeft
                    fm.LineAlignment = StringAlignment.Far
                    fm.Alignment = StringAlignment.Center
                Case ContentAlignment.MiddleRight
                    fm.LineAlignment = StringAlignment.Near
                    fm.Alignment = StringAlignment.Center
                Case ContentAlignment.TopCenter
                    fm.LineAlignment = StringAlignment.Center
                    fm.Alignment = StringAlignment.Near
                Case ContentAlignment.TopLeft
                    fm.LineAlignment = StringAlignment.Far
                    fm.Alignment = StringAlignment.Near
                Case ContentAlignment.TopRight
                    fm.LineAlignment = StringAlignment.Near
                    fm.Alignment = StringAlignment.Near
                Case Else
                    fm.LineAlignment = StringAlignment.Far
                    fm.Alignment = StringAlignment.Near
            End Select
        Else
            ' The horizontal mapping is direct; a value outside the nine cases leaves the
            ' StringFormat defaults of Near and Near.
            Select Case prmAlignment
                Case ContentAlignment.BottomCenter
                    fm.Alignment = StringAlignment.Center
                    fm.LineAlignment = StringAlignment.Far
                Case ContentAlignment.BottomLeft
                    fm.Alignment = StringAlignment.Near
                    fm.LineAlignment = StringAlignment.Far
                Case ContentAlignment.BottomRight
                    fm.Alignment = StringAlignment.Far
                    fm.LineAlignment = StringAlignment.Far
                Case ContentAlignment.MiddleCenter
                    fm.Alignment = StringAlignment.Center
                    fm.LineAlignment = StringAlignment.Center
                Case ContentAlignment.MiddleLeft
                    fm.Alignment = StringAlignment.Near
                    fm.LineAlignment = StringAlignment.Center
                Case ContentAlignment.MiddleRight
                    fm.Alignment = StringAlignment.Far
                    fm.LineAlignment = StringAlignment.Center
                Case ContentAlignment.TopCenter
                    fm.Alignment = StringAlignment.Center
                    fm.LineAlignment = StringAlignment.Near
                Case ContentAlignment.TopLeft
                    fm.Alignment = StringAlignment.Near
                    fm.LineAlignment = StringAlignment.Near
                Case ContentAlignment.TopRight
                    fm.Alignment = StringAlignment.Far
                    fm.LineAlignment = StringAlignment.Near
            End Select
        End If

        '生徒情報を置換
        prmText = G_Manager.Conversion(prmText, intNen, prmValueInfo, prmCell)

        ' The conversion can return an empty string, and then nothing at all is drawn, circles
        ' included.
        If String.IsNullOrEmpty(prmText) Then Exit Sub

        ' Wrapping vertical text flows its columns right to left, while NoWrap keeps each
        ' paragraph in one column; DirectionVertical is the flag DrawTategaki tests to take its
        ' column layout path.
        If prmFont.GdiVerticalFont Then
            If prmWrap Then
                fm.FormatFlags = StringFormatFlags.DirectionVertical Or StringFormatFlags.DirectionRightToLeft
            Else
                fm.FormatFlags = StringFormatFlags.DirectionVertical Or StringFormatFlags.NoWrap
            End If
        End If

        '丸付き数字を描画するための情報を取得
        Dim ptr As List(Of Point) = Nothing
        ' The four r values are filled by GetTripleCircleInfo and declared outside the If because
        ' the circle-drawing step at the end reads them again.
        Dim r1x1 As Integer = 0
        Dim r2x2 As Integer = 0
        Dim r3x3 As Integer = 0
        Dim r4x4 As Integer = 0
        If prmTripleCircle AndAlso (prmText.IndexOf("③") <> -1) Then
            Dim intWidth As Integer = 0
            Dim intHeight As Integer = 0
            Dim cir1 As Bitmap = GetTripleCircleInfo(g, prmFont, intWidth, intHeight, r1x1, r2x2, r3x3, r4x4)

            ' When the whole text is a single ③, its position is computed here instead of by
            ' ConvertTripleCircle. The side is the r3x3 − r1x1 span clipped to the rectangle's
            ' width and height, and x and y are offsets from the rectangle's top-left corner.
            If prmText = "③" Then
                intWidth = r3x3 - r1x1 + 1
                If intWidth > prmRect.Width Then intWidth = prmRect.Width
                If intWidth > prmRect.Height Then intWidth = prmRect.Height
                Dim x As Integer
                Select Case prmAlignment
                    Case System.Drawing.ContentAlignment.TopLeft, _
                            System.Drawing.ContentAlignment.MiddleLeft, _
                            System.Drawing.ContentAlignment.BottomLeft
                        x = 0
                    Case System.Drawing.ContentAlignment.TopCenter, _
                            System.Drawing.ContentAlignment.MiddleCenter, _
                            System.Drawing.ContentAlignment.BottomCenter
                        ' Example: Left 10, Right 110 and side 20 give 60 − 10 − 10 = 40, centring
                        ' the circle in the 100-pixel width; VB's / yields a Double that is
                        ' rounded into the Integer.
                        x = ((prmRect.Left + prmRect.Right) / 2) - (intWidth / 2) - prmRect.Left
                    Case Else
                        x = prmRect.Right - prmRect.Left - intWidth
                End Select
                Dim y As Integer
                Select Case prmAlignment
                    Case System.Drawing.ContentAlignment.TopLeft, _
                            System.Drawing.ContentAlignment.TopCenter, _
                            System.Drawing.ContentAlignment.TopRight
                        y = 0
                    Case System.Drawing.ContentAlignment.MiddleLeft, _
                            System.Drawing.ContentAlignment.MiddleCenter, _
                            System.Drawing.ContentAlignment.MiddleRight
                        y = ((prmRect.Top + prmRect.Bottom) / 2) - (intWidth / 2) - prmRect.Top
                    Case Else
                        y = prmRect.Bottom - prmRect.Top - intWidth
                End Select
                ptr = New List(Of Point)
                ptr.Add(New System.Drawing.Point(x, y))
                ' The ③ becomes a full-width space so the text path below draws nothing visible,
                ' leaving only the circles in the box.
                prmText = "　"
            Else
                ' Each ③ inside longer text gets a position from ConvertTripleCircle, an offset
                ' from the rectangle's top-left as the drawing loop below expects; the characters
                ' are blanked only when at least one position came back.
                ptr = ConvertTripleCircle(cir1, prmText, prmFont, prmRect, _
                                          fm, r1x1, r2x2, r3x3, r4x4)
                If ptr.Count > 0 Then prmText = prmText.Replace("③", "　")
            End If
            ' The bitmap serves only to obtain the measurements and is released before any
            ' drawing.
            cir1.Dispose()
        End If

        ' Kinsoku printing applies only to horizontal fonts with the setting on. For middle
        ' alignments the box shrinks by 2×prmFactor at top and bottom, so factor 2 turns Top 100,
        ' Height 50 into Top 104, Height 42.
        If (prmValueInfo IsNot Nothing) AndAlso (prmValueInfo.UseKinsokuPrint) AndAlso (prmFont.GdiVerticalFont = False) Then
            Dim rngDrawRectangle As System.Drawing.Rectangle
            Select Case prmAlignment
                Case ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft, ContentAlignment.MiddleRight
                    rngDrawRectangle = New System.Drawing.Rectangle(prmRect.Left, prmRect.Top + 2 * prmFactor, prmRect.Width, prmRect.Height - prmFactor * 4)
                Case Else
                    rngDrawRectangle = prmRect
            End Select
            KinsokuPrint(g, prmFont, prmValueInfo.GetAutoFontControl, rngDrawRectangle, fm, prmText, prmFactor)
        Else
            ' −1 turns spreading off on that axis, and either axis being on sends the text through
            ' DrawKintoWarituke.
            If (prmHKintoWarituke <> -1) OrElse (prmVKintoWarituke <> -1) Then
                DrawKintoWarituke(g, prmFont, prmText, prmRect, fm, prmHKintoWarituke, prmVKintoWarituke)
            Else
                ' Plain assignment replaces any flags, and for horizontal fonts none were set, so
                ' right-aligned basic entities keep the width of their trailing spaces in the
                ' alignment.
                If (prmBasicEntity) AndAlso (prmFont.GdiVerticalFont = False) AndAlso (fm.Alignment = StringAlignment.Far) Then
                    fm.FormatFlags = StringFormatFlags.MeasureTrailingSpaces
                End If
                DrawTategaki(g, prmText, prmFont, Brushes.Black, prmRect, fm)
            End If
        End If

        '丸付き数字を描画
        If ptr IsNot Nothing Then

            '描画幅の取得        ※黒丸の矩形幅
            Dim intCircleW As Integer = r3x3 - r1x1 + 1
            ' The circle side is clipped to the rectangle in the same way as in the single-③ case.
            If intCircleW > prmRect.Width Then intCircleW = prmRect.Width
            If intCircleW > prmRect.Height Then intCircleW = prmRect.Height

            Dim fltAdjust As Single = prmFont.Size / 3.6F

            ' The measured width and height of ◎ under the current format decide whether the r3x3
            ' − r1x1 span or the r4x4 − r2x2 span is used as the outer diameter.
            Dim szD As SizeF = g.MeasureString("◎", prmFont, New SizeF(50, 50), fm)

            '内部の白丸外径サイズ▲　★
            Dim intCircleD As Single
            If szD.Width <= szD.Height Then
                intCircleD = r3x3 - r1x1 + 1
            Else
                intCircleD = r4x4 - r2x2 + 1
            End If

            ' The three ellipses share one centre: with diameter D = 36 the outer is 36 wide at
            ' offset 0, the middle 24 wide at offset 6 and the inner 12 wide at offset 12, all
            ' centred at 18. The pen width follows the font, 0.5 for a 12-point font.
            For Each ps As Point In ptr
                Dim x As Integer = ps.X + prmRect.Left
                Dim y As Integer = ps.Y + prmRect.Top
                Dim intLeftX As Single = x + (intCircleD * 1 / 6)
                Dim intLeftY As Single = y + (intCircleD * 1 / 6)
                Dim intRightX As Single = x + (intCircleD * 2 / 6)
                Dim intRightY As Single = y + (intCircleD * 2 / 6)
                Dim intCircleL As Single = intCircleD
                Dim intCircleM As Single = intCircleD * 4 / 6
                Dim intCircleS As Single = intCircleD * 2 / 6
                Using p As New Pen(Color.Black, prmFont.Size / 24)
                    g.DrawEllipse(p, New RectangleF(x, y, intCircleL, intCircleL))
                    g.DrawEllipse(p, New RectangleF(intLeftX, intLeftY, intCircleM, intCircleM))
                    g.DrawEllipse(p, New RectangleF(intRightX, intRightY, intCircleS, intCircleS))
                End Using
            Next

        End If
        fm.Dispose()
    End Sub

    ''' <summary>
    ''' Draws text with its characters spread across the box on each axis whose prmHKintoWarituke or
    ''' prmVKintoWarituke is not −1, and its lines or columns spread across the other axis. Each
    ''' value counts a margin, kept at both ends, in widths or heights of the reference character 国,
    ''' so 1 with a measured width of 11.3 gives 12 pixels a side. Lines are wrapped by DivideString
    ''' inside those margins, and the caller's clip is put back before returning.
    ''' </summary>
    Public Shared Sub DrawKintoWarituke(g As Graphics, prmFont As Font, prmText As String, prmRect As System.Drawing.Rectangle, _
                                  fm As StringFormat, prmHKintoWarituke As Integer, prmVKintoWarituke As Integer)

        If String.IsNullOrEmpty(prmText) Then
            Exit Sub
        End If

        ' NoWrap is needed because DivideString has already split the lines, and GDI+ wrapping
        ' would break them a second time.
        If prmFont.GdiVerticalFont = False Then
            fm.FormatFlags = StringFormatFlags.NoWrap
        End If

        If prmFont.GdiVerticalFont = False Then

            '水平

            If prmText.Length = 1 Then
                ' A single character skips all measurement and is placed by fm's alignment alone.
                g.DrawString(prmText, prmFont, Brushes.Black, prmRect, fm)
                Exit Sub
            End If

            Dim ranges() As CharacterRange = {New CharacterRange(0, 1)}
            Dim cf As New StringFormat
            cf.SetMeasurableCharacterRanges(ranges)
            ' Measuring the full-width 国 gives the reference cell size that the margins are
            ' counted in.
            Dim regs() As Region = g.MeasureCharacterRanges("国", prmFont, prmRect, cf)

            Dim rectf As RectangleF = regs(0).GetBounds(g)
            Dim hKintoWarituke As Integer = prmHKintoWarituke * Math.Ceiling(rectf.Width)
            If prmHKintoWarituke = -1 Then hKintoWarituke = 0

            ' Carriage returns are removed so that only LF marks a break for DivideString.
            prmText = prmText.Replace(ControlChars.Cr, String.Empty)
            Dim lst As List(Of String) = DivideString(g, prmFont, prmText, prmRect, hKintoWarituke)

            Dim intFontHeight As Integer = Math.Ceiling(prmFont.GetHeight())
            Dim intVSpace As Integer = 0
            Dim y As Integer = 0

            ' With vertical spreading on, several lines share the leftover height as equal gaps:
            ' Height 100 with three 20-pixel lines gives (100 − 2 − 60) / 2 = 19, so lines start
            ' at Top, Top+39 and Top+78. A single line is centred instead.
            If (prmVKintoWarituke <> -1) Then

                If lst.Count = 1 Then
                    y = prmRect.Top + (prmRect.Height - ((lst.Count * intFontHeight) + ((lst.Count - 1) * intVSpace))) / 2
                Else
                    intVSpace = (prmRect.Height - 2 - (lst.Count * intFontHeight)) / (lst.Count - 1)
                    y = prmRect.Top
                End If
            Else
                ' Otherwise the block of lines is placed by LineAlignment, keeping 2 pixels free
                ' at the bottom for Far.
                Select Case fm.LineAlignment
                    Case StringAlignment.Near
                        y = prmRect.Top
                    Case StringAlignment.Center
                        y = prmRect.Top + (prmRect.Height - ((lst.Count * intFontHeight) + ((lst.Count - 1) * intVSpace))) / 2
                    Case Else
                        y = prmRect.Bottom - ((lst.Count * intFontHeight) + ((lst.Count - 1) * intVSpace)) - 2
                End Select
            End If

            ' The current clip is saved and intersected with the box so nothing spills out, and it
            ' is restored after the loop.
            Dim rgn As System.Drawing.Region = g.Clip
            g.SetClip(prmRect, Drawing2D.CombineMode.Intersect)
            Dim intHBorder As Integer = 2

            For Each strLine As String In lst

                If String.IsNullOrEmpty(strLine) = False Then

                    ' Without horizontal spreading, each line is drawn with fm as a band one
                    ' font-height tall.
                    If prmHKintoWarituke = -1 Then
                        Dim rct As New Rectangle(prmRect.Left, y, prmRect.Width, intFontHeight)
                        g.DrawString(strLine, prmFont, Brushes.Black, rct, fm)
                    Else
                        Dim al As New List(Of RectangleF)
                        ' Each character is measured on its own, as range (0,1) of a one-character
                        ' string laid out in prmRect, which gives its bounds relative to that box.
                        For i1 As Integer = 0 To strLine.Length - 1
                            Dim rs() As Region = g.MeasureCharacterRanges(strLine.Substring(i1, 1), prmFont, prmRect, cf)
                            al.Add(rs(0).GetBounds(g))
                        Next
                        Dim intCharWidth As Integer = 0
                        For Each rf1 As RectangleF In al
                            intCharWidth += Math.Ceiling(rf1.Width)
                        Next

                        ' The width left after the 2-pixel borders, both margins and the summed
                        ' character widths becomes equal gaps. For example, width 100, margins of
                        ' 12 and three 12-pixel characters leave 100 − 4 − 24 − 36 = 36, so 18
                        ' between each pair. A one-character line gets half of the free width as a
                        ' shift that centres it.
                        Dim intBonus As Integer
                        If strLine.Length = 1 Then
                            intBonus = Math.Floor(prmRect.Width - (intHBorder * 2) - (hKintoWarituke * 2) - intCharWidth) / 2
                        Else
                            intBonus = Math.Floor((prmRect.Width - (intHBorder * 2) - (hKintoWarituke * 2) - intCharWidth) / (strLine.Length - 1))
                        End If
                        ' Pixels lost to flooring are handed out one per gap from the left, so the
                        ' last character ends at the right margin.
                        Dim intBonusReminder As Integer = prmRect.Width - (intHBorder * 2) - (hKintoWarituke * 2) - intCharWidth - (intBonus * (strLine.Length - 1))

                        Dim intBaseX As Integer = hKintoWarituke + prmRect.Left + intHBorder
                        For j1 As Integer = 0 To strLine.Length - 1

                            Dim szf1 As SizeF = g.MeasureString(strLine.Substring(j1, 1), prmFont)
                            ' Subtracting the measured offset from the box's left edge cancels the
                            ' padding DrawString puts before a glyph, so the visible character
                            ' starts at intBaseX.
                            Dim intDrawX As Integer = intBaseX - (al(j1).Left - prmRect.Left)
                            If strLine.Length = 1 Then intDrawX += intBonus
                            g.DrawString(strLine.Substring(j1, 1), prmFont, Brushes.Black, intDrawX, y)
                            intBaseX += (intBonus + al(j1).Width)
                            If intBonusReminder > 0 Then
                                intBaseX += 1
                                intBonusReminder -= 1
                            End If
                        Next

                    End If

                End If

                ' Empty lines still advance y, so blank paragraphs remain as gaps.
                y += (intFontHeight + intVSpace)

            Next

            g.Clip = rgn
            cf.Dispose()

        Else

            '垂直

            If prmText.Length = 1 Then
                ' A single character goes straight to DrawTategaki with fm's alignment.
                DrawTategaki(g, prmText, prmFont, Brushes.Black, prmRect, fm)
                Exit Sub
            End If

            Dim ranges() As CharacterRange = {New CharacterRange(0, 1)}
            Dim cf As New StringFormat
            cf.SetMeasurableCharacterRanges(ranges)
            Dim regs() As Region = g.MeasureCharacterRanges("国", prmFont, prmRect, cf)

            Dim rectf As RectangleF = regs(0).GetBounds(g)
            ' In vertical mode the margin counts 国 heights along the column, and the 国 width
            ' becomes the width of each column.
            Dim vKintoWarituke As Integer = prmVKintoWarituke * Math.Ceiling(rectf.Height)
            Dim hMarginStr As Integer = Math.Ceiling(rectf.Width)
            If prmVKintoWarituke = -1 Then vKintoWarituke = 0

            prmText = prmText.Replace(ControlChars.Cr, String.Empty)
            Dim lst As List(Of String) = DivideString(g, prmFont, prmText, prmRect, vKintoWarituke)
            ' DivideString returns the lines first-to-last. Reversing them lets x move left to
            ' right while the first line still lands in the rightmost column.
            lst.Reverse()

            Dim intHSpace As Integer = 0
            Dim x As Integer = 0

            ' Horizontal spreading spaces the columns the same way the horizontal branch spaces
            ' its rows.
            If (prmHKintoWarituke <> -1) Then

                If lst.Count = 1 Then
                    x = prmRect.Left + (prmRect.Width - ((lst.Count * hMarginStr) + ((lst.Count - 1) * intHSpace))) / 2
                Else
                    intHSpace = (prmRect.Width - 2 - (lst.Count * hMarginStr)) / (lst.Count - 1)
                    x = prmRect.Left
                End If

            Else

                ' LineAlignment Far sits against the left edge and Near against the right with a
                ' 2-pixel gap, following the vertical mapping used in DrawText.
                Select Case fm.LineAlignment
                    Case StringAlignment.Far
                        x = prmRect.Left
                    Case StringAlignment.Center
                        x = prmRect.Left + (prmRect.Width - ((lst.Count * hMarginStr) + ((lst.Count - 1) * intHSpace))) / 2
                    Case Else
                        x = prmRect.Right - ((lst.Count * hMarginStr) + ((lst.Count - 1) * intHSpace)) - 2
                End Select
            End If

            Dim rgn As System.Drawing.Region = g.Clip
            g.SetClip(prmRect, Drawing2D.CombineMode.Intersect)
            Dim intVBorder As Integer = 2

            For Each strLine As String In lst

                If String.IsNullOrEmpty(strLine) = False Then

                    ' Without vertical spreading, each column goes through DrawTategaki in a strip
                    ' one column wide.
                    If prmVKintoWarituke = -1 Then
                        Dim rct As New Rectangle(x, prmRect.Top, hMarginStr, prmRect.Height)
                        DrawTategaki(g, strLine, prmFont, Brushes.Black, rct, fm)
                    Else
                        Dim al As New List(Of RectangleF)
                        For i1 As Integer = 0 To strLine.Length - 1
                            Dim rs() As Region = g.MeasureCharacterRanges(strLine.Substring(i1, 1), prmFont, prmRect, cf)
                            al.Add(rs(0).GetBounds(g))
                        Next
                        ' Summed heights take the place of widths here, and the gaps and remainder
                        ' are worked out along the height exactly as in the horizontal branch.
                        Dim intCharWidth As Integer = 0
                        For Each rf1 As RectangleF In al
                            intCharWidth += Math.Ceiling(rf1.Height)
                        Next

                        Dim intBonus As Integer
                        If strLine.Length = 1 Then
                            intBonus = Math.Floor(prmRect.Height - (intVBorder * 2) - (vKintoWarituke * 2) - intCharWidth) / 2
                        Else
                            intBonus = Math.Floor((prmRect.Height - (intVBorder * 2) - (vKintoWarituke * 2) - intCharWidth) / (strLine.Length - 1))
                        End If
                        Dim intBonusReminder As Integer = prmRect.Height - (intVBorder * 2) - (vKintoWarituke * 2) - intCharWidth - (intBonus * (strLine.Length - 1))

                        Dim intBaseY As Integer = vKintoWarituke + prmRect.Top + intVBorder
                        For j1 As Integer = 0 To strLine.Length - 1
                            Dim szf1 As SizeF = g.MeasureString(strLine.Substring(j1, 1), prmFont)
                            Dim intDrawY As Integer = intBaseY - (al(j1).Top - prmRect.Top)
                            If strLine.Length = 1 Then intDrawY += intBonus
                            ' Each character is drawn through DrawTategaki with a centred vertical
                            ' format, in a box of the size MeasureString reports, so narrow
                            ' characters are rotated there as in any vertical column.
                            Dim strVertical As New StringFormat
                            strVertical.LineAlignment = StringAlignment.Center
                            strVertical.Alignment = StringAlignment.Center
                            strVertical.FormatFlags = StringFormatFlags.DirectionVertical Or StringFormatFlags.DirectionRightToLeft
                            Dim rect As New Rectangle(x, intDrawY, szf1.Width, szf1.Height)
                            DrawTategaki(g, strLine.Substring(j1, 1), prmFont, Brushes.Black, rect, strVertical)
                            strVertical.Dispose()
                            intBaseY += (intBonus + al(j1).Height)
                            If intBonusReminder > 0 Then
                                intBaseY += 1
                                intBonusReminder -= 1
                            End If
                        Next

                    End If

                End If

                ' The step to the next column is the 国 width plus any spreading gap.
                x += (hMarginStr + intHSpace)

            Next

            g.Clip = rgn
            cf.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' 縦書きの文字列描画。DirectionVertical のない書式は DrawString のまま描く。
    ''' Columns run right to left inside prmRect, characters top to bottom, each advancing by its
    ''' measured width; full-width characters stand upright and half-width ones are turned 90
    ''' degrees, as DirectionVertical draws them on Windows. Alignment places the text along the
    ''' column, LineAlignment the columns across the box (Near is the right edge). Without NoWrap
    ''' a full column wraps to the next one on the left. Nothing is drawn outside prmRect.
    ''' </summary>
    Public Shared Sub DrawTategaki(g As Graphics, prmText As String, prmFont As Font, prmBrush As Brush, prmRect As RectangleF, fm As StringFormat)
        If (fm.FormatFlags And StringFormatFlags.DirectionVertical) = 0 Then
            g.DrawString(prmText, prmFont, prmBrush, prmRect, fm)
            Exit Sub
        End If
        ' The list starts with one empty column so the first character has a place. Each LF opens
        ' a new column, so two LFs in a row leave an empty column.
        Dim lst As New List(Of String) From {String.Empty}
        For Each c As Char In prmText.Replace(ControlChars.Cr, String.Empty)
            If c = vbLf Then
                lst.Add(String.Empty)
            ElseIf lst.Last <> String.Empty AndAlso (fm.FormatFlags And StringFormatFlags.NoWrap) = 0 AndAlso g.MeasureString(lst.Last & c, prmFont).Width > prmRect.Height Then
                lst.Add(c)
            Else
                lst(lst.Count - 1) &= c
            End If
        Next
        Dim sngW As Single = prmFont.GetHeight(g)
        ' StringAlignment Near, Center and Far are 0, 1 and 2, so dividing by 2 gives 0, ½ or 1 of
        ' the spare width. With Right 200, Width 100, line height 20, three columns and Center:
        ' 200 − 20 − 40 × ½ = 160, so the columns sit at 160, 140 and 120, covering 120 to 180.
        Dim x As Single = prmRect.Right - sngW - (prmRect.Width - lst.Count * sngW) * fm.LineAlignment / 2
        ' Saving the state lets the clip set next be undone by the single Restore at the end.
        Dim st As Drawing2D.GraphicsState = g.Save()
        g.SetClip(prmRect, Drawing2D.CombineMode.Intersect)
        For Each strLine As String In lst
            ' The same 0, ½ or 1 factor places each column's text along the height according to
            ' Alignment.
            Dim y As Single = prmRect.Top + (prmRect.Height - g.MeasureString(strLine, prmFont).Width) * fm.Alignment / 2
            For Each c As Char In strLine
                Dim sz As SizeF = g.MeasureString(c, prmFont)
                ' A character narrower than three quarters of the line height is treated as
                ' half-width and rotated.
                If sz.Width < sngW * 0.75F Then
                    Dim stChar As Drawing2D.GraphicsState = g.Save()
                    ' After the 90-degree turn the glyph runs down the page and its height extends
                    ' to the left of the origin. Shifting right by (line height + glyph height) /
                    ' 2 therefore centres it in the column.
                    g.TranslateTransform(x + (sngW + sz.Height) / 2, y)
                    g.RotateTransform(90)
                    g.DrawString(c, prmFont, prmBrush, 0, 0)
                    g.Restore(stChar)
                Else
                    g.DrawString(c, prmFont, prmBrush, x + (sngW - sz.Width) / 2, y)
                End If
                ' Both kinds of character advance by their measured width, which for a rotated
                ' glyph is its length down the column.
                y += sz.Width
            Next
            x -= sngW
        Next
        g.Restore(st)
    End Sub

    ''' <summary>
    ''' 行の折り返し
    ''' </summary>
    Private Shared Function DivideString(g As Graphics, prmFont As Font, prmText As String _
                                        , prmRect As System.Drawing.Rectangle, intS As Integer) As List(Of String)

        ' Wraps greedily: characters are added one at a time, and a line closes as soon as the
        ' measured candidate would exceed the box less intS on each side, with the breaking
        ' character starting the next line. LF also closes a line, and the last line is always
        ' added, so the list has at least one entry.
        Dim lst As New List(Of String)

        If prmFont.GdiVerticalFont = False Then

            Dim strLine As String = String.Empty
            For i As Integer = 0 To prmText.Length - 1
                If prmText(i) = vbLf Then
                    '段落で改行の場合、改行処理を行う
                    lst.Add(strLine)
                    strLine = String.Empty
                Else
                    Dim intW As SizeF = g.MeasureString(strLine & prmText.Substring(i, 1), prmFont)
                    ' Width 100 with intS 12 leaves 76, so a candidate measuring 76.2 rounds up to
                    ' 77 and breaks.
                    If System.Math.Ceiling(intW.Width) > (prmRect.Width - intS * 2) Then
                        lst.Add(strLine)
                        strLine = prmText.Chars(i)
                    Else
                        strLine = strLine & prmText.Chars(i)
                    End If
                End If
            Next
            lst.Add(strLine)

        Else

            ' For vertical fonts the candidate is measured with a vertical format, whose column
            ' length comes back as Height, and compared against the box height less both margins.
            Dim fm As New StringFormat
            fm.FormatFlags = StringFormatFlags.DirectionVertical Or StringFormatFlags.DirectionRightToLeft

            Dim strLine As String = String.Empty
            For i As Integer = 0 To prmText.Length - 1
                If prmText(i) = vbLf Then
                    '段落で改行の場合、改行処理を行う
                    lst.Add(strLine)
                    strLine = String.Empty
                Else
                    Dim intW As SizeF = g.MeasureString(strLine & prmText.Substring(i, 1), prmFont, prmRect.Height * 2, fm)
                    If System.Math.Ceiling(intW.Height) > (prmRect.Height - intS * 2) Then
                        lst.Add(strLine)
                        strLine = prmText.Chars(i)
                    Else
                        strLine = strLine & prmText.Chars(i)
                    End If
                End If
            Next
            lst.Add(strLine)
            fm.Dispose()

        End If

        Return lst
    End Function

#End Region

End Class
