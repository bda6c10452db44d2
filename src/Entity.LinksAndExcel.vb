' Works out which edge, corner or inner area of this entity a point falls on, answers whether a
' table entity's cells carry value info matching a name, field, grade and code filter, pushes
' auto-font flags down to that cell value info, and writes the entity to Excel. Most members act
' only when EntityType is 図形タイプ.表, walking Cells row by row and column by column and skipping
' cells whose ValueInfo is Nothing. Excel output has two paths. The ComExcel overload of ExcelDraw
' filters out hidden, empty-sized or off-paper entities and then dispatches by type to the label,
' table and ruled-line writers. The Worksheet overload sets cell indents and then places image or
' link-image pictures onto the sheet.
Partial Public Class Entity
#Region "メンバー変数"
#End Region
#Region "プロパティー"
    Public Function GetMousePosition(ByVal p As Point) As MousePosition
        Dim r As Rectangle
        ' A point outside HitTest is reported as 外側 before any geometry is done, so the edge
        ' checks below only see points already on the entity.
        If (HitTest(p) = False) Then
            Return New MousePosition(MousePosition.マウス位置.外側)
        End If
        ' Tables measure their bounds from Cells.TableSize rather than Size, so the edge zones
        ' follow the drawn table.
        If (EntityType <> 図形タイプ.表) Then
            r = New Rectangle(Location, Size)
        Else
            r = New Rectangle(Location, Cells.TableSize(False))
        End If
        ' The checks run in a fixed order and the first match wins. An edge band is 4 pixels deep
        ' and stops 8 pixels short of each corner. A corner zone reaches 8 pixels along the edge.
        ' For r = (100,100,200,50), the point (103,102) misses the top band because 103 < 108,
        ' then hits 左上 on the next check.
        If (Math.Abs(r.Top - p.Y) <= 4 AndAlso p.X >= (r.Left + 8) AndAlso p.X <= (r.Right - 8)) Then
            Return New MousePosition(MousePosition.マウス位置.上辺)
        End If
        If (Math.Abs(r.Top - p.Y) <= 4 AndAlso Math.Abs(r.Left - p.X) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.左上)
        End If
        If (Math.Abs(r.Top - p.Y) <= 4 AndAlso Math.Abs(r.Right - p.X) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.右上)
        End If
        If (Math.Abs(r.Right - p.X) <= 4 AndAlso p.Y >= (r.Top + 8) AndAlso p.Y <= (r.Bottom - 8)) Then
            Return New MousePosition(MousePosition.マウス位置.右辺)
        End If
        ' This catches points near the right edge that lie outside the 4-pixel top band but within
        ' 8 pixels of the top. For the rectangle above, (301,106) fails every top check, since
        ' |100-106| = 6, and fails the right band, since 106 < 108, but lands here as 右上.
        If (Math.Abs(r.Right - p.X) <= 4 AndAlso Math.Abs(r.Top - p.Y) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.右上)
        End If
        If (Math.Abs(r.Right - p.X) <= 4 AndAlso Math.Abs(r.Bottom - p.Y) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.右下)
        End If
        If (Math.Abs(r.Bottom - p.Y) <= 4 AndAlso p.X >= (r.Left + 8) AndAlso p.X <= (r.Right - 8)) Then
            Return New MousePosition(MousePosition.マウス位置.下辺)
        End If
        If (Math.Abs(r.Bottom - p.Y) <= 4 AndAlso Math.Abs(r.Right - p.X) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.右下)
        End If
        If (Math.Abs(r.Bottom - p.Y) <= 4 AndAlso Math.Abs(r.Left - p.X) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.左下)
        End If
        If (Math.Abs(r.Left - p.X) <= 4 AndAlso p.Y >= (r.Top + 8) AndAlso p.Y <= (r.Bottom - 8)) Then
            Return New MousePosition(MousePosition.マウス位置.左辺)
        End If
        If (Math.Abs(r.Left - p.X) <= 4 AndAlso Math.Abs(r.Top - p.Y) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.左上)
        End If
        If (Math.Abs(r.Left - p.X) <= 4 AndAlso Math.Abs(r.Bottom - p.Y) <= 8) Then
            Return New MousePosition(MousePosition.マウス位置.左下)
        End If
        ' For tables, a point inside the border zones is passed to Cells.GetMousePosition. A
        ' Nothing result there falls back to 内側.
        If (EntityType = 図形タイプ.表) Then
            Dim intRtn As MousePosition
            intRtn = Cells.GetMousePosition(p)
            If (intRtn IsNot Nothing) Then
                Return intRtn
            End If
        End If
        Return New MousePosition(MousePosition.マウス位置.内側)
    End Function
