' Event handlers for a form that edits a grid of school-life items for each grade and term, plus
' an Excel export and the grid's initial layout. Most handlers change one of three things: the
' list L_SEIKATSU_YOSU, the grid cells, or the per-grade settings in G_Page. They then call
' SaveSeikatsuYosu, sometimes after rebuilding the grid with SetSpreadCellInfo and
' SetSeikatsuYosu. Each grid row carries its TC_SEIKATSU_YOSU_SAVE object in the Tag of its
' _ColRenban cell, and row 0 is a header that no handler edits. The grade index is always
' cmbSeiNen.SelectedIndex + 1, and the term index is 1-based in the same way.
Option Strict Off
Option Explicit On

Imports System
Imports GrapeCity.Win.Input.Interop
Imports ComSpread
Imports ComShare
Imports ComShare.MS.clsMsg
Imports ComTeacher
Imports ComControl
Imports ComLib.DB
Imports AdvanceSoftware.ExcelCreator
Imports AdvanceSoftware.ExcelCreator.Xls
Partial Public Class F_HensyuSei1
    Inherits TsutiSubForm

    ''' <summary>
    ''' Reloads the default items for the selected grade, and for the term when needed, from the
    ''' P_ORIGINALDB database. It then rebuilds the grid and saves, in the same order that
    ''' btnSeiZengaki_Click uses.
    ''' </summary>
    Private Sub btnDefault_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDefault.Click
        Dim wstrID As String
        Dim objDB As clsDB

        ' Builds the label shown in the confirmation message. For a per-term report, grade text
        ' "3" and term text "2" give "3/2"; otherwise the label is the grade text alone.
        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.Report = EnumReport.Gakki Then
            wstrID = cmbSeiNen.Text & "/" & cmbSeiGaki.Text
        Else
            wstrID = cmbSeiNen.Text
        End If

        ' Only an explicit No cancels here, whereas btnSeiDefault_Click goes on only for an
        ' explicit Yes.
        If ShowMessage(Me, メッセージID.データ初期化条件, wstrID, "初期化") = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        objDB = New clsDB

        Try
            objDB.Connect(GL.Path.P_ORIGINALDB, False)

            If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.Report = EnumReport.Gakki Then
                ' For a per-term report the 1-based term index is passed; for a yearly report -1
                ' is passed instead.
                L_SEIKATSU_YOSU.LoadDefault(objDB, cmbSeiNen.SelectedIndex + 1, cmbSeiGaki.SelectedIndex + 1, "")

            Else
                L_SEIKATSU_YOSU.LoadDefault(objDB, cmbSeiNen.SelectedIndex + 1, -1, "")
            End If

        Finally
            ' DisConnect runs in Finally, so the connection is released even when LoadDefault
            ' throws.
            objDB.DisConnect(True)
        End Try

        SetSpreadCellInfo()

        SetSeikatsuYosu()

        SaveSeikatsuYosu()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Clears only the _ColKomoku text of the data rows and saves. The other columns and the row
    ''' objects are left as they are.
    ''' </summary>
    Private Sub btnSeiDefault_Click(sender As Object, e As EventArgs) Handles btnSeiDefault.Click
        Dim WID As String
        Dim wrow As Integer

        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.Report = EnumReport.Gakki Then
            WID = cmbSeiNen.Text & "/" & cmbSeiGaki.Text
        Else
            WID = cmbSeiNen.Text
        End If

        If ShowMessage(Me, メッセージID.データ初期化条件, WID, "消去") <> System.Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        ' The loop starts at 1 so that the header row 0 is never cleared.
        For wrow = 1 To sprSeikatsu_Sheet1.RowCount - 1
            sprSeikatsu_Sheet1.Cells(wrow, _ColKomoku).Value = String.Empty
        Next

        SaveSeikatsuYosu()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Moves the active item up one row by swapping the row objects held in the Tags of the two
    ''' rows, redrawing both rows and saving the new order.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Dim i As Integer = sprSeikatsu_Sheet1.ActiveRowIndex

        ' Row 0 is the header and row 1 has no data row above it, so both only return focus to the
        ' grid.
        If i <= 1 Then
            sprSeikatsu.Focus()
            Exit Sub
        End If

        Dim j As Integer = sprSeikatsu_Sheet1.ActiveRowIndex - 1

        Dim dtlObj1 As TC_SEIKATSU_YOSU_SAVE
        Dim dtlObj2 As TC_SEIKATSU_YOSU_SAVE
        ' The swap goes through two temporaries so that neither Tag is lost. ShowSeikatsuYosu then
        ' redraws each row from the object it now holds.
        dtlObj1 = sprSeikatsu_Sheet1.Cells(i, _ColRenban).Tag
        dtlObj2 = sprSeikatsu_Sheet1.Cells(j, _ColRenban).Tag
        sprSeikatsu_Sheet1.Cells(i, _ColRenban).Tag = dtlObj2
        sprSeikatsu_Sheet1.Cells(j, _ColRenban).Tag = dtlObj1

        'スプレッドへ書き込み
        ShowSeikatsuYosu(i)
        ShowSeikatsuYosu(j)

        SaveSeikatsuYosu()

        ' The selection follows the moved item and keeps its column, so repeated clicks keep
        ' moving the same item.
        sprSeikatsu_Sheet1.SetActiveCell(j, sprSeikatsu_Sheet1.ActiveColumnIndex)
        sprSeikatsu.Focus()
    End Sub

    ''' <summary>
    ''' Mirror of btnUp_Click: it swaps the active row with the row below, redraws both, saves and
    ''' moves the selection down.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
        ' The last row has nothing below it to swap with, and the header row 0 is never moved.
        If sprSeikatsu_Sheet1.ActiveRowIndex = sprSeikatsu_Sheet1.RowCount - 1 OrElse sprSeikatsu_Sheet1.ActiveRowIndex = 0 Then
            sprSeikatsu.Focus()
            Exit Sub
        End If

        Dim i, j As Integer

        i = sprSeikatsu_Sheet1.ActiveRowIndex
        j = sprSeikatsu_Sheet1.ActiveRowIndex + 1

        Dim dtlObj1 As TC_SEIKATSU_YOSU_SAVE
        Dim dtlObj2 As TC_SEIKATSU_YOSU_SAVE
        dtlObj1 = sprSeikatsu_Sheet1.Cells(i, _ColRenban).Tag
        dtlObj2 = sprSeikatsu_Sheet1.Cells(j, _ColRenban).Tag
        sprSeikatsu_Sheet1.Cells(i, _ColRenban).Tag = dtlObj2
        sprSeikatsu_Sheet1.Cells(j, _ColRenban).Tag = dtlObj1

        'スプレッドへ書き込み
        ShowSeikatsuYosu(i)
        ShowSeikatsuYosu(j)

        SaveSeikatsuYosu()

        sprSeikatsu_Sheet1.SetActiveCell(j, sprSeikatsu_Sheet1.ActiveColumnIndex)
        sprSeikatsu.Focus()
    End Sub

    ''' <summary>
    ''' Copies the current grade's settings from term G_SeikatsuGaki - 1 into term G_SeikatsuGaki.
    ''' The copied settings are the column counts, evaluation symbols and texts 1 to 3, Retsu2Type
    ''' and the three explanation fields. It then refreshes the controls and writes the entity.
    ''' </summary>
    Private Sub btnCopyProperty_Click(sender As Object, e As EventArgs) Handles btnCopyProperty.Click

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki - 1)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki - 1)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaKigo(3) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaKigo(3)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaKigo(2) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaKigo(2)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaKigo(1) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaKigo(1)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaText(3) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaText(3)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaText(2) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaText(2)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaText(1) = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaText(1)

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).Retsu2Type = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).Retsu2Type

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaSetsumeiUmu = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaSetsumeiUmu

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaSetsumei = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaSetsumei

        G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki).HyokaSetsumeiFontSize = G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(G_SeikatsuGaki - 1).HyokaSetsumeiFontSize

        ' _LoadFlag stays True across the combo change, SetControl and InitializeSet, and is
        ' cleared only after all three.
        _LoadFlag = True
        ' Maps the saved column count to a combo index. A count of 1 gives index 1, and any other
        ' count n gives n - 2. So 2 gives 0, 3 gives 1 and 4 gives 2, which means counts 1 and 3
        ' select the same entry.
        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) = 1 Then
            cmbSeiHyokaRetsuSu.SelectedIndex = 1
        Else
            cmbSeiHyokaRetsuSu.SelectedIndex = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) - 2
        End If
        SetControl()
        InitializeSet()
        _LoadFlag = False

        ' Same UpdateEntity call as in rdbGakkiDraw_CheckedChanged, which persists the page
        ' settings changed above.
        UpdateEntity(False, G_Gakunen, False, 3, "生活_学校生活のようす", True)

    End Sub

    ''' <summary>
    ''' Saves the grid before closing, so the edits made since the last save are kept.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        SaveSeikatsuYosu()
        Me.Close()
    End Sub

    Private Sub btnSeiZengaki_Click(sender As Object, e As EventArgs) Handles btnSeiZengaki.Click

        If ShowMessage(Me, メッセージID.選択した年度の学期前学期コピー時確認) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' Copies the previous term's items into the selected grade and term, then rebuilds the
        ' grid and saves.
        L_SEIKATSU_YOSU.CopyPreviousGaki(cmbSeiNen.SelectedIndex + 1, cmbSeiGaki.SelectedIndex + 1)

        SetSpreadCellInfo()

        SetSeikatsuYosu()

        SaveSeikatsuYosu()
    End Sub

    ''' <summary>
    ''' Saves first so that the list ProcExcel reads includes the latest grid edits.
    ''' </summary>
    Private Sub btnExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSeiExSave.Click
        SaveSeikatsuYosu()

        ProcExcel()
    End Sub

    ''' <summary>
    ''' Writes the numDefault value into the font-size cell of every data row, skipping the header,
    ''' and saves.
    ''' </summary>
    Private Sub btnAllSet_Click(sender As Object, e As EventArgs) Handles btnAllSet.Click
        Dim wrow As Integer
        For wrow = 1 To sprSeikatsu_Sheet1.RowCount - 1
            sprSeikatsu_Sheet1.Cells(wrow, _ColFontSize).Value = numDefault.Value
        Next
        SaveSeikatsuYosu()
    End Sub

    ''' <summary>
    ''' Saving on every cell exit and on validation keeps the list in step with the grid during
    ''' editing.
    ''' </summary>
    Private Sub sprSettei_LeaveCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprSeikatsu.LeaveCell
        SaveSeikatsuYosu()
    End Sub

    Private Sub sprGakusyu_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprSeikatsu.Validating
        SaveSeikatsuYosu()
    End Sub

    Private Sub sprSeikatsu_CustomCellCheckedChanged(sender As Object, e As EventArgs) Handles sprSeikatsu.CustomCellCheckedChanged

        ' When a check cell changes, only the active row's enabled state is re-evaluated.
        EnabledSpreadRow(sprSeikatsu_Sheet1.ActiveRowIndex)
    End Sub

    ''' <summary>
    ''' With Option Strict Off, the _ColHyoji cell value is converted implicitly to Boolean here.
    ''' </summary>
    Private Sub sprSeikatsu_PasteEnabledCheckRow(sender As Object, e As PasteItemCheckEventArgs) Handles sprSeikatsu.PasteEnabledCheckRow

        '項目の表示がない行には貼り付けしない
        If Not sprSeikatsu_Sheet1.Cells(e.PasteRow, _ColHyoji).Value Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all three radio buttons, so a single change runs it for both the
    ''' unchecked and the checked button. The last run sees the final state. The Else branch covers
    ''' rdbGakkiDraw3, and also the case where no button is checked.
    ''' </summary>
    Private Sub rdbGakkiDraw_CheckedChanged(sender As Object, e As EventArgs) Handles rdbGakkiDraw1.CheckedChanged, rdbGakkiDraw2.CheckedChanged, rdbGakkiDraw3.CheckedChanged

        SetGakiDrawText(lblSeiGakkiNow, rdbGakkiDraw1.Checked, rdbGakkiDraw2.Checked, rdbGakkiDraw3.Checked)

        If rdbGakkiDraw1.Checked Then
            G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.全学期
        ElseIf rdbGakkiDraw2.Checked Then
            G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
        Else
            G_Page.Item(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.学期を１と２３に分ける
        End If

        UpdateEntity(False, G_Gakunen, False, 3, "生活_学校生活のようす", True)
    End Sub

    ''' <summary>
    ''' Exports the shown items to a workbook built from the EXL_TMP_FILE template. It fills six
    ''' sheets, one per grade 1 to 6, and each term gets its own three-column block starting at row
    ''' 3. An empty path from the save dialog means the user cancelled, and nothing is written.
    ''' </summary>
    Private Sub ProcExcel()
        Dim opath As String = String.Empty
        Dim odefFName As String = String.Empty

        Dim otmpFName As String

        otmpFName = EXL_TMP_FILE
        ' The default file name is the template's base name with .xlsx, so "x.xls" becomes
        ' "x.xlsx".
        odefFName = System.IO.Path.GetFileNameWithoutExtension(otmpFName) & ".xlsx"

        opath = ComShare.clsUtil.ExcelSaveFileDialogSyoshikiMei(Me, otmpFName, odefFName, G_System.SYSTEM.TsutiName)
        If String.IsNullOrEmpty(opath) Then
            Exit Sub
        End If

        XlsCreator1.OpenBookSyoshikiMei(opath, String.Empty, G_System.SYSTEM.TsutiName)
        XlsCreator1.SheetNo = 0


        Dim gcnt As Integer

        Dim k1 As Integer = 1
        Dim grow As Integer = 3

        Dim ainfo1 As String() = {"A", "D", "G"}
        Dim ainfo2 As String() = {"B", "E", "H"}
        Dim ainfo3 As String() = {"C", "F", "I"}

        ' Sheet index lCnt - 1 holds grade lCnt, which is passed to FindListEx together with the
        ' term.
        For lCnt As Integer = 1 To 6
            XlsCreator1.SheetNo = lCnt - 1

            '学期数
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                gcnt = 3
            Else
                gcnt = 2
            End If

            ' Term k1 uses column block k1 - 1. For example, term 2 with two shown items fills D3
            ' to F4, and its border range becomes "D3:F4".
            For k1 = 1 To gcnt
                grow = 3
                For Each itm As TC_SEIKATSU_YOSU_SAVE In L_SEIKATSU_YOSU.FindListEx(lCnt, k1)
                    ' Items whose display flag is not Checked are skipped and take no row.
                    If itm.HyojiFlg <> CheckState.Checked Then
                        Continue For
                    End If
                    ' Gakki2_FS labels the two terms 前期 and 後期; the other settings write the term
                    ' number followed by 学期.
                    If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki2_FS Then
                        If k1 = 1 Then
                            XlsCreator1.Cell(ainfo1(k1 - 1) & grow.ToString).Value = "前期"
                        Else
                            XlsCreator1.Cell(ainfo1(k1 - 1) & grow.ToString).Value = "後期"
                        End If
                    Else
                        XlsCreator1.Cell(ainfo1(k1 - 1) & grow.ToString).Value = k1.ToString & "学期"
                    End If
                    XlsCreator1.Cell(ainfo2(k1 - 1) & grow.ToString).Value = itm.Komoku
                    XlsCreator1.Cell(ainfo3(k1 - 1) & grow.ToString).Value = itm.Yosu
                    grow += 1
                Next
                ' The border range runs from row 3 to the last written row, grow - 1. The thin
                ' outer box is applied last, after the hair left and right lines.
                XlsCreator1.Cell(ainfo1(k1 - 1) & "3:" & ainfo3(k1 - 1) & (grow - 1).ToString).Attr.Box(BoxType.Ltc, AdvanceSoftware.ExcelCreator.BorderStyle.Thin, xlColor.Black)
                XlsCreator1.Cell(ainfo1(k1 - 1) & "3:" & ainfo3(k1 - 1) & (grow - 1).ToString).Attr.Box(BoxType.Left, AdvanceSoftware.ExcelCreator.BorderStyle.Hair, xlColor.Black)
                XlsCreator1.Cell(ainfo1(k1 - 1) & "3:" & ainfo3(k1 - 1) & (grow - 1).ToString).Attr.Box(BoxType.Right, AdvanceSoftware.ExcelCreator.BorderStyle.Hair, xlColor.Black)
                XlsCreator1.Cell(ainfo1(k1 - 1) & "3:" & ainfo3(k1 - 1) & (grow - 1).ToString).Attr.Box(BoxType.Box, AdvanceSoftware.ExcelCreator.BorderStyle.Thin, xlColor.Black)
            Next
            ' When only two term blocks were filled, three columns starting at column index 6 are
            ' deleted from the sheet.
            If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
                XlsCreator1.ColumnDelete(6, 3)
            End If

        Next
        ' CloseBook(True) writes the workbook before the completion message is shown.
        XlsCreator1.CloseBook(True)
        ShowMessage(Me, メッセージID.Excelファイル出力完了)
    End Sub

    ''' <summary>
    ''' Lays out the grid with eight columns and no row or column headers, with edit mode
    ''' permanently on. The work and sort columns get zero width and are hidden.
    ''' </summary>
    Private Sub InitializeSpread()
        Dim pFont As System.Drawing.Font

        pFont = New System.Drawing.Font("ＭＳ ゴシック", 9)

        'スプレッドシートの設定
        With sprSeikatsu
            .ActiveSheet.RowHeaderVisible = False
            .ActiveSheet.ColumnHeaderVisible = False
            .AutoClipboard = True
            .EditModePermanent = True
            .EditModeReplace = False
            .VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
            .HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
            .Font = pFont

            .ActiveSheet.ColumnCount = 8
            .ActiveSheet.Columns(_ColRenban).Width = 48
            .ActiveSheet.Columns(_ColHyoji).Width = 48
            .ActiveSheet.Columns(_ColTsuikaRenban).Width = 24
            .ActiveSheet.Columns(_ColKanten).Width = 120
            .ActiveSheet.Columns(_ColKomoku).Width = 372
            .ActiveSheet.Columns(_ColWrkRenban).Width = 0
            .ActiveSheet.Columns(_ColSort).Width = 0

            .ActiveSheet.Columns(_ColFontSize).Width = 60

            .ActiveSheet.Columns(_ColWrkRenban).Visible = False
            .ActiveSheet.Columns(_ColSort).Visible = False

            ' Only _ColHyoji, _ColKanten and _ColKomoku are unlocked for editing. The lock state
            ' of _ColFontSize is not set here.
            .ActiveSheet.Columns(_ColRenban).Locked = True
            .ActiveSheet.Columns(_ColHyoji).Locked = False
            .ActiveSheet.Columns(_ColTsuikaRenban).Locked = True
            .ActiveSheet.Columns(_ColKanten).Locked = False
            .ActiveSheet.Columns(_ColKomoku).Locked = False
            .ActiveSheet.Columns(_ColWrkRenban).Locked = True
            .ActiveSheet.Columns(_ColSort).Locked = True

            .BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
            ' Passing 0 to DefaultFocusIndicatorRenderer sets the thickness of the focus indicator
            ' drawn around the active cell.
            .FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)
        End With
    End Sub

End Class
