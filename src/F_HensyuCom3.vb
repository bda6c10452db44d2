' Edits the seal settings (認印) for pages 1, 3 and 4 of the current grade through a four-row grid.
' Row 0 is a header, and rows 1 to 3 each hold a show checkbox, a seal kind chosen from 校長印, 担任印
' and 保護者印, a title and a title font size. On load the grid is built and filled from the Mitomein
' detail of the page in ページ番号, and the page's entity is handed to the preview panel. Every later
' edit event writes the whole grid back into the Mitomein of all three pages and updates each
' page's entity. Closing first checks that no two shown rows use the same seal kind.
Option Explicit On

Imports System.ComponentModel
Imports FarPoint.Win.Spread.CellType
Imports ComShare.MS
Imports ComShare.MS.clsMsg.メッセージID

Public Class F_HensyuCom3
    Inherits TsutiSubForm

#Region "プロパティ"

    ''' <summary>ページ番号</summary>
    Public Property ページ番号 As Integer

#End Region

#Region "クラス変数"

    ''' <summary>
    ''' Entity of the page being edited, chosen in Form_Load by ページ番号. It is given to the preview
    ''' panel, and its updated event is raised once the grid is filled.
    ''' </summary>
    Private _ENT As Entity

    ''' <summary>ロード中の場合、True</summary>
    Private _LoadFlag As Boolean = True

    '列インデックス用定数
    Private ReadOnly _ColHyoji As Integer = 0
    Private ReadOnly _ColKomoku As Integer = 1
    Private ReadOnly _ColTitle As Integer = 2
    Private ReadOnly _ColTitleFontSize As Integer = 3

#End Region

#Region "コンストラクタ"

#End Region

#Region "イベント"

#Region "Formイベント"

    ''' <summary>
    ''' The order matters: InitializeSpread must build the four-row grid before SetData writes into
    ''' rows 1 to 3. _LoadFlag stays True until the end, so that setting chkComLastNashiFlg inside
    ''' SetData does not save a half-filled grid. The form is placed at the owner's left edge with
    ''' its bottom on the owner's bottom: with the owner at Y 100, owner height 600 and form height
    ''' 200, Y is 100 + (600 - 200) = 500.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'フォームの表示位置を設定する
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

        ' Only pages 1, 3 and 4 look up an entity, so ページ番号 must be one of them, because the end
        ' of loading uses _ENT.
        Select Case ページ番号
            Case 1
                Me._ENT = G_Entities(G_Gakunen).Find("表紙_認印")
            Case 3
                Me._ENT = G_Entities(G_Gakunen).Find("生活_認印")
            Case 4
                Me._ENT = G_Entities(G_Gakunen).Find("修了証_認印")
        End Select

        '編集画面名の設定
        SetEntityName(ページ番号, String.Empty)

        '初期設定処理
        InitializeSet()

        'セルの初期化
        InitializeSpread()

        'データを取得し、画面に表示する。
        SetData()

        ' Done after SetData, so the preview receives the entity only once the grid and page data
        ' hold the loaded values.
        Me.pnlPreview.Entity1 = _ENT
        _ENT.RaiseUpdatedEvent()

        ' From here on, changes to chkComLastNashiFlg are saved.
        _LoadFlag = False

    End Sub

    ''' <summary>
    ''' Saves and closes only when no two shown rows share a seal kind. On a duplicate the form
    ''' stays open with the duplicate cell active. The wait cursor is reset in Finally on every
    ''' path.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            '項目の重複チェック
            If CheckDuplicateField() = False Then
                Exit Sub
            End If

            SaveSpreadData()

            Me.Close()

        Catch ex As Exception

        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

#End Region

#Region "Controlイベント　Check系"

    Private Sub chkComLastNashiFlg_CheckedChanged(sender As Object, e As EventArgs) Handles chkComLastNashiFlg.CheckedChanged
        ' Skipped while loading, because SetData sets this checkbox when it reaches the 保護者印 row,
        ' possibly before later rows are in the grid.
        If _LoadFlag = True Then Exit Sub
        SaveSpreadData()
    End Sub

#End Region