#End Region
#Region "入力項目リンク"
    ''' <summary>
    ''' 入力項目リンク有り？
    ''' </summary>
    Public Function HaveLinkItem(ByVal intGaki As Integer, ByVal strName As String, ByVal strField As String(), ByVal prmSubjectCd As Integer) As Boolean
        ' Basic entities never link unless the name is 出欠備考 or 特別活動の記録, which are still searched.
        If (BasicEntity = True AndAlso strName <> "出欠備考" AndAlso strName <> "特別活動の記録") Then
            Return False
        End If

        If (EntityType <> 図形タイプ.表) Then
            Return False
        End If
        For r As Integer = 0 To Cells.Rows - 1
            For c As Integer = 0 To Cells.Cols - 1
                If (Cells.Item(r, c).ValueInfo Is Nothing) Then
                    Continue For
                End If
                ' Merged cells are skipped, so only cells that are not merged can report a link.
                If (Cells.Item(r, c).Merged) Then
                    Continue For
                End If
                If (strName = "特別活動の記録") Then
                    ' Only for 特別活動の記録 are cells in hidden rows or hidden columns ignored. For
                    ' other names, hidden cells still count.
                    If (Cells.Visible(r) = False OrElse Cells.ColVisible(c) = False) Then
                        Continue For
                    End If
                End If
                '学年チェック
                Dim objVInfo As TsutiValueInfo = Cells.Item(r, c).ValueInfo
                If (strName <> "出欠備考") Then
                    ' A Gaki of 0 on the cell matches any intGaki. The grade filter is not applied
                    ' at all for 出欠備考.
                    If (objVInfo.Gaki <> 0 AndAlso objVInfo.Gaki <> intGaki) Then
                        Continue For
                    End If
                End If
                ' With a field list, the name must match and the cell's Field must be one of the
                ' entries. A non-Nothing but empty array therefore never matches. Without a list,
                ' only the name is compared.
                If (strField IsNot Nothing) Then
                    '指定項目の場合
                    If (objVInfo.Name <> strName) Then
                        Continue For
                    End If
                    Dim bolFind As Boolean = False
                    For strWk As Integer = 0 To strField.Length - 1
                        If (objVInfo.Field = strField(strWk)) Then
                            bolFind = True
                            Exit For
                        End If
                    Next
                    If (bolFind = False) Then
                        Continue For
                    End If
                    ' The subject code is checked only for 学習のようす in this branch, and only for
                    ' 教科別所見 in the branch without fields. Other names return True on the first
                    ' matching cell.
                    If (objVInfo.Name = "学習のようす") Then
                        If (objVInfo.SubjectCd = prmSubjectCd) Then
                            Return True
                        End If
                    Else
                        Return True
                    End If
                Else
                    'その項目要求
                    If (objVInfo.Name = strName) Then
                        If (objVInfo.Name = "教科別所見") Then
                            If (objVInfo.SubjectCd = prmSubjectCd) Then
                                Return True
                            End If
                        Else
                            Return True
                        End If
                    End If
                End If
            Next
        Next
        Return False
    End Function
    ''' <summary>
    ''' 入力項目リンク有り？
    ''' </summary>
    Public Function HaveLinkItem(ByVal intGaki As Integer, ByVal strName As String, ByVal strField As String(), ByVal prmSubjectCd As Integer, ByVal prmKantenCd As Integer) As Boolean
        ' Same gate, row/column walk, visibility and grade rules as the four-argument overload.
        ' Here, though, the name is always compared first, and the subject and second code are
        ' extra filters.
        If (BasicEntity = True AndAlso strName <> "出欠備考" AndAlso strName <> "特別活動の記録") Then
            Return False
        End If

        If (EntityType <> 図形タイプ.表) Then
            Return False
        End If
        For r As Integer = 0 To Cells.Rows - 1
            For c As Integer = 0 To Cells.Cols - 1
                If (Cells.Item(r, c).ValueInfo Is Nothing) Then
                    Continue For
                End If
                If (Cells.Item(r, c).Merged) Then
                    Continue For
                End If
                If (strName = "特別活動の記録") Then
                    If (Cells.Visible(r) = False OrElse Cells.ColVisible(c) = False) Then
                        Continue For
                    End If
                End If
                '学年チェック
                Dim objVInfo As TsutiValueInfo = Cells.Item(r, c).ValueInfo
                If (strName <> "出欠備考") Then
                    If (objVInfo.Gaki <> 0 AndAlso objVInfo.Gaki <> intGaki) Then
                        Continue For
                    End If
                End If
                If (objVInfo.Name <> strName) Then
                    Continue For
                End If
                If (strField IsNot Nothing) Then
                    Dim bolFind As Boolean = False
                    For strWk As Integer = 0 To strField.Length - 1
                        If (objVInfo.Field = strField(strWk)) Then
                            bolFind = True
                            Exit For
                        End If
                    Next
                    If (bolFind = False) Then
                        Continue For
                    End If
                End If
                ' Passing -1 for prmSubjectCd or prmKantenCd turns that filter off. For example,
                ' (-1, 3) ignores the subject and needs RenNo = 3.
                If (prmSubjectCd <> -1) Then
                    If (objVInfo.SubjectCd <> prmSubjectCd) Then
                        Continue For
                    End If
                End If
                If (prmKantenCd <> -1) Then
                    ' In this overload prmKantenCd is compared against the cell's RenNo.
                    If (objVInfo.RenNo <> prmKantenCd) Then
                        Continue For
                    End If
                End If
                Return True
            Next
        Next
        Return False
    End Function
    ''' <summary>
    ''' 入力項目リンク有り？
    ''' </summary>
    Public Function HaveLinkItemEx(ByVal intGaki As Integer, ByVal strName As String, ByVal strField As String(), ByVal prmSubjectCd As Integer, ByVal prmKantenCd As Integer) As Boolean
        If (BasicEntity = True AndAlso strName <> "出欠備考" AndAlso strName <> "特別活動の記録") Then
            Return False
        End If

        If (EntityType <> 図形タイプ.表) Then
            Return False
        End If
        For r As Integer = 0 To Cells.Rows - 1
            For c As Integer = 0 To Cells.Cols - 1
                If (Cells.Item(r, c).ValueInfo Is Nothing) Then
                    Continue For
                End If
                If (Cells.Item(r, c).Merged) Then
                    Continue For
                End If
                If (strName = "特別活動の記録") Then
                    If (Cells.Visible(r) = False OrElse Cells.ColVisible(c) = False) Then
                        Continue For
                    End If
                End If
                '学年チェック
                Dim objVInfo As TsutiValueInfo = Cells.Item(r, c).ValueInfo
                If (strName <> "出欠備考") Then
                    If (objVInfo.Gaki <> 0 AndAlso objVInfo.Gaki <> intGaki) Then
                        Continue For
                    End If
                End If
                If (objVInfo.Name <> strName) Then
                    Continue For
                End If
                If (strField IsNot Nothing) Then
                    Dim bolFind As Boolean = False
                    For strWk As Integer = 0 To strField.Length - 1
                        If (objVInfo.Field = strField(strWk)) Then
                            bolFind = True
                            Exit For
                        End If
                    Next
                    If (bolFind = False) Then
                        Continue For
                    End If
                End If
                If (prmSubjectCd <> -1) Then
                    If (objVInfo.SubjectCd <> prmSubjectCd) Then
                        Continue For
                    End If
                End If
                If (prmKantenCd <> -1) Then
                    ' Unlike the previous overload, this one compares prmKantenCd against the
                    ' cell's KantenCd. Everything else matches it.
                    If (objVInfo.KantenCd <> prmKantenCd) Then
                        Continue For
                    End If
                End If
                Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' 入力項目リンク？(科目、観点は考慮しない)
    ''' </summary>
    Public Function HaveLinkItem(ByVal intGaki As Integer, ByVal strName As String, ByVal intRenNo As Integer) As Boolean
        ' Every basic entity returns False here, with no name exceptions. Hidden rows and columns
        ' are not checked, and the grade filter applies to every name.
        If (BasicEntity = True) Then
            Return False
        End If

        If (EntityType <> 図形タイプ.表) Then
            Return False
        End If
        For r As Integer = 0 To Cells.Rows - 1
            For c As Integer = 0 To Cells.Cols - 1
                If (Cells.Item(r, c).ValueInfo Is Nothing) Then
                    Continue For
                End If
                If (Cells.Item(r, c).Merged) Then
                    Continue For
                End If
                '学年チェック
                Dim objVInfo As TsutiValueInfo = Cells.Item(r, c).ValueInfo
                If (objVInfo.Gaki <> 0 AndAlso objVInfo.Gaki <> intGaki) Then
                    Continue For
                End If
                If (objVInfo.Name <> strName) Then
                    Continue For
                End If
                ' A cell matches on grade, name and RenNo alone. Subject and KantenCd are not
                ' looked at.
                If (objVInfo.RenNo = intRenNo) Then
                    Return True
                End If

            Next
        Next
        Return False
    End Function
