Option Explicit On

Public Class F_HensyuGak2

    ''' <summary>
    ''' Column indices for the sheet; the five values 0 to 4 match the ColumnCount of 5 set in
    ''' InitalizeSpread. The tag on this column holds the TC_GAKUSYU_YOSU_SUBJECT_SAVE object for
    ''' each data row, so moving a subject means moving that tag.
    ''' </summary>
    Private ReadOnly _ColRenban As Integer = 0     'スプレッドの連番
    Private ReadOnly _ColSubjectNmDef As Integer = 1      '教科
    ''' <summary>
    ''' Only this column is left unlocked, so it is the one column the user can edit; its text is
    ''' copied back into the row's tagged object.
    ''' </summary>
    Private ReadOnly _ColSubjectNmIpt As Integer = 2      '教科
    Private ReadOnly _ColSubjectCd As Integer = 3      '教科コード
    ''' <summary>
    ''' The code and sort columns get zero width and are hidden, and nothing in this class writes to
    ''' them.
    ''' </summary>
    Private ReadOnly _ColKyokaSort As Integer = 4      '並び順

    '学年
    Public Property 学年 As Integer

    '学期
    Public Property 学期 As Integer

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'スプレッドの初期化
        InitalizeSpread()
    End Sub

    ''' <summary>
    ''' ▲ボタンクリック
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        'クリックした行数を取得
        Dim UpRowId As Integer = sprGakusyuKyokaSort_Sheet1.ActiveRowIndex


        ' 先頭なら戻る
        If UpRowId <= 1 Then
            ' Row 0 is the heading row and row 1 is the first data row, so row 1 cannot move up. A
            ' negative ActiveRowIndex also stops here.
            Exit Sub
        End If

        ' DownRowId is the row above the active row. Swapping the two tags and then redrawing both
        ' rows moves the subject up by one.
        Dim DownRowId As Integer = UpRowId - 1

        ' 指定した行の順番をひとつ上にする
        '変更元データ
        Dim Data As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = CType(sprGakusyuKyokaSort_Sheet1.Cells(UpRowId, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)
        '変更先データ
        Dim Data2 As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = CType(sprGakusyuKyokaSort_Sheet1.Cells(DownRowId, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)
        'タグ情報の並び順を置き換える
        sprGakusyuKyokaSort_Sheet1.Cells(UpRowId, _ColRenban).Tag = Data2
        ' The Renban value is set again from the row index in SetData, so the numbers 1..n stay in
        ' place while the objects move between rows.
        sprGakusyuKyokaSort_Sheet1.Cells(DownRowId, _ColRenban).Tag = Data

        'データセット
        SetData(UpRowId)
        SetData(DownRowId)

        ' The active cell follows the moved subject, so pressing the button again keeps moving the
        ' same subject.
        sprGakusyuKyokaSort_Sheet1.SetActiveCell(DownRowId, _ColSubjectNmIpt)
        sprGakusyuKyokaSort.Focus()
    End Sub

    ''' <summary>
    ''' ▼クリック
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        Dim UpRowId As Integer = sprGakusyuKyokaSort_Sheet1.ActiveRowIndex

        ' 見出し行か最下行なら戻る
        If UpRowId < 1 OrElse UpRowId = sprGakusyuKyokaSort_Sheet1.RowCount - 1 Then
            ' Stops on the heading row, on no selection, and on the last data row (RowCount - 1).
            ' When the list is empty, RowCount - 1 is 0, so every row exits here.
            Exit Sub
        End If

        ' DownRowId is the row below the active row. The swap below mirrors btnUp_Click.
        Dim DownRowId As Integer = UpRowId + 1

        ' 指定した行の順番をひとつ下にする
        '変更元データ
        Dim Data As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = CType(sprGakusyuKyokaSort_Sheet1.Cells(UpRowId, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)
        '変更先データ
        Dim Data2 As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = CType(sprGakusyuKyokaSort_Sheet1.Cells(DownRowId, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)
        '情報を置き換える
        sprGakusyuKyokaSort_Sheet1.Cells(UpRowId, _ColRenban).Tag = Data2
        sprGakusyuKyokaSort_Sheet1.Cells(DownRowId, _ColRenban).Tag = Data

        'データセット
        SetData(UpRowId)
        SetData(DownRowId)

        sprGakusyuKyokaSort_Sheet1.SetActiveCell(DownRowId, _ColSubjectNmIpt)
        sprGakusyuKyokaSort.Focus()
    End Sub

    ''' <summary>
    ''' 閉じる
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The new order is written back to G_GAKUSYU_YOSU only in this handler.
        Dim TCData As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE


        '取得した教科名と順番を元データに反映
        For i As Integer = 1 To sprGakusyuKyokaSort_Sheet1.RowCount - 1
            ' Row i holds the subject that is now in position i. Position 1 is the top row,
            ' because row 0 is the heading.
            TCData = CType(sprGakusyuKyokaSort_Sheet1.Cells(i, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)

            ' Reads the input cell's Value rather than its Text, as the cell events do. This
            ' captures a name typed into a cell that has not yet raised LeaveCell.
            TCData.SubjectNm = CType(sprGakusyuKyokaSort_Sheet1.Cells(i, _ColSubjectNmIpt).Value, String)

            '名称と配列の位置を設定
            G_GAKUSYU_YOSU.SetSubjectSort(TCData.Nen, TCData.Gaki, TCData.SubjectCd, i)
        Next

        ' All subjects get their new positions first, and then the whole grade and term is
        ' re-sorted once. 学年 and 学期 must still hold the values used when the form loaded.
        G_GAKUSYU_YOSU.Sort(学年, 学期)

        Me.Close()
    End Sub

    ''' <summary>
    ''' スプレッドのバリデート
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub sprGakusyuKyokaSort_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprGakusyuKyokaSort.Validating
        ' Validating runs when focus leaves the spread. The row's tag is read so the name still
        ' being edited is stored in that row's object.
        Dim TCData As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = CType(sprGakusyuKyokaSort_Sheet1.Cells(sprGakusyuKyokaSort_Sheet1.ActiveRowIndex, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)

        ' The heading row has no tag, so the tag is Nothing when row 0 is active.
        If TCData IsNot Nothing Then
            TCData.SubjectNm = sprGakusyuKyokaSort_Sheet1.Cells(sprGakusyuKyokaSort_Sheet1.ActiveRowIndex, _ColSubjectNmIpt).Text
        End If
    End Sub

    ''' <summary>
    ''' スプレッドのセルフォーカスアウト
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    ''' <remarks></remarks>
    Private Sub sprGakusyuKyokaSort_LeaveCell(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.LeaveCellEventArgs) Handles sprGakusyuKyokaSort.LeaveCell
        ' e.Row is the row being left, which is not the new active row. The text is stored in the
        ' object for the cell that was just edited.
        Dim TCData As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = CType(sprGakusyuKyokaSort_Sheet1.Cells(e.Row, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)
        If TCData IsNot Nothing Then
            TCData.SubjectNm = sprGakusyuKyokaSort_Sheet1.Cells(e.Row, _ColSubjectNmIpt).Text
        End If
    End Sub
#Region "プライベート関数"
    ''' <summary>
    ''' スプレッドの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitalizeSpread()
        '現在取得されている教科の件数を取得する
        Dim L_KyokaSort As List(Of ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE) = GetGakusyuYosuSubject()

        '表の行数設定
        sprGakusyuKyokaSort.ActiveSheet.RowCount = L_KyokaSort.Count + 1
        ' Row 0 is the heading row and rows 1..Count hold the subjects. For example, 4 subjects
        ' give RowCount 5.
        sprGakusyuKyokaSort.ActiveSheet.ColumnCount = 5

        sprGakusyuKyokaSort.ActiveSheet.RowHeaderVisible = False
        sprGakusyuKyokaSort.ActiveSheet.ColumnHeaderVisible = False
        sprGakusyuKyokaSort.AutoClipboard = True
        sprGakusyuKyokaSort.EditModePermanent = True
        sprGakusyuKyokaSort.EditModeReplace = True
        ' Both scrollbars are turned off, so the grid shows no scrollbars however many subjects
        ' there are.
        sprGakusyuKyokaSort.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        sprGakusyuKyokaSort.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        sprGakusyuKyokaSort.Font = New Font("ＭＳ ゴシック", 10)

        '列幅設定
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColRenban).Width = 48
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColSubjectNmDef).Width = 96
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColSubjectNmIpt).Width = 96
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColSubjectCd).Width = 0
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColKyokaSort).Width = 0

        '行高さ設定
        For i As Integer = 0 To sprGakusyuKyokaSort.ActiveSheet.RowCount - 1
            ' Every row gets height 27, including the heading row.
            sprGakusyuKyokaSort.ActiveSheet.Rows(i).Height = 27
        Next

        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColSubjectCd).Visible = False
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColKyokaSort).Visible = False


        ' Only the input column is unlocked; the number and default-name columns stay read-only.
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColRenban).Locked = True       '連番 
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColSubjectNmDef).Locked = True  '教科
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColSubjectNmIpt).Locked = False    '教科
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColSubjectCd).Locked = True    '教科コード
        sprGakusyuKyokaSort.ActiveSheet.Columns(_ColKyokaSort).Locked = True

        SetSpreadSize(sprGakusyuKyokaSort, -1)

        '項目行
        For intRow As Integer = 1 To sprGakusyuKyokaSort.ActiveSheet.RowCount - 1
            ' Styling starts at row 1, so the heading row keeps its default formatting.
            sprGakusyuKyokaSort.CustomCellSetText(intRow, _ColRenban, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                                                  FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, FontStyle.Regular, System.Windows.Forms.ImeMode.Disable, True, False)

            ' The number and default-name columns use the G_CLR_Midashi back colour, which sets
            ' them apart from the editable column.
            sprGakusyuKyokaSort.ActiveSheet.Cells(intRow, _ColRenban).BackColor = G_CLR_Midashi


            sprGakusyuKyokaSort.CustomCellSetText(intRow, _ColSubjectNmDef, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                                                  FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, FontStyle.Regular, System.Windows.Forms.ImeMode.Hiragana, True, False)

            sprGakusyuKyokaSort.ActiveSheet.Cells(intRow, _ColSubjectNmDef).BackColor = G_CLR_Midashi

            ' This call ends with different final flags from the two calls above it.
            sprGakusyuKyokaSort.CustomCellSetText(intRow, _ColSubjectNmIpt, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                                                  FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, FontStyle.Regular, System.Windows.Forms.ImeMode.Hiragana, False, True)
        Next


        '元データのデータセット
        'データセット
        Dim cnt As Integer = 1
        ' cnt starts at 1, so the item at list index k goes to row k + 1, which matches the order
        ' returned by GetGakusyuYosuSubject.
        For Each TCData As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE In L_KyokaSort
            ' The tag must be set before SetData, because SetData reads the row's object from this
            ' tag.
            sprGakusyuKyokaSort_Sheet1.Cells(cnt, _ColRenban).Tag = TCData
            SetData(cnt)
            cnt = cnt + 1
        Next

        'ライン設定
        sprGakusyuKyokaSort.CustomCellSetLineOnly(0, _ColRenban, sprGakusyuKyokaSort.ActiveSheet.RowCount - 1, sprGakusyuKyokaSort.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, True, True)
        ' 最右列の罫線を引く
        sprGakusyuKyokaSort.CustomCellSetLine(0, sprGakusyuKyokaSort.ActiveSheet.ColumnCount - 1, sprGakusyuKyokaSort.ActiveSheet.RowCount - 1, sprGakusyuKyokaSort.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, False, True)
        ' 最下行の罫線を引く
        sprGakusyuKyokaSort.CustomCellSetLine(sprGakusyuKyokaSort.ActiveSheet.RowCount - 1, _ColRenban, sprGakusyuKyokaSort.ActiveSheet.RowCount - 1, sprGakusyuKyokaSort.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, True, False)
        ' 右下の交点の罫線を引く
        sprGakusyuKyokaSort.CustomCellSetLine(sprGakusyuKyokaSort.ActiveSheet.RowCount - 1, sprGakusyuKyokaSort.ActiveSheet.ColumnCount - 1, sprGakusyuKyokaSort.ActiveSheet.RowCount - 1, sprGakusyuKyokaSort.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, False, False)

        'セル背景色を保存
        sprGakusyuKyokaSort.CustomSaveBackColorAll()

        'セルフォーカス位置にする
        sprGakusyuKyokaSort.CustomSetLeftTopCell(True)
        sprGakusyuKyokaSort.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Clip
        sprGakusyuKyokaSort.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)

    End Sub

    ''' <summary>
    ''' データセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal intRow As Integer)
        '変更元データ
        Dim Data As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = CType(sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColRenban).Tag, ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)

        ' Data must not be Nothing. Callers pass only rows from 1 to RowCount - 1, which are the
        ' rows whose tags were set at load.
        sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColRenban).Value = intRow
        ' Yobi1 fills the locked default-name column, and SubjectNm fills the editable column.
        sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmDef).Value = Data.Yobi1
        sprGakusyuKyokaSort_Sheet1.Cells(intRow, _ColSubjectNmIpt).Value = Data.SubjectNm
    End Sub

    ''' <summary>
    ''' 教科一覧取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetGakusyuYosuSubject() As List(Of ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE)
        '教科一覧取得
        Dim L_Subject As List(Of ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE) = L_GAKUSYU_YOSU_SUBJECT.FindListEx(学年, 学期)

        ' 学年 and 学期 must be set before the form loads, because this runs from Form_Load.
        For Each Subject As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE In L_Subject
            Dim L_Data As List(Of ComTeacher.TC_GAKUSYU_YOSU_SAVE) = G_GAKUSYU_YOSU.FindListEx(Subject.Nen, Subject.Gaki, Subject.SubjectCd)
            ' Each subject takes the KyokaSort of the first G_GAKUSYU_YOSU record with the same
            ' Nen, Gaki and SubjectCd. At least one such record must exist, or L_Data(0) fails.
            Subject.SortNo = L_Data(0).KyokaSort
        Next

        ' An exchange sort into ascending SortNo: after pass i, position i holds the smallest
        ' remaining value. For example, [3,1,2] becomes [1,3,2] after i=0, then [1,2,3] after i=1.
        For i As Integer = 0 To L_Subject.Count - 1
            '並び替え
            For z As Integer = i + 1 To L_Subject.Count - 1
                ' 左 is read again on every inner step because L_Subject(i) may have changed after
                ' a swap. Moving this read outside the inner loop would compare against an old
                ' value.
                Dim 左 As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = L_Subject(i)
                Dim 右 As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE = L_Subject(z)

                '並び順で比較
                If 左.SortNo > 右.SortNo Then
                    L_Subject(i) = 右
                    L_Subject(z) = 左
                End If
            Next
        Next

        ' The list is sorted in place, and InitalizeSpread fills rows in the order of this list.
        Return L_Subject
    End Function

#End Region


End Class
