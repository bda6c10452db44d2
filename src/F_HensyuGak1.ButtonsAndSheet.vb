' Drives an editing grid of evaluation items for the selected grade and term, and exports the
' displayed items to an Excel workbook. SetGakusyuYosu builds one row per record from
' G_GAKUSYU_YOSU below a heading row 0. It keeps each record in the Tag of the numbering column
' and hands each row to ShowData, which fills the cells from that record and then calls
' EnableSpreadRow to lock or unlock the editable cells. The buttons and grid events change records
' or cells and then call SaveGakusyuYosu, which also runs on leaving a cell and on validation.
' G_Panel.DrawEntity is called again after a move or a copy from the previous term.
Imports PRJ_TsutiSakusei.mdlGlobals
Imports System.IO
Imports ComShare
Imports FarPoint.Win
Imports FarPoint.Win.Spread

Partial Public Class F_HensyuGak1
    Inherits TsutiSubForm

    ''' <summary>
    ''' 項目説明の上下移動（下へ）ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        Dim rowCurrent As Integer
        Dim rowNext As Integer
        Dim saveCurrent As ComTeacher.TC_GAKUSYU_YOSU_SAVE
        Dim saveNext As ComTeacher.TC_GAKUSYU_YOSU_SAVE

        ' Row 0 is the header and is never moved, and data rows run from 1 to RowCount - 1, so the
        ' last row has nothing below it to swap with.
        If sprGakusyu_Sheet1.ActiveRowIndex = sprGakusyu_Sheet1.RowCount - 1 OrElse sprGakusyu_Sheet1.ActiveRowIndex = 0 Then
            Me.sprGakusyu.Focus()
            Exit Sub
        End If

        ' Searches downward for the next visible row, so hidden rows are skipped and the swap
        ' partner may be several rows below the active one.
        rowCurrent = sprGakusyu_Sheet1.ActiveRowIndex
        rowNext = -1
        For i As Integer = rowCurrent + 1 To sprGakusyu_Sheet1.RowCount - 1
            If sprGakusyu_Sheet1.Rows(i).Visible Then
                rowNext = i
                Exit For
            End If
        Next

        '開始行
        If rowNext = -1 Then
            ' There is no visible row below the active one, so there is nothing to swap with.
            Me.sprGakusyu.Focus()
            Exit Sub
        End If

        ' Each row's record lives in the Tag of the numbering column, and comparing SubjectCd
        ' keeps an item moving only within its own subject group.
        saveCurrent = sprGakusyu_Sheet1.Cells(rowCurrent, _ColRenban).Tag
        saveNext = sprGakusyu_Sheet1.Cells(rowNext, _ColRenban).Tag

        '入れ替え対象が異なる項目の場合は終了
        If saveCurrent.SubjectCd <> saveNext.SubjectCd Then
            Me.sprGakusyu.Focus()
            Exit Sub
        End If

        Dim intTmp As Integer

        ' Swapping KantenSort and then the Tags keeps the sort values ascending down the rows
        ' while the records trade places. Example: row 3 holds A with sort 0 and row 4 holds B
        ' with sort 1; afterwards row 3 holds B with sort 0 and row 4 holds A with sort 1, so the
        ' code column still reads 1 and 2.
        intTmp = saveCurrent.KantenSort
        saveCurrent.KantenSort = saveNext.KantenSort
        saveNext.KantenSort = intTmp

        sprGakusyu_Sheet1.Cells(rowCurrent, _ColRenban).Tag = saveNext
        sprGakusyu_Sheet1.Cells(rowNext, _ColRenban).Tag = saveCurrent

        ' Both rows are refilled from their new Tags, which also reapplies each row's lock state
        ' through EnableSpreadRow.
        ShowData(rowCurrent)
        ShowData(rowNext)

        G_Panel.DrawEntity(New Point(0, 0))

        ' Moves the selection with the item, so repeated clicks keep pushing the same item down.
        sprGakusyu_Sheet1.SetActiveCell(rowNext, sprGakusyu_Sheet1.ActiveColumnIndex)
        Me.sprGakusyu.Focus()

    End Sub

    ''' <summary>
    ''' Writes the numDefault value into the font-size cell of every data row, whether locked or
    ''' not, and then saves.
    ''' </summary>
    Private Sub btnAllSet_Click(sender As Object, e As EventArgs) Handles btnAllSet.Click
        Dim i As Integer

        For i = 1 To sprGakusyu_Sheet1.RowCount - 1
            sprGakusyu_Sheet1.Cells(i, _ColFontSize).Value = numDefault.Value
        Next

        SaveGakusyuYosu()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        ' Saving comes before Close so SaveGakusyuYosu still sees the grid's current values.
        SaveGakusyuYosu()

        Me.Close()
    End Sub

    Private Sub btnGakZengaki_Click(sender As Object, e As EventArgs) Handles btnGakZengaki.Click
        Dim dtResult As DialogResult

        ' Any answer other than No goes on to the copy.
        dtResult = MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.Q180)
        If dtResult = DialogResult.No Then
            Exit Sub
        End If

        '表示項目の前期読込
        G_GAKUSYU_YOSU.CopyPreviousGaki(cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)
        ' Copies both the item records and the subject records for the selected grade and term,
        ' using 1-based numbers taken from the combo indices. SetGakusyuYosu then rebuilds the
        ' grid from the copied records.
        L_GAKUSYU_YOSU_SUBJECT.CopyPreviousGaki(cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)
        SetGakusyuYosu()

        G_Panel.DrawEntity(New Point(0, 0))

    End Sub

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnGakExSave.Click
        ' ProcExcel reads G_GAKUSYU_YOSU rather than the grid, so SaveGakusyuYosu runs first.
        SaveGakusyuYosu()
        ProcExcel()
    End Sub

    Private Sub sprSettei_LeaveCell(sender As Object, e As EventArgs) Handles sprGakusyu.LeaveCell
        SaveGakusyuYosu()
    End Sub

    ''' <summary>
    ''' Cancelling skips the whole target row when its display check is off.
    ''' </summary>
    Private Sub sprGakusyu_PasteEnabledCheckRow(sender As Object, e As ComSpread.PasteItemCheckEventArgs) Handles sprGakusyu.PasteEnabledCheckRow
        '非表示の行は貼り付け対象外とする
        If Not sprGakusyu_Sheet1.Cells(e.PasteRow, _ColHyoji).Value Then e.Cancel = True
    End Sub

    Private Sub sprGakusyu_Validating(sender As Object, e As EventArgs) Handles sprGakusyu.Validating
        SaveGakusyuYosu()
    End Sub

    Private Sub sprGakusyu_PasteItemCheck(sender As Object, e As ComSpread.PasteItemCheckEventArgs) Handles sprGakusyu.PasteItemCheck
        ' An empty pasted value in the font-size column is replaced by the cell's current value,
        ' so the size stays as it was; empty values in other columns are pasted as they are.
        If String.IsNullOrEmpty(e.PasteValue) Then
            If e.PasteCol = _ColFontSize Then
                '空白なら値は採用しない
                e.PasteValue = sprGakusyu_Sheet1.Cells(e.PasteRow, e.PasteCol).Value.ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' セル値変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub sprGakusyu_EditChange(sender As Object, e As EventArgs) Handles sprGakusyu.EditChange
        'フォントサイズ
        If sprGakusyu_Sheet1.ActiveColumnIndex = _ColFontSize Then
            ' Writes "0" into the editing control rather than the cell, so an emptied size never
            ' stays blank while it is being edited.
            If String.IsNullOrEmpty(sprGakusyu_Sheet1.ActiveCell.Text) Then
                '空白なら０セット
                CType(sprGakusyu.EditingControl, Control).Text = "0"
            End If
        End If
    End Sub

    ''' <summary>
    ''' 表示チェック変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub sprGakusyu_CustomCellCheckedChanged(sender As Object, e As EventArgs) Handles sprGakusyu.CustomCellCheckedChanged

        With Me.sprGakusyu_Sheet1
            ' The active row's record supplies the subject whose checked rows are counted.
            Dim objActiveRowData As ComTeacher.TC_GAKUSYU_YOSU_SAVE = DirectCast(.Cells(.ActiveRowIndex, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SAVE)
            Dim objTargetRowData As ComTeacher.TC_GAKUSYU_YOSU_SAVE

            Dim intHyojiCount As Integer = 0
            ' Counts the checked rows of the same subject over all data rows, including the active
            ' row, whose new value is already in the cell. Example: with 25 rows of one subject
            ' checked, checking a 26th gives 26 and the check is undone. Unchecking only lowers
            ' the count.
            For intLoop As Integer = 1 To .RowCount - 1
                objTargetRowData = DirectCast(.Cells(intLoop, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SAVE)

                If Not CBool(.Cells(intLoop, _ColHyoji).Value) OrElse objActiveRowData.SubjectCd <> objTargetRowData.SubjectCd Then
                    Continue For
                End If

                intHyojiCount += 1

            Next

            If intHyojiCount > 25 Then
                MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.E182)
                ' On refusal the new check is undone and the method exits before EnableSpreadRow
                ' and SaveGakusyuYosu.
                .ActiveCell.Value = False
                Exit Sub
            End If

            ' Reapplies the row's lock state for its new check value, then saves.
            EnableSpreadRow(.ActiveRowIndex)
            SaveGakusyuYosu()
        End With

    End Sub

    Private Sub ProcExcel()


        Dim strFileName As String = String.Empty '出力時のファイル名称
        Dim strFileNm As String = String.Empty
        Dim strSetFile As String = String.Empty '一意にした出力時のファイル名称

        strFileName = Me.EXL_TMP_FILE

        ' The name offered in the save dialog keeps the base name of EXL_TMP_FILE but always ends
        ' in .xlsx.
        strFileNm = IO.Path.GetFileNameWithoutExtension(strFileName) + ".xlsx"

        '名前を付けて保存
        strSetFile = ComShare.clsUtil.ExcelSaveFileDialogSyoshikiMei(Me, strFileName, strFileNm, G_System.SYSTEM.TsutiName)

        ' An empty result means the dialog was cancelled, so no workbook is opened or written.
        If String.IsNullOrEmpty(strSetFile) Then
            Exit Sub
        End If

        XlsCreator1.OpenBookSyoshikiMei(strSetFile, String.Empty, G_System.SYSTEM.TsutiName)
        XlsCreator1.SheetNo = 0

        '学期ループ用のアルファベット指定
        Dim ar1() As String = {"A", "F", "K"}
        ' Index j - 1 picks a five-column block for each term: term 1 uses A to E, term 2 F to J
        ' and term 3 K to O. ar1 to ar5 hold the first to fifth column of each block.
        Dim ar2() As String = {"B", "G", "L"}
        Dim ar3() As String = {"C", "H", "M"}
        Dim ar4() As String = {"D", "I", "N"}
        Dim ar5() As String = {"E", "J", "O"}

        Dim K, g As Integer

        '１シート目から順に学年
        For i As Integer = 1 To 6

            ' Sheet i - 1 receives grade i, for grades 1 to 6.
            XlsCreator1.SheetNo = i - 1

            '３学期制
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                ' A three-term system fills three column blocks per sheet, and any other system
                ' fills two.
                K = 3
            Else
                K = 2
            End If

            '学期ループ
            For j As Integer = 1 To K

                ' Each term's rows start at row 3, and after the loop g is one past the last row
                ' written for that term.
                g = 3
                For Each objSave As ComTeacher.TC_GAKUSYU_YOSU_SAVE In G_GAKUSYU_YOSU.FindListEx(i, j)

                    ' Only items flagged for display are exported, so unchecked items leave no gap
                    ' between the exported rows.
                    If objSave.HyojiFlg <> 1 Then Continue For

                    Dim saveSubjectMaster As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = L_GAKUSYU_YOSU_SUBJECT.FindData(objSave.Nen, objSave.Gaki, objSave.SubjectCd)

                    '前期・後期制の時は前期・後期の表示に切り替える
                    If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki2_FS Then
                        ' The two-term first/second-half system labels terms 前期 and 後期; every
                        ' other system writes the term number followed by 学期.
                        If j = 1 Then
                            XlsCreator1.Cell(ar1(j - 1) & g.ToString).Value = "前期"
                        Else
                            XlsCreator1.Cell(ar1(j - 1) & g.ToString).Value = "後期"
                        End If
                    Else
                        XlsCreator1.Cell(ar1(j - 1) & g.ToString).Value = j.ToString & "学期"
                    End If

                    ' The remaining four columns hold the subject's default name, the two
                    ' viewpoint names and the evaluation item.
                    XlsCreator1.Cell(ar2(j - 1) & g.ToString).Value = saveSubjectMaster.SubjectNmDef
                    XlsCreator1.Cell(ar3(j - 1) & g.ToString).Value = objSave.KantenNmStd
                    XlsCreator1.Cell(ar4(j - 1) & g.ToString).Value = objSave.KantenNm
                    XlsCreator1.Cell(ar5(j - 1) & g.ToString).Value = objSave.Komoku
                    g = g + 1

                Next

                '罫線の描画（内罫線は行っていない）
                XlsCreator1.Cell(ar1(j - 1) & "3:" & ar5(j - 1) & (g - 1).ToString).Attr.Box(1, 16777216, 1879048200)
                ' Each border and the fill below cover rows 3 to g - 1 of this term's block, which
                ' are the rows just written.
                XlsCreator1.Cell(ar1(j - 1) & "3:" & ar5(j - 1) & (g - 1).ToString).Attr.Box(4, 117440512, 1879048200)
                XlsCreator1.Cell(ar1(j - 1) & "3:" & ar5(j - 1) & (g - 1).ToString).Attr.Box(5, 117440512, 1879048200)
                XlsCreator1.Cell(ar1(j - 1) & "3:" & ar5(j - 1) & (g - 1).ToString).Attr.Box(0, 16777216, 1879048200)

                '色をぬる必要があるセル
                XlsCreator1.Cell(ar3(j - 1) & "3:" & ar3(j - 1) & (g - 1).ToString).Attr.BackColor = 22

            Next

            ' With two terms only blocks A to E and F to J are filled, and five columns are
            ' deleted, the width of one term block.
            If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
                '不要な列を削除
                XlsCreator1.ColumnDelete(10, 5)
            End If
        Next

        ' The book is closed only after all six sheets are filled, and the completion message
        ' follows.
        XlsCreator1.CloseBook(True)
        MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.I016)

    End Sub

    ''' <summary>
    ''' Spreadの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeSpread()
        ' Built-in headers are hidden because row 0 of the sheet serves as the heading row.
        Me.sprGakusyu.ActiveSheet.RowHeaderVisible = False
        Me.sprGakusyu.ActiveSheet.ColumnHeaderVisible = False
        Me.sprGakusyu.AutoClipboard = True
        Me.sprGakusyu.EditModePermanent = True
        Me.sprGakusyu.EditModeReplace = False
        Me.sprGakusyu.VerticalScrollBarPolicy = Spread.ScrollBarPolicy.Always
        Me.sprGakusyu.HorizontalScrollBarPolicy = Spread.ScrollBarPolicy.Never
        Me.sprGakusyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular)
        Me.sprGakusyu.ActiveSheet.Columns(_ColRenban).Width = 48
        Me.sprGakusyu.ActiveSheet.Columns(_ColHyoji).Width = 48
        Me.sprGakusyu.ActiveSheet.Columns(_ColSubjectNm).Width = 104
        Me.sprGakusyu.ActiveSheet.Columns(_ColKantenCd).Width = 24
        Me.sprGakusyu.ActiveSheet.Columns(_ColKanten1).Width = 80
        Me.sprGakusyu.ActiveSheet.Columns(_ColKanten2).Width = 104
        Me.sprGakusyu.ActiveSheet.Columns(_ColKomoku).Width = 460
        Me.sprGakusyu.ActiveSheet.Columns(_ColFontSize).Width = 60

        Me.sprGakusyu.BorderCollapse = Spread.BorderCollapse.Separate
        Me.sprGakusyu.FocusRenderer = New DefaultFocusIndicatorRenderer(0)

    End Sub

    Private Sub SetGakusyuYosu()
        Dim intRowCount As Integer
        Dim intMaxRow As Integer
        Dim intKantenSort As Integer = -1


        ' Grade and term are 1-based numbers derived from the combo indices.
        Dim listSave As List(Of ComTeacher.TC_GAKUSYU_YOSU_SAVE) = G_GAKUSYU_YOSU.FindListEx(cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)

        ' The extra row is the heading row 0, so the k-th record lands in row k.
        Me.sprGakusyu_Sheet1.RowCount = listSave.Count + 1

        For i As Integer = 1 To Me.sprGakusyu.ActiveSheet.RowCount - 1
            Me.sprGakusyu.ActiveSheet.Rows(i).Height = 27
        Next

        SetSpreadSize(Me.sprGakusyu, 11)

        ' Cell types, fonts and colours are set on every data row before any values are written.
        For i As Integer = 1 To Me.sprGakusyu.ActiveSheet.RowCount - 1
            '連番
            Me.sprGakusyu.CustomCellSetText(i, _ColRenban, Spread.CellHorizontalAlignment.Center, Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.Horizontal, False, False, "ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, ImeMode.Disable, True, False)
            Me.sprGakusyu.ActiveSheet.Cells(i, _ColRenban).BackColor = G_CLR_Midashi
            '表示
            Me.sprGakusyu.CustomCellSetCheck(i, _ColHyoji, Spread.CellHorizontalAlignment.Center, Spread.CellVerticalAlignment.Center, False, False)
            Me.sprGakusyu.ActiveSheet.Cells(i, _ColHyoji).BackColor = G_CLR_Midashi
            DirectCast(Me.sprGakusyu.ActiveSheet.Cells(i, _ColHyoji).CellType, ComSpread.CustomCheckBoxCellType).ChangeBackColor = False
            '項目
            Me.sprGakusyu.CustomCellSetText(i, _ColSubjectNm, Spread.CellHorizontalAlignment.Center, Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.Horizontal, False, False, "ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, ImeMode.Hiragana, True, False)
            Me.sprGakusyu.ActiveSheet.Cells(i, _ColSubjectNm).BackColor = G_CLR_Midashi
            '観点コード
            Me.sprGakusyu.CustomCellSetText(i, _ColKantenCd, Spread.CellHorizontalAlignment.Center, Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.Horizontal, False, False, "ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, ImeMode.Disable, True, False)
            Me.sprGakusyu.ActiveSheet.Cells(i, _ColKantenCd).BackColor = G_CLR_Midashi
            '観点１
            Me.sprGakusyu.CustomCellSetText(i, _ColKanten1, Spread.CellHorizontalAlignment.Left, Spread.CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.Horizontal, True, True, "ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, ImeMode.Hiragana, True, False)
            Me.sprGakusyu.ActiveSheet.Cells(i, _ColKanten1).BackColor = G_CLR_Midashi
            '観点２
            Me.sprGakusyu.CustomCellSetText(i, _ColKanten2, Spread.CellHorizontalAlignment.Left, Spread.CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.Horizontal, True, True, "ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, ImeMode.Hiragana, False, True, 50)
            '評価
            Me.sprGakusyu.CustomCellSetText(i, _ColKomoku, Spread.CellHorizontalAlignment.Left, Spread.CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.Horizontal, True, True, "ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, ImeMode.Hiragana, False, True)
            'フォントサイズ
            Me.sprGakusyu.CustomCellSetNumber(i, _ColFontSize, Spread.CellHorizontalAlignment.Right, Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.Horizontal, False, 1, 99, 0, "ＭＳ ゴシック", 10, FontStyle.Regular, ImeMode.Disable, False, True)
        Next

        ' intRowCount is the running number within a subject group and intMaxRow the target row.
        ' intKantenSort holds the previous SubjectCd and starts at -1, so the first record opens a
        ' group. Example: subjects 10, 10, 20 get numbers 1, 2, 1 in rows 1 to 3. The count
        ' restarts at every change, so a subject is numbered as one run only when its records are
        ' adjacent in the list.
        intRowCount = 0
        intMaxRow = 1

        For Each save As ComTeacher.TC_GAKUSYU_YOSU_SAVE In listSave

            If save.SubjectCd <> intKantenSort Then
                intRowCount = 1
                intKantenSort = save.SubjectCd
            Else
                intRowCount += 1
            End If

            With Me.sprGakusyu_Sheet1
                Dim SaveSubjectMaster As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = L_GAKUSYU_YOSU_SUBJECT.FindData(save.Nen, save.Gaki, save.SubjectCd)
                If save.HyojiFlg = 1 Then
                    .Cells(intMaxRow, _ColHyoji).Value = True
                Else
                    .Cells(intMaxRow, _ColHyoji).Value = False
                End If
                ' The record goes into the Tag before ShowData, which reads it back from there.
                .Cells(intMaxRow, _ColRenban).Tag = save
                .Cells(intMaxRow, _ColRenban).Value = intRowCount

                ShowData(intMaxRow)

            End With

            intMaxRow += 1

        Next

        ' Draws the grid lines over the whole sheet, from row 0 to the last row and column.
        Me.sprGakusyu.CustomCellSetLineOnly(0, _ColRenban, Me.sprGakusyu.ActiveSheet.RowCount - 1, Me.sprGakusyu.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, True, True)

        ' Runs after every row has its final colours from EnableSpreadRow.
        Me.sprGakusyu.CustomSaveBackColorAll()
        Me.sprGakusyu.CustomSetLeftTopCell(True)

        ShowRows()

    End Sub

    Private Sub ShowData(intRow As Integer)

        ' The row's Tag must already hold a record, as SetGakusyuYosu and btnDown_Click ensure
        ' before calling.
        Dim SaveData As ComTeacher.TC_GAKUSYU_YOSU_SAVE = Me.sprGakusyu_Sheet1.Cells(intRow, _ColRenban).Tag

        With Me.sprGakusyu_Sheet1
            ' The subject column shows Yobi1 of the subject record, while the Excel export writes
            ' SubjectNmDef instead. The code column shows KantenSort + 1, so sort 0 reads as 1.
            Dim SaveSubjectMaster As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = L_GAKUSYU_YOSU_SUBJECT.FindData(SaveData.Nen, SaveData.Gaki, SaveData.SubjectCd)
            'チェック
            If SaveData.HyojiFlg = 1 Then
                .Cells(intRow, _ColHyoji).Value = True
            Else
                .Cells(intRow, _ColHyoji).Value = False
            End If
            '項目
            .Cells(intRow, _ColSubjectNm).Value = SaveSubjectMaster.Yobi1
            '観点コード
            .Cells(intRow, _ColKantenCd).Value = SaveData.KantenSort + 1
            '観点名称１
            .Cells(intRow, _ColKanten1).Value = SaveData.KantenNmStd
            '観点名称２
            .Cells(intRow, _ColKanten2).Value = SaveData.KantenNm
            '評価項目
            .Cells(intRow, _ColKomoku).Value = SaveData.Komoku
            'フォントサイズ
            .Cells(intRow, _ColFontSize).Value = SaveData.FontSize
        End With

        ' The lock state depends on the check value written above, so this call must come after
        ' the cells are filled.
        EnableSpreadRow(intRow)

    End Sub

    Private Sub EnableSpreadRow(intRow As Integer)

        Dim blnValue As Boolean = False

        ' Editing is possible only when GakusyuHensyuUmu is set on the selected grade's page;
        ' otherwise every editable cell, including the check box, is locked. Within an editable
        ' grade the check box is always unlocked. Viewpoint 2 opens only for a checked row with
        ' chkGakKantenHyoji on, and the evaluation item and font size both follow
        ' chkGakHyokaHyoji.
        If G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu Then

            blnValue = CBool(Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColHyoji).Value)

            'チェックボックス
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColHyoji).Locked = False
            '観点２
            If blnValue AndAlso chkGakKantenHyoji.Checked Then
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKanten2).Locked = False
                ' Lock state and background colour are always set together, so the colour shows
                ' whether a cell can be edited.
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKanten2).BackColor = G_CLR_Normal
            Else
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKanten2).Locked = True
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKanten2).BackColor = G_CLR_Locked
            End If
            '評価項目
            If blnValue AndAlso chkGakHyokaHyoji.Checked Then
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).Locked = False
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).BackColor = G_CLR_Normal
            Else
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).Locked = True
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).BackColor = G_CLR_Locked
            End If
            'フォントサイズ
            If blnValue AndAlso chkGakHyokaHyoji.Checked Then
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColFontSize).Locked = False
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColFontSize).BackColor = G_CLR_Normal
            Else
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColFontSize).Locked = True
                Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColFontSize).BackColor = G_CLR_Locked
            End If

        Else
            'チェックボックス
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColHyoji).Locked = True
            '観点２
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKanten2).Locked = True
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKanten2).BackColor = G_CLR_Locked
            '評価項目
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).Locked = True
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).BackColor = G_CLR_Locked
            'フォントサイズ
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColFontSize).Locked = True
            Me.sprGakusyu.ActiveSheet.Cells(intRow, _ColFontSize).BackColor = G_CLR_Locked
        End If

        ' Runs after both branches so that the row's final colours are the ones passed on.
        Me.sprGakusyu.CustomSaveBackColorRow(intRow)

    End Sub


End Class