#End Region
#Region "フォントサイズ調整"
    Public Sub SetAutoFontControl(ByVal prmFlag As Boolean)
        ' Non-table entities are left unchanged. On tables the flag goes to every cell that has
        ' value info, whatever its name.
        If (EntityType <> 図形タイプ.表) Then
            Exit Sub
        End If
        For r As Integer = 0 To Cells.Rows - 1
            For c As Integer = 0 To Cells.Cols - 1
                If (Cells.Item(r, c).ValueInfo IsNot Nothing) Then
                    Cells.Item(r, c).ValueInfo.SetAutoFontControl(prmFlag)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same walk as the single-flag overload, but passes prmRenNo through so each ValueInfo can
    ''' narrow the change itself.
    ''' </summary>
    Public Sub SetAutoFontControl(ByVal prmRenNo As Integer, ByVal prmFlag As Boolean)
        If (EntityType <> 図形タイプ.表) Then
            Exit Sub
        End If
        For r As Integer = 0 To Cells.Rows - 1
            For c As Integer = 0 To Cells.Cols - 1
                If (Cells.Item(r, c).ValueInfo IsNot Nothing) Then
                    Cells.Item(r, c).ValueInfo.SetAutoFontControl(prmRenNo, prmFlag)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' 教科別所見(所見、評価)の場合のみ
    ''' </summary>
    Public Sub SetAutoFontControl(ByVal prmFlag As Boolean())
        ' Only 教科別所見 cells are touched. Index 0 is used for the 項目 field and index 1 for 評価, so
        ' the array needs at least two elements whenever such cells exist, or indexing throws.
        If (EntityType = 図形タイプ.表) Then
            For r As Integer = 0 To Cells.Rows - 1
                For c As Integer = 0 To Cells.Cols - 1
                    If (Cells.Item(r, c).ValueInfo IsNot Nothing) Then
                        Dim objInfo As TsutiValueInfo
                        objInfo = Cells.Item(r, c).ValueInfo
                        Select Case objInfo.Name
                            Case "教科別所見"
                                If (objInfo.Field = "項目") Then
                                    objInfo.SetAutoFontControl(prmFlag(0))
                                ElseIf (objInfo.Field = "評価") Then
                                    objInfo.SetAutoFontControl(prmFlag(1))
                                End If
                        End Select
                    End If
                Next
            Next
        End If
    End Sub
#End Region
#Region "Excel描画"
    ''' <summary>
    ''' Excel出力(書式設定時のテスト出力、通知表出力)
    ''' </summary>
    Public Sub ExcelDraw(ByVal clsExcel As ComControl.ComExcel)

        If (Visible = False) Then
            Exit Sub
        End If
        '書式設定時にイメージが空の場合は出力しない
        If (G_ExecuteType = EnumExecuteType.書式設定) AndAlso EntityType = 図形タイプ.イメージ AndAlso String.IsNullOrEmpty(ImageFile) Then
            Exit Sub
        End If

        ' Zero width or height means nothing is drawn, including for tables, whose own layout is
        ' not consulted here.
        If (Size.Width = 0 OrElse Size.Height = 0) Then
            Exit Sub
        End If

        ' Entities placed beyond twice the paper width or height are treated as off the sheet and
        ' skipped. A3_1 uses the A3 size as the limit; every other paper type uses A4.
        If (G_System.SYSTEM.PaperType <> EnumPaperType.A3_1) Then
            If (Location.X > C_用紙サイズA4.Width * 2 OrElse Location.Y > C_用紙サイズA4.Height * 2) Then
                Exit Sub
            End If
        Else
            If (Location.X > C_用紙サイズA3.Width * 2 OrElse Location.Y > C_用紙サイズA3.Height * 2) Then
                Exit Sub
            End If
        End If

        Dim prmRect As New Rectangle(Location, Size)
        Try
            Select Case EntityType
                Case 図形タイプ.ラベル
                    ExcelDrawLabel(clsExcel, prmRect)
                Case 図形タイプ.表
                    ' Tables get only their origin, because their extent comes from the cell
                    ' layout rather than prmRect.
                    ExcelDrawTable(clsExcel, Location)
                Case 図形タイプ.ノーマル四角, 図形タイプ.楕円
                    ExcelDrawKeisen(clsExcel, prmRect, KeisenType)
                Case 図形タイプ.斜線
                    ' Both diagonal line types are drawn at normal weight. 直線 uses the entity's
                    ' own LineWeight, and rectangles and ellipses use the full KeisenType.
                    ExcelDrawKeisen(clsExcel, prmRect, New TsutiKeisenType(EnumLineWeight.Normal))
                Case 図形タイプ.直線
                    ExcelDrawKeisen(clsExcel, prmRect, New TsutiKeisenType(LineWeight))
                Case 図形タイプ.右傾斜線
                    ExcelDrawKeisen(clsExcel, prmRect, New TsutiKeisenType(EnumLineWeight.Normal))
                ' Images produce nothing on this path; pictures are placed by the Worksheet
                ' overload.
                Case 図形タイプ.イメージ
            End Select
        Catch ex As Exception
            ' The bare Throw rethrows with the original stack trace, so callers see the real
            ' failure point.
            Throw
        End Try
    End Sub
    Private Shared Sub SetAutoIndent(ByVal xlsSheet As Microsoft.Office.Interop.Excel.Worksheet, ByVal p As Point)
        Dim cell_p As Point
        ' The pixel point is converted to a sheet cell, with Y used as the row and X as the
        ' column, before the indent flag is set.
        cell_p = ConvertXYtoRC(p.X, p.Y, False, False)
        xlsSheet.Cells(cell_p.Y, cell_p.X).AddIndent = True
    End Sub
    ''' <summary>
    ''' Excel出力
    ''' </summary>
    Public Sub ExcelDraw(ByVal xlsSheet As Microsoft.Office.Interop.Excel.Worksheet)
        Dim prmRect As Rectangle

        If (Visible = False) Then
            Exit Sub
        End If

        ' Indents are set first for labels, or for each table cell, that have a horizontal or
        ' vertical distribution value above 0. This happens even when the rest of the method exits
        ' early.
        If (EntityType = 図形タイプ.ラベル) Then
            If (Me.HKintoWarituke > 0 OrElse Me.VKintoWarituke > 0) Then
                SetAutoIndent(xlsSheet, Me.Location)
            End If
        ElseIf (EntityType = 図形タイプ.表) Then
            For r As Integer = 0 To Cells.Rows - 1
                For c As Integer = 0 To Cells.Cols - 1
                    If (Me.Cells.Item(r, c).HKintoWarituke > 0 OrElse Me.Cells.Item(r, c).VKintoWarituke > 0) Then
                        SetAutoIndent(xlsSheet, Me.Cells.Item(r, c).CellRect.Location)
                    End If
                Next
            Next
        End If

        ' Past this point only image and link-image entities go on.
        If (EntityType = 図形タイプ.イメージ OrElse EntityType = 図形タイプ.リンク画像) = False Then
            Exit Sub
        End If
        'イメージが空の場合は出力しない
        If (EntityType = 図形タイプ.イメージ) AndAlso String.IsNullOrEmpty(ImageFile) Then
            Exit Sub
        End If

        '通知表出力時にイメージタイプは実態通知表にしない
        If (EntityType = 図形タイプ.イメージ AndAlso G_ExecuteType = EnumExecuteType.通知表) Then
            Exit Sub
        End If

        If (Size.Width = 0 OrElse Size.Height = 0) Then
            Exit Sub
        End If
        If (EntityType = 図形タイプ.イメージ) Then
            ' The bitmap is opened so CalculateImage can run before ImageRect is read. The Using
            ' block releases the file afterwards.
            Using imgBMP = New Bitmap(Me.ImageFile)
                CalculateImage(imgBMP)
            End Using
            ' ImageRect is relative to the entity, so the entity's Location is added to get sheet
            ' coordinates.
            prmRect = New Rectangle(Me.ImageRect.Location.X + Me.Location.X, Me.ImageRect.Location.Y + Me.Location.Y, ImageRect.Width, ImageRect.Height)
            ExcelDrawImage(xlsSheet, prmRect, Me.ImageFile)

        Else
            prmRect = New Rectangle(Location, Size)
            If (G_ExecuteType = EnumExecuteType.通知表) Then
                '通知表上の処理
                Dim strPassFile As String
                ' An empty path leaves the sheet as it is, and the earlier link-image shape is
                ' kept.
                strPassFile = G_Manager.GetLinkImage()
                If (String.IsNullOrEmpty(strPassFile)) Then
                    Exit Sub
                End If
                ' The shape named リンク画像 plus the entity Name is deleted before the load is tried.
                ' If the load below fails, the area stays empty.
                xlsSheet.Shapes.Item("リンク画像" & Name).Delete()

                Try
                    ' Only the file name of the returned path is kept. It is re-rooted under
                    ' P_ImagePass in the Seito folder.
                    strPassFile = IO.Path.Combine(ComShare.GL.Path.P_ImagePass, "Seito", System.IO.Path.GetFileName(strPassFile))
                    Using imgBMP = New Bitmap(strPassFile)
                        Dim prmImgRect As Rectangle
                        prmImgRect = GetImageRect(imgBMP)
                        ' The image rectangle is computed from the actual bitmap and then offset
                        ' by the entity Location.
                        prmRect = New Rectangle(prmImgRect.Location.X + Me.Location.X, prmImgRect.Location.Y + Me.Location.Y, prmImgRect.Width, prmImgRect.Height)
                        ExcelDrawImage(xlsSheet, prmRect, strPassFile)
                    End Using
                Catch ex As Exception
                    '警告などのメッセージ出力済みなので何もしない。
                End Try
            Else
                ' Outside 通知表 mode, a placeholder is drawn using the entity's Name and full
                ' rectangle.
                ExcelDrawLinkImage(xlsSheet, prmRect, Me.Name)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Excel出力：ラベル
    ''' </summary>
    Private Sub ExcelDrawLabel(ByVal clsExcel As ComControl.ComExcel, ByVal prmRect As Rectangle)
        Dim flgEdit As Boolean = False
        ' Only the entity named 学習_学習のようす評価 is written with the edit flag set.
        If (Me.Name = "学習_学習のようす評価") Then
            flgEdit = True
        End If
        ' Overlapped labels skip their text, but their ruled lines are still drawn below.
        If (Overrapped = False) Then
            ExcelDrawString(clsExcel, Me.EntityPage.Nen, Text, Me.BasicEntity, Wrap, ValueInfo, prmRect, FontName, FontSize, flgEdit, Bold, Italic, UnderLine, Alignment, Me.HKintoWarituke, Me.VKintoWarituke, Vertical, Nothing, False)
        End If
        ' The border is drawn after the text when Keisen is on.
        If (Keisen) Then
            ExcelDrawKeisen(clsExcel, prmRect, KeisenType)
        End If
    End Sub
    ''' <summary>
    ''' Excel出力：表
    ''' </summary>
    Private Sub ExcelDrawTable(ByVal clsExcel As ComControl.ComExcel, ByVal prmOrigin As Point)
        ' Cell sizes are computed from the entity size only if not already calculated, so
        ' WriteExcel always gets a sized layout.
        If Me.Cells.Calculated = False Then
            Me.Cells.CalculateCellSize(_Size)
        End If
        Me.Cells.WriteExcel(clsExcel, Me.Keisen, Me.KeisenType, prmOrigin)
    End Sub
#End Region
End Class