#Region "Controlイベント　Spread系"

    ''' <summary>セル移動後のイベント</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub sprSettei_LeaveCell(ByVal sender As Object, ByVal e As EventArgs) Handles sprSettei.LeaveCell

        ' Each cell move writes the whole grid to all three pages, so page data is current after
        ' every edit, not only on closing.
        SaveSpreadData()

    End Sub

    ''' <summary>フォーカス移動後のイベント</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub sprSettei_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles sprSettei.Validating

        SaveSpreadData()

    End Sub

    ''' <summary>チェックボックスのON/OFFを切り替えた時のイベント</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub sprSettei_CustomCellCheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles sprSettei.CustomCellCheckedChanged

        Dim intCheckCnt As Integer = 0

        '行数分繰り返し
        For intII As Integer = 1 To sprSettei_Sheet1.RowCount - 1
            ' Counts shown rows among rows 1 to 3. Row 0 is the header and is skipped.
            If CBool(sprSettei_Sheet1.Cells(intII, _ColHyoji).Value) = True Then
                intCheckCnt += 1
            End If
        Next

        ' At least one row must stay shown. If the click cleared the last checked box, it is set
        ' back to True and nothing is saved. Example: with rows 1 and 2 unchecked, clicking row 3
        ' off gives a count of 0, so row 3 is checked again.
        If intCheckCnt = 0 Then
            '何もチェックされていない場合
            clsMsg.ShowMessage(Me, 発表項目なし, "表示")
            'クリック前の状態に戻す
            sprSettei_Sheet1.ActiveCell.Value = True

        Else
            '行編集可、不可の設定
            EnableSpreadRow(sprSettei_Sheet1.ActiveRowIndex)

            'チェックボックスが有効の場合、データを保持する
            SaveSpreadData()

        End If

    End Sub

#End Region

#End Region

#Region "メソッド"

    ''' <summary>データを取得し、画面に表示する。</summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        '変数宣言
        Dim intRow As Integer
        Dim objP As Object
        Dim objM As TsutiMitomein

        ' The page object is fetched by grade and page number, and its Mitomein property is read
        ' by name at run time. Pages 1, 3 and 4 therefore need only share that property name.
        objP = G_Page(G_Gakunen, ページ番号)

        objM = CType(CallByName(objP, "Mitomein", CallType.Get),  _
                     TsutiMitomein)

        ' Row 0 is the header, so Detail(i) goes to row i + 1. SaveSpreadData reads it back with
        ' the same offset.
        intRow = 1

        '行数分繰り返し
        For intII As Integer = 0 To objM.Detail.Count - 1
            sprSettei_Sheet1.Cells(intRow, _ColHyoji).Value = objM.Detail(intII).Hyoji
            sprSettei_Sheet1.Cells(intRow, _ColKomoku).Value = objM.Detail(intII).Field

            If sprSettei_Sheet1.Cells(intRow, _ColKomoku).Value = "保護者印" Then
                ' Only the 保護者印 row drives chkComLastNashiFlg, and the checkbox shows the inverse
                ' of LastNashiFlg. If no row holds 保護者印, the checkbox keeps its current state.
                chkComLastNashiFlg.Checked = Not objM.Detail(intII).LastNashiFlg
            End If

            sprSettei_Sheet1.Cells(intRow, _ColTitle).Value = objM.Detail(intII).Title
            sprSettei_Sheet1.Cells(intRow, _ColTitleFontSize).Value = objM.Detail(intII).TitleFontSize
            sprSettei_Sheet1.Cells(intRow, _ColTitleFontSize).Text = CStr(objM.Detail(intII).TitleFontSize)

            ' Locks or unlocks the row's other cells according to the show value just written.
            EnableSpreadRow(intRow)

            intRow += 1
        Next

    End Sub

    ''' <summary>Spreadの内容をデータに保持する</summary>
    ''' <remarks></remarks>
    Private Sub SaveSpreadData()

        Dim objM As TsutiMitomein
        Dim bolKoucyo As Boolean
        Dim bolTannin As Boolean
        Dim bolHogosha As Boolean
        Dim intII As Integer

        '変数宣言
        Dim tmpProp As Object

        ' The same grid is written into the Mitomein of pages 1, 3 and 4 in turn. After each save
        ' the three pages hold identical seal rows, whichever page opened the form.
        For Each pno As Integer In {1, 3, 4}
            tmpProp = G_Page(G_Gakunen, pno)
            objM = CType(CallByName(tmpProp, "Mitomein", CallType.Get), TsutiMitomein)

            ' Reset for each page, then set from the shown rows: whether any shown row is 校長印, is
            ' 担任印, or is anything else.
            bolKoucyo = False
            bolTannin = False
            bolHogosha = False

            ' Grid row i maps to Detail(i - 1), so each page's Detail must hold at least RowCount
            ' - 1 = 3 items.
            For intII = 1 To sprSettei_Sheet1.RowCount - 1
                If CBool(sprSettei_Sheet1.Cells(intII, _ColHyoji).Value) = True Then
                    objM.Detail(intII - 1).Hyoji = True
                Else
                    objM.Detail(intII - 1).Hyoji = False
                End If
                objM.Detail(intII - 1).Field = CStr(sprSettei_Sheet1.Cells(intII, _ColKomoku).Value)
                objM.Detail(intII - 1).Title = CStr(sprSettei_Sheet1.Cells(intII, _ColTitle).Value)
                objM.Detail(intII - 1).TitleFontSize = CSng(sprSettei_Sheet1.Cells(intII, _ColTitleFontSize).Value)

                If objM.Detail(intII - 1).Hyoji = True Then
                    Select Case objM.Detail(intII - 1).Field
                        Case "校長印"
                            bolKoucyo = True
                        Case "担任印"
                            bolTannin = True
                        ' Any shown field that is neither 校長印 nor 担任印 counts toward the guardian
                        ' flag. This includes an empty field, which CStr turns into an empty
                        ' string.
                        Case Else
                            bolHogosha = True
                    End Select
                End If

                ' LastNashiFlg is kept only on the 保護者印 row, as the inverse of chkComLastNashiFlg,
                ' and cleared on every other row. This matches how SetData reads it back.
                If objM.Detail(intII - 1).Field = "保護者印" Then
                    If chkComLastNashiFlg.Checked = True Then
                        objM.Detail(intII - 1).LastNashiFlg = False
                    Else
                        objM.Detail(intII - 1).LastNashiFlg = True
                    End If
                Else
                    objM.Detail(intII - 1).LastNashiFlg = False
                End If
            Next
            ' The three flags are stored on the page object under these property names before that
            ' page's entity is updated.
            SetProperty(tmpProp, "MitomeinUmuKochoEx", bolKoucyo)
            SetProperty(tmpProp, "MitomeinUmuTanninEx", bolTannin)
            SetProperty(tmpProp, "MitomeinUmuHogosyaEx", bolHogosha)

            'エンティティを反映する
            UpdateEntity(False, G_Gakunen, False, pno, "{P}_認印", True)
        Next

    End Sub

    ''' <summary>Spreadを初期化して各項目を表示する</summary>
    ''' <remarks></remarks>
    Private Sub InitializeSpread()


        ' Seal kinds offered in every combo cell. The same array is passed as both the item list
        ' and the item data, so SaveSpreadData's Select Case compares against these exact strings.
        Dim ary_Penalty_EnglishNum(2) As String
        ary_Penalty_EnglishNum(0) = "校長印"
        ary_Penalty_EnglishNum(1) = "担任印"
        ary_Penalty_EnglishNum(2) = "保護者印"

        ' One header row plus three seal rows, and one column for each _Col constant.
        sprSettei.ActiveSheet.RowCount = 4
        sprSettei.ActiveSheet.ColumnCount = 4

        sprSettei.ActiveSheet.RowHeaderVisible = False
        sprSettei.ActiveSheet.ColumnHeaderVisible = False

        '■Spreadの通常の設定
        sprSettei.AutoClipboard = True
        sprSettei.EditModePermanent = True
        sprSettei.EditModeReplace = True

        sprSettei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        sprSettei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        sprSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10)

        '列幅の設定
        sprSettei.ActiveSheet.Columns(_ColHyoji).Width = 48.0
        sprSettei.ActiveSheet.Columns(_ColKomoku).Width = 96.0
        sprSettei.ActiveSheet.Columns(_ColTitle).Width = 192.0
        sprSettei.ActiveSheet.Columns(_ColTitleFontSize).Width = 80.0


        '行の高さの設定
        For intRow As Integer = 1 To sprSettei.ActiveSheet.RowCount - 1
            ' Only rows 1 to 3 get a fixed height. Header row 0 keeps its default.
            sprSettei.ActiveSheet.Rows(intRow).Height = 20.0
        Next
        Call SetSpreadSize(sprSettei, -1)
        ' Row 0 acts as a header only in the font size column, which gets a text cell.
        sprSettei.CustomCellSetText(0, _ColTitleFontSize, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9, System.Drawing.FontStyle.Regular, System.Windows.Forms.ImeMode.Hiragana, True, False)

        For i As Integer = 1 To sprSettei.ActiveSheet.RowCount - 1
            'チェックボックス
            sprSettei.CustomCellSetCheck(i, _ColHyoji, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, False, False)
            sprSettei.ActiveSheet.Cells(i, _ColHyoji).BackColor = G_CLR_Midashi
            CType(sprSettei.ActiveSheet.Cells(i, _ColHyoji).CellType, ComSpread.CustomCheckBoxCellType).ChangeBackColor = False

            'コンボボックス
            sprSettei.CustomCellSetCombo(i, _ColKomoku, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, ary_Penalty_EnglishNum, ary_Penalty_EnglishNum, EditorValue.ItemData, "ＭＳ ゴシック", 10, System.Drawing.FontStyle.Regular, System.Windows.Forms.ImeMode.Hiragana, False, True)

            'テキストボックス
            sprSettei.CustomCellSetText(i, _ColTitle, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, System.Drawing.FontStyle.Regular, System.Windows.Forms.ImeMode.Hiragana, False, True, 100)
            ''タイトルフォントサイズ（最大99: 2桁）
            sprSettei.CustomCellSetNumber(i, _ColTitleFontSize, FarPoint.Win.Spread.CellHorizontalAlignment.Right, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 99, 0, "ＭＳ ゴシック", 10, System.Drawing.FontStyle.Regular, System.Windows.Forms.ImeMode.Disable, False, True)
        Next

        '罫線設定
        sprSettei.CustomCellSetLineOnly(1, _ColHyoji, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, True, True)
        sprSettei.CustomCellSetLine(0, sprSettei.ActiveSheet.ColumnCount - 1, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, False, True)
        sprSettei.CustomCellSetLine(sprSettei.ActiveSheet.RowCount - 1, _ColHyoji, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, True, False)
        sprSettei.CustomCellSetLine(sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, False, False)

        '名称をつけて背景色保存
        sprSettei.CustomSaveBackColorAll()

        'カーソルを左上へ
        sprSettei.CustomSetLeftTopCell(True)

        'カーソルインジケータの設定
        sprSettei.BorderCollapse = CType(0, FarPoint.Win.Spread.BorderCollapse)
        sprSettei.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)

    End Sub

    ''' <summary>Spreadの行の値により行編集可能・不可を切り替える</summary>
    ''' <param name="intRow"></param>
    ''' <remarks></remarks>
    Private Sub EnableSpreadRow(ByVal intRow As Integer)

        ' Only the three data columns are toggled. The checkbox column stays editable, so a hidden
        ' row can be shown again.
        If CBool(sprSettei_Sheet1.Cells(intRow, _ColHyoji).Value) = True Then
            'チェックボックスの値がTrue場合、各項目の編集を許可する。
            EnabledSpreadCell(sprSettei, intRow, _ColKomoku, True)
            EnabledSpreadCell(sprSettei, intRow, _ColTitle, True)
            EnabledSpreadCell(sprSettei, intRow, _ColTitleFontSize, True)
        Else
            'チェックボックスの値がFalse場合、各項目の編集を禁止する。
            EnabledSpreadCell(sprSettei, intRow, _ColKomoku, False)
            EnabledSpreadCell(sprSettei, intRow, _ColTitle, False)
            EnabledSpreadCell(sprSettei, intRow, _ColTitleFontSize, False)
        End If

    End Sub

    ''' <summary>項目の重複チェック</summary>
    ''' <returns>項目が重複している場合、False</returns>
    ''' <remarks></remarks>
    Private Function CheckDuplicateField() As Boolean

        Dim intRow As Integer
        Dim intCkRow As Integer

        ' Each pair of rows is compared once: row intRow against every row above it. The loop
        ' starts at 2 because row 1 has no row above it.
        For intRow = 2 To sprSettei_Sheet1.RowCount - 1

            For intCkRow = 1 To intRow - 1

                ' Pairs where either row is not shown are skipped, so hidden rows may repeat a
                ' seal kind.
                If (CType(sprSettei_Sheet1.Cells(intRow, _ColHyoji).Value, Boolean) AndAlso _
                 CType(sprSettei_Sheet1.Cells(intCkRow, _ColHyoji).Value, Boolean)) = False Then
                    Continue For
                End If

                If sprSettei_Sheet1.Cells(intRow, _ColKomoku).Value = _
                   sprSettei_Sheet1.Cells(intCkRow, _ColKomoku).Value Then

                    ' The message reports the grid row of the later duplicate. Example: rows 1 and
                    ' 3 both shown with 担任印 gives 3 in the message, and row 3's seal cell becomes
                    ' active.
                    clsMsg.ShowMessage(Me, 項目重複, CType(intRow, String))
                    sprSettei_Sheet1.SetActiveCell(intRow, _ColKomoku)
                    sprSettei.Focus()
                    Return False
                End If

            Next intCkRow

        Next intRow

        ' Reached only when no two shown rows match, including when fewer than two rows are shown.
        Return True

    End Function

#End Region

End Class
