''' <summary>
''' 所見画面８（教科名・並び順編集）
''' </summary>
''' <remarks></remarks>
Public Class F_HensyuGak8
    Inherits TsutiSubForm

    ''' <summary>
    ''' Column indexes into the sheet; column 0 shows the default subject name and its cell Tag
    ''' holds the subject object for that row, column 1 is the editable name, and columns 2 and 3
    ''' are hidden with zero width.
    ''' </summary>
    Private ReadOnly _ColSubjectNmDef As Integer = 0   '教科名（デフォルト）
    Private ReadOnly _ColSubjectNmIpt As Integer = 1   '教科名（入力）
    Private ReadOnly _ColSubjectCd As Integer = 2      '教科コード
    Private ReadOnly _ColKyokaSort As Integer = 3      '並び順

    ''' <summary>
    ''' Grade and term must be set before the form loads, because the load handler reads them to
    ''' fetch the subjects.
    ''' </summary>
    Public Property 学年 As Integer                 '学年
    Public Property 学期 As Integer                 '学期

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期処理
        Call InitalizeSpread()
    End Sub

    ''' <summary>
    ''' Moves the selected subject up one row by exchanging the objects held in the column 0 Tags,
    ''' then redrawing both rows from those objects.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        Dim intActRow As Integer
        intActRow = sprGakusyuKyokaSort_Sheet1.ActiveRowIndex
        ' Row 0 is a header row with no object, and row 1 is the top subject, so neither can move
        ' up.
        If intActRow <= 1 Then
            Exit Sub
        End If
        Dim intMoveRow As Integer
        ' For example, with row 3 active, rows 3 and 2 swap and the cursor follows the subject to
        ' row 2.
        intMoveRow = intActRow - 1

        '選択行のデータの順序を入れ替える
        Dim m1 As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(intActRow, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        Dim m2 As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(intMoveRow, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        sprGakusyuKyokaSort_Sheet1.Cells(intActRow, _ColSubjectNmDef).Tag = m2
        sprGakusyuKyokaSort_Sheet1.Cells(intMoveRow, _ColSubjectNmDef).Tag = m1

        '画面より表示
        Call SetData(intActRow)
        Call SetData(intMoveRow)
        sprGakusyuKyokaSort_Sheet1.SetActiveCell(intMoveRow, _ColSubjectNmIpt)
        sprGakusyuKyokaSort.Focus()

    End Sub

    ''' <summary>
    ''' Mirror of the up button: moves the selected subject down one row by exchanging Tags and
    ''' redrawing both rows.
    ''' </summary>
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        Dim intActRow As Integer
        intActRow = sprGakusyuKyokaSort_Sheet1.ActiveRowIndex
        ' Row 0 holds no object, and the last row cannot move down; with five subjects there are
        ' six rows, so row 5 stops here.
        If intActRow < 1 OrElse intActRow = sprGakusyuKyokaSort_Sheet1.RowCount - 1 Then
            Exit Sub
        End If
        Dim intMoveRow As Integer
        intMoveRow = intActRow + 1

        '選択行のデータの順序を入れ替える
        Dim m1 As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(intActRow, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        Dim m2 As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(intMoveRow, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        sprGakusyuKyokaSort_Sheet1.Cells(intActRow, _ColSubjectNmDef).Tag = m2
        sprGakusyuKyokaSort_Sheet1.Cells(intMoveRow, _ColSubjectNmDef).Tag = m1

        '画面より表示
        Call SetData(intActRow)
        Call SetData(intMoveRow)
        sprGakusyuKyokaSort_Sheet1.SetActiveCell(intMoveRow, _ColSubjectNmIpt)
        sprGakusyuKyokaSort.Focus()

    End Sub

    ''' <summary>
    ''' Commits the on-screen order: each data row's index becomes that subject's sort number, so
    ''' row 1 gets 1 and row 2 gets 2.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        'オブジェクトに保持している並び順を反映する
        For intRow As Integer = 1 To sprGakusyuKyokaSort_Sheet1.RowCount - 1
            Dim m As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
            ' Takes the typed name from the input cell, so a final edit is kept even if no
            ' cell-leave event copied it.
            m.SubjectNm = CStr(sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmIpt).Value)
            Call L_TOKUGAKU_YOSU.SetSubjectSort(m.Nen, m.Gaki, m.SubjectCd, intRow)
        Next intRow
        '得点予定リスト内の並び順を更新
        Call L_TOKUGAKU_YOSU.Sort(学年, 学期)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the typed name on the active row into its object so that a later SetData, which
    ''' rewrites cells from the object, does not bring back an older name; the header row has no
    ''' object and is skipped.
    ''' </summary>
    Private Sub sprGakusyuKyokaSort_Validating(sender As Object, e As System.EventArgs) Handles sprGakusyuKyokaSort.Validating
        Dim m As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(sprGakusyuKyokaSort_Sheet1.ActiveRowIndex, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        If m Is Nothing Then Exit Sub
        m.SubjectNm = sprGakusyuKyokaSort_Sheet1.Cells(sprGakusyuKyokaSort_Sheet1.ActiveRowIndex, _ColSubjectNmIpt).Text
    End Sub

    ''' <summary>
    ''' Same copy as on validation, but for the row being left (e.Row), which keeps each object's
    ''' name current as the cursor moves between rows.
    ''' </summary>
    Private Sub sprGakusyuKyokaSort_LeaveCell(sender As Object, e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles sprGakusyuKyokaSort.LeaveCell
        Dim m As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(e.Row, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        If m Is Nothing Then Exit Sub
        m.SubjectNm = sprGakusyuKyokaSort_Sheet1.Cells(e.Row, _ColSubjectNmIpt).Text
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitalizeSpread()
        ' The list is already ordered by sort number, so its position decides each subject's
        ' starting row.
        Dim l_Mt_GakuseiTbl As List(Of ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE) = GetTokuGakuuYosuSubject()

        With sprGakusyuKyokaSort.ActiveSheet
            ' One extra row for the header at index 0, so subjects occupy rows 1 to Count.
            .RowCount = l_Mt_GakuseiTbl.Count + 1
            .ColumnCount = 4
            .RowHeaderVisible = False
            .ColumnHeaderVisible = False
            sprGakusyuKyokaSort.AutoClipboard = True
            sprGakusyuKyokaSort.EditModePermanent = True
            sprGakusyuKyokaSort.EditModeReplace = True
            sprGakusyuKyokaSort.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
            sprGakusyuKyokaSort.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
            sprGakusyuKyokaSort.Font = New System.Drawing.Font("ＭＳ ゴシック", 10)
            .Columns(_ColSubjectNmDef).Width = 120
            .Columns(_ColSubjectNmIpt).Width = 120
            ' Code and sort columns get zero width as well as being hidden, so they take no space
            ' in the grid.
            .Columns(_ColSubjectCd).Width = 0
            .Columns(_ColKyokaSort).Width = 0
            For i As Integer = 0 To .RowCount - 1
                .Rows(i).Height = 27
            Next
            '非表示項目
            .Columns(_ColSubjectCd).Visible = False          '教科コード
            .Columns(_ColKyokaSort).Visible = False          '並び順

            ' Only the input name column can be edited; the default name stays fixed.
            .Columns(_ColSubjectNmDef).Locked = True
            .Columns(_ColSubjectNmIpt).Locked = False
            .Columns(_ColSubjectCd).Locked = True
            .Columns(_ColKyokaSort).Locked = True

            Dim intRow As Integer

            Call SetSpreadSize(sprGakusyuKyokaSort, 13)
            '見出し
            For i As Integer = 1 To .RowCount - 1
                Call sprGakusyuKyokaSort.CustomCellSetText(i, _ColSubjectNmDef, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, System.Drawing.FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, True, False)
                .Cells(i, _ColSubjectNmDef).BackColor = G_CLR_Midashi
                Call sprGakusyuKyokaSort.CustomCellSetText(i, _ColSubjectNmIpt, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, System.Drawing.FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, False, True, 100)
            Next

            ' Each subject's object is stored in its row's column 0 Tag before SetData reads it
            ' back from there to fill the cells.
            intRow = 1
            For Each m As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE In l_Mt_GakuseiTbl
                sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmDef).Tag = m
                SetData(intRow)
                intRow += 1
            Next

            '枠外罫線（外側罫線のみ）
            Call sprGakusyuKyokaSort.CustomCellSetLineOnly(0, _ColSubjectNmDef, .RowCount - 1, .ColumnCount - 1, Color.Black, 1, True, True, True, True)

            '枠内罫線（上右罫線のみ 下左罫線なし）
            Call sprGakusyuKyokaSort.CustomCellSetLine(0, .ColumnCount - 1, .RowCount - 1, .ColumnCount - 1, Color.Black, 1, True, True, False, True)

            '枠内罫線（下左罫線のみ 上右罫線なし）
            Call sprGakusyuKyokaSort.CustomCellSetLine(.RowCount - 1, _ColSubjectNmDef, .RowCount - 1, .ColumnCount - 1, Color.Black, 1, True, True, True, False)

            '枠内罫線（外側罫線のみ）
            Call sprGakusyuKyokaSort.CustomCellSetLine(.RowCount - 1, .ColumnCount - 1, .RowCount - 1, .ColumnCount - 1, Color.Black, 1, True, True, False, False)

            sprGakusyuKyokaSort.CustomSaveBackColorAll()

            '左上セルにフォーカスを移動する
            sprGakusyuKyokaSort.CustomSetLeftTopCell(True)

            sprGakusyuKyokaSort.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
            sprGakusyuKyokaSort.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)
        End With

    End Sub

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <param name="intRow"></param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal intRow As Integer)
        ' Needs a subject object in the row's Tag, so it must not be called for row 0; the default
        ' name is shown from Yobi1 and the editable name from SubjectNm.
        Dim m As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = DirectCast(sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmDef).Tag, ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmDef).Value = m.Yobi1          '（デフォルト）教科名
        sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmIpt).Value = m.SubjectNm      '（入力）教科名
    End Sub

    ''' <summary>
    ''' 教科を並び順で取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetTokuGakuuYosuSubject() As List(Of ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        Dim l_lst As List(Of ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        ' Fetches the subjects for the form's grade and term, then takes each subject's sort
        ' number from the matching record for the same grade, term and subject code.
        l_lst = L_TOKUGAKU_YOSU_SUBJECT.FindListEx(学年, 学期)
        For Each l As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE In l_lst
            Dim l_ytk As ComTeacher.TC_TOKUGAKU_YOSU_SAVE = L_TOKUGAKU_YOSU.FindDataEx(l.Nen, l.Gaki, l.SubjectCd)
            l.SortNo = l_ytk.KyokaSort
        Next

        '並びを入れ替える
        For i_int1 As Integer = 0 To l_lst.Count - 1
            For i_int2 As Integer = i_int1 + 1 To l_lst.Count - 1
                Dim m1 As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = l_lst(i_int1)
                Dim m2 As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE = l_lst(i_int2)
                If m1.SortNo > m2.SortNo Then
                    l_lst(i_int1) = m2
                    l_lst(i_int2) = m1
                End If
            Next
        Next

        Return l_lst
    End Function

End Class
