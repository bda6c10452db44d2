''' <summary>
''' Edits the layout of the body-measurement section of the certificate for the current grade, and
''' writes each change straight back into that grade's page data. Form_Load maps the stored term
''' numbers onto up to three term combo boxes. It then builds a six-row, four-column sheet whose
''' rows 1 to 5 each carry one measurement item object in the Tag of their display cell. The combo
''' handler, the sheet's leave, validate and check events, and the close button all push edits into
''' those objects through SaveShintaiSokutei. Each of these edit paths ends in UpdateEntity with the
''' same entity name that Form_Load looked up.
''' </summary>
Public Class F_HensyuSyu4

    ''' <summary>
    ''' Entity found by name at load, given to the preview panel, and told to raise its updated
    ''' event once every control has been filled.
    ''' </summary>
    Private _ENT As Entity
    ''' <summary>
    ''' Stays True for the whole of Form_Load, so SelectedIndexChanged events fired while load sets
    ''' the combo indexes do not write back into the page data or call UpdateEntity.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    ''' <summary>
    ''' Column indexes into sprSettei. Row 0 holds no item; data rows run from 1 to RowCount - 1.
    ''' </summary>
    Private ReadOnly _ColHyoji As Integer = 0
    Private ReadOnly _ColKomoku As Integer = 1
    Private ReadOnly _ColTitle As Integer = 2
    Private ReadOnly _ColTanni As Integer = 3

    '========================================================================================
    ' BODY       コンストラクタ
    ' BIKOU      
    '========================================================================================
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

#Region " フォーム処理 "

    '========================================================================================
    ' BODY       フォームロード
    ' RETUEN     なし
    ' ARGUMENT   sender et
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Puts the form on the owner's left edge with the bottom edges lined up. For example, an
        ' owner at Y=100 with height 600 and this form with height 200 gives Y=500. Me.Owner must
        ' be set before load.
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))
        _ENT = G_Entities(G_Gakunen).Find("修了証_身体測定の記録")

        Call SetGakiComboBox(cmbSyuGakki1, False, True)
        Call SetGakiComboBox(cmbSyuGakki2, False, True)
        Call SetGakiComboBox(cmbSyuGakki3, False, True)

        '並び順
        If G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(0).Gakki <> 4 Then
            ' A stored term of 4 is shown as index 0. Any other value is used directly as the
            ' index, so term 2 selects index 2. cmbSyu_SelectedIndexChanged reverses this mapping,
            ' so the two must change together.
            cmbSyuGakki1.SelectedIndex = G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(0).Gakki
        Else
            cmbSyuGakki1.SelectedIndex = 0
        End If
        If G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(1).Gakki <> 4 Then
            cmbSyuGakki2.SelectedIndex = G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(1).Gakki
        Else
            cmbSyuGakki2.SelectedIndex = 0
        End If

        ' The third term slot is shown only under the three-term system. Its combo is filled
        ' either way, but it is left unselected and hidden otherwise.
        If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
            If G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(2).Gakki <> 4 Then
                cmbSyuGakki3.SelectedIndex = G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(2).Gakki
            Else
                cmbSyuGakki3.SelectedIndex = 0
            End If
            lblSyu3.Visible = True
            chkSyuHyoji3.Visible = True
            cmbSyuGakki3.Visible = True
            txtSyuTitle3.Visible = True
        Else
            lblSyu3.Visible = False
            chkSyuHyoji3.Visible = False
            cmbSyuGakki3.Visible = False
            txtSyuTitle3.Visible = False
        End If

        ' Order matters: sheet layout first, then cell types, then values (which need the combo
        ' and checkbox cell types to exist), and only then the preview hookup.
        Call InitializeSpread()

        Call SetSpreadCellInfo()

        Call SetShintaiSokutei()

        Call InitializeSet()
        pnlPreview.Entity1 = _ENT

        _ENT.RaiseUpdatedEvent()


        ' From here on, combo changes are user edits and are saved.
        _LoadFlag = False

    End Sub

#End Region


#Region " コントロールイベント "

    '========================================================================================
    ' BODY      学期選択変更
    ' RETUEN     なし
    ' ARGUMENT   sender et
    ' IF         cmbSyuGakki_SelectedIndexChanged
    ' BIKOU      
    '========================================================================================
    Private Sub cmbSyu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
                        cmbSyuGakki1.SelectedIndexChanged, cmbSyuGakki2.SelectedIndexChanged, cmbSyuGakki3.SelectedIndexChanged

        ' Skips the writes made while Form_Load is setting the initial indexes.
        If _LoadFlag = True Then
            Exit Sub
        End If

        Dim cto As ComControl.ComClassicComboBox = CType(sender, ComControl.ComClassicComboBox)

        ' Each combo owns one slot of ShintaiSokutei_Detail_Gakki. Index 0 is stored as 4, and any
        ' other index is stored as itself, mirroring Form_Load.
        If sender Is cmbSyuGakki1 Then
            If cmbSyuGakki1.SelectedIndex = 0 Then
                G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(0).Gakki = 4
            Else
                G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(0).Gakki = cmbSyuGakki1.SelectedIndex
            End If
        ElseIf sender Is cmbSyuGakki2 Then
            If cmbSyuGakki2.SelectedIndex = 0 Then
                G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(1).Gakki = 4
            Else
                G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(1).Gakki = cmbSyuGakki2.SelectedIndex
            End If
        ElseIf sender Is cmbSyuGakki3 Then
            If cmbSyuGakki3.SelectedIndex = 0 Then
                G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(2).Gakki = 4
            Else
                G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(2).Gakki = cmbSyuGakki3.SelectedIndex
            End If
        End If

        ' Passes the changed term order on under the same entity name used at load.
        Call UpdateEntity(False, G_Gakunen, False, 4, "修了証_身体測定の記録", True)

    End Sub

    '========================================================================================
    ' BODY      閉じる
    ' RETUEN     なし
    ' ARGUMENT   sender et
    ' IF         btnClose_Click
    ' BIKOU      
    '========================================================================================
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Try

            ' Blocks closing while two shown rows use the same item. CheckDuplicateField has
            ' already shown the message and focused the clashing cell.
            If CheckDuplicateField() = False Then
                Exit Sub
            End If
            ' Saves the whole sheet one last time before the form closes.
            Call SaveShintaiSokutei()
            Me.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub sprSettei_LeaveCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprSettei.LeaveCell
        ' Saves the full sheet every time a cell is left, so the page data and preview follow the
        ' edits.
        Call SaveShintaiSokutei()
    End Sub

    ''' <summary>
    ''' Catches edits still pending when focus leaves the sheet.
    ''' </summary>
    Private Sub sprSettei_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sprSettei.Validating
        Call SaveShintaiSokutei()
    End Sub

    Private Sub sprSettei_CustomCellCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sprSettei.CustomCellCheckedChanged
        ' Uses the active row, on the assumption that the toggled checkbox is in it. Enablement is
        ' refreshed before saving.
        Call EnabledSpreadRow(sprSettei_Sheet1.ActiveRowIndex)
        Call SaveShintaiSokutei()
    End Sub

#End Region

#Region " スプレッド "

    '========================================================================================
    ' BODY      スプレッドの初期設定
    ' RETUEN     なし
    ' ARGUMENT   
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Sub InitializeSpread()

        ' One spare row 0 plus five item rows; SetShintaiSokutei reads one page item per data row.
        sprSettei.ActiveSheet.RowCount = 6
        sprSettei.ActiveSheet.ColumnCount = 4

        sprSettei.ActiveSheet.RowHeaderVisible = False
        sprSettei.ActiveSheet.ColumnHeaderVisible = False

        sprSettei.AutoClipboard = True
        sprSettei.EditModePermanent = True
        sprSettei.EditModeReplace = True
        sprSettei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        sprSettei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        sprSettei.Font = New Font("ＭＳ ゴシック", 10)

        '列幅設定
        sprSettei.ActiveSheet.Columns(_ColHyoji).Width = 48
        sprSettei.ActiveSheet.Columns(_ColKomoku).Width = 96
        sprSettei.ActiveSheet.Columns(_ColTitle).Width = 192
        sprSettei.ActiveSheet.Columns(_ColTanni).Width = 80

        sprSettei.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
        sprSettei.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)

        '全体に行の高さを設定
        Call SetSpreadSize(sprSettei, -1)

    End Sub

    '========================================================================================
    ' BODY      スプレッドのセルの設定
    ' RETUEN     なし
    ' ARGUMENT   
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Sub SetSpreadCellInfo()

        ' The combo shows the same array as both display items and item data, so a cell's Value is
        ' the label text itself. SaveShintaiSokutei matches item names against the same literal
        ' strings, so the two lists must stay identical.
        Const Str_Shintai_Sokutei_IjiKaku As String = ""
        Const Str_Shintai_Sokutei_Shinchou As String = "身長"
        Const Str_Shintai_Sokutei_Taiju As String = "体重"
        Const Str_Shintai_Sokutei_Zako As String = "座高"
        Const Str_Shintai_Sokutei_Sight As String = "視力"
        Const Str_Shintai_Sokutei_SightLR As String = "視力(左・右)"
        Const Str_Shintai_Sokutei_Sight1 As String = "視力(両目のみ)"
        Const Str_Shintai_Sokutei_Hearing As String = "聴力"
        Const Str_Shintai_Sokutei_HearingLR As String = "聴力(左・右)"
        Const Str_Shintai_Sokutei_Hearing1 As String = "聴力(両耳のみ)"
        Dim cmb(9) As String
        cmb(0) = Str_Shintai_Sokutei_IjiKaku
        cmb(1) = Str_Shintai_Sokutei_Shinchou
        cmb(2) = Str_Shintai_Sokutei_Taiju
        cmb(3) = Str_Shintai_Sokutei_Zako
        cmb(4) = Str_Shintai_Sokutei_Sight
        cmb(5) = Str_Shintai_Sokutei_SightLR
        cmb(6) = Str_Shintai_Sokutei_Sight1
        cmb(7) = Str_Shintai_Sokutei_Hearing
        cmb(8) = Str_Shintai_Sokutei_HearingLR
        cmb(9) = Str_Shintai_Sokutei_Hearing1

        Dim i As Integer

        '行の高さ設定
        For i = 1 To sprSettei.ActiveSheet.RowCount - 1
            ' Starts at 1, so row 0 gets no cell types and takes no part in editing, saving or
            ' duplicate checking.
            sprSettei.ActiveSheet.Rows(i).Height = 20
            '表示
            Call sprSettei.CustomCellSetCheck(i, _ColHyoji, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, False, False)
            ' The display checkbox cell keeps the heading color; ChangeBackColor is switched off
            ' for it.
            sprSettei.ActiveSheet.Cells(i, _ColHyoji).BackColor = G_CLR_Midashi
            CType(sprSettei.ActiveSheet.Cells(i, _ColHyoji).CellType, ComSpread.CustomCheckBoxCellType).ChangeBackColor = False
            '項目
            Call sprSettei.CustomCellSetCombo(i, _ColKomoku, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, cmb, cmb, _
                FarPoint.Win.Spread.CellType.EditorValue.ItemData, "ＭＳ ゴシック", 10, FontStyle.Regular, System.Windows.Forms.ImeMode.Hiragana, False, True)
            'タイトル
            Call sprSettei.CustomCellSetText(i, _ColTitle, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, _
                "ＭＳ ゴシック", 10, FontStyle.Regular, System.Windows.Forms.ImeMode.Hiragana, False, True, 100)
            '単位
            Call sprSettei.CustomCellSetText(i, _ColTanni, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, _
                "ＭＳ ゴシック", 10, FontStyle.Regular, System.Windows.Forms.ImeMode.Off, False, True, 4)
        Next i

        '枠線描画 内枠
        Call sprSettei.CustomCellSetLineOnly(1, _ColHyoji, sprSettei.ActiveSheet.RowCount - 1, _
            sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, True, True)
        '枠線描画 右列
        Call sprSettei.CustomCellSetLine(0, sprSettei.ActiveSheet.ColumnCount - 1, _
            sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, False, True)
        '枠線描画 下辺
        Call sprSettei.CustomCellSetLine(sprSettei.ActiveSheet.RowCount - 1, _ColHyoji, sprSettei.ActiveSheet.RowCount - 1, _
            sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, True, False)
        '枠線描画　右下隅
        Call sprSettei.CustomCellSetLine(sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, sprSettei.ActiveSheet.RowCount - 1, _
            sprSettei.ActiveSheet.ColumnCount - 1, System.Drawing.Color.Black, 1, True, True, False, False)

        ' Records the current back colors after every cell is styled. EnabledSpreadCell is called
        ' later when rows are enabled or disabled.
        Call sprSettei.CustomSaveBackColorAll()
        Call sprSettei.CustomSetLeftTopCell(True)

    End Sub

    '========================================================================================
    ' BODY      シート内容の設定
    ' RETUEN     なし
    ' ARGUMENT   
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Sub SetShintaiSokutei()

        Dim i As Integer

        For i = 1 To sprSettei_Sheet1.RowCount - 1
            ' Binds sheet row i to page item i - 1, so row 1 maps to element 0 and row 5 maps to
            ' element 4. Later reads and saves go through this Tag, not through the index.
            sprSettei_Sheet1.Cells(i, _ColHyoji).Tag = G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Komoku(i - 1)
            Call ShowShintaiSokutei(i)
        Next i

    End Sub

    '========================================================================================
    ' BODY      シート内容の表示
    ' RETUEN     なし
    ' ARGUMENT   intRow
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Sub ShowShintaiSokutei(ByVal intRow As Integer)
        Dim stk As TsutiShintaiSokuteiKomoku

        ' Reads the item object that SetShintaiSokutei stored in the display cell's Tag.
        stk = CType(sprSettei_Sheet1.Cells(intRow, _ColHyoji).Tag, TsutiShintaiSokuteiKomoku)
        With sprSettei_Sheet1
            .Cells(intRow, _ColHyoji).Value = stk.Hyoji               '表示列
            .Cells(intRow, _ColKomoku).Value = stk.Field              '項目
            .Cells(intRow, _ColTitle).Value = stk.Title              'タイトル
            ' Only the first right-hand unit is shown for editing. The other unit fields are
            ' rebuilt from the item name on save.
            .Cells(intRow, _ColTanni).Value = stk.TanniR1              '単位(右1段目)
        End With
        Call EnabledSpreadRow(intRow)

    End Sub

    '========================================================================================
    ' BODY      スプレッド内容の変更に伴う制御
    ' RETUEN     なし
    ' ARGUMENT   intRow
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Sub EnabledSpreadRow(ByVal intRow As Integer)

        With sprSettei_Sheet1

            ' The display checkbox decides whether the item, title and unit cells of the row can
            ' be edited.
            If CType(.Cells(intRow, _ColHyoji).Value, Boolean) = True Then

                Call EnabledSpreadCell(sprSettei, intRow, _ColKomoku, True)
                Call EnabledSpreadCell(sprSettei, intRow, _ColTitle, True)
                Call EnabledSpreadCell(sprSettei, intRow, _ColTanni, True)

            Else

                Call EnabledSpreadCell(sprSettei, intRow, _ColKomoku, False)
                Call EnabledSpreadCell(sprSettei, intRow, _ColTitle, False)
                Call EnabledSpreadCell(sprSettei, intRow, _ColTanni, False)

            End If
        End With
    End Sub

    '========================================================================================
    ' BODY      シート内容の保存
    ' RETUEN     なし
    ' ARGUMENT   
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Sub SaveShintaiSokutei()
        Dim i As Integer
        Dim stk As TsutiShintaiSokuteiKomoku
        Dim fieldKomoku As String

        ' Walks the same rows 1 to RowCount - 1 that SetShintaiSokutei bound, and writes into the
        ' object held in each row's Tag.
        For i = 1 To sprSettei_Sheet1.RowCount - 1

            stk = CType(sprSettei_Sheet1.Cells(i, _ColHyoji).Tag, TsutiShintaiSokuteiKomoku)

            stk.Hyoji = CType(sprSettei_Sheet1.Cells(i, _ColHyoji).Value, Boolean)                                  '表示列
            stk.Field = CType(sprSettei_Sheet1.Cells(i, _ColKomoku).Value, String)                                  '項目
            stk.Title = CType(sprSettei_Sheet1.Cells(i, _ColTitle).Value, String)                                  'タイトル

            ' Clears all six unit fields first, so changing a row's item leaves no labels from its
            ' previous item.
            stk.TanniL1 = String.Empty
            stk.TanniL2 = String.Empty
            stk.TanniL3 = String.Empty
            stk.TanniR1 = String.Empty
            stk.TanniR2 = String.Empty
            stk.TanniR3 = String.Empty

            fieldKomoku = stk.Field
            ' Height, weight and sitting height take their unit from the unit column, into the
            ' first right-hand line.
            If fieldKomoku = "身長" Then
                stk.TanniR1 = CType(sprSettei_Sheet1.Cells(i, _ColTanni).Value, String)                               '単位(右1段目)
            ElseIf fieldKomoku = "体重" Then
                stk.TanniR1 = CType(sprSettei_Sheet1.Cells(i, _ColTanni).Value, String)                               '単位(右1段目)
            ElseIf fieldKomoku = "座高" Then
                stk.TanniR1 = CType(sprSettei_Sheet1.Cells(i, _ColTanni).Value, String)                               '単位(右1段目)
            ElseIf fieldKomoku = "視力" Then
                stk.TanniL1 = "右"  '単位(左1段目)
                stk.TanniL2 = "左"  '単位(左2段目)
                stk.TanniL3 = "両目" '単位(左3段目)
            ElseIf fieldKomoku = "視力(左・右)" Then
                stk.TanniL1 = "右"  '単位(左1段目)
                stk.TanniL2 = "左"  '単位(左2段目)
            ElseIf fieldKomoku = "聴力" Then
                stk.TanniL1 = "右"  '単位(左1段目)
                stk.TanniL2 = "左"  '単位(左2段目)
                stk.TanniL3 = "両耳"  '単位(左3段目)
            ElseIf fieldKomoku = "聴力(左・右)" Then
                stk.TanniL1 = "右"  '単位(左1段目)
                stk.TanniL2 = "左"  '単位(左2段目)
            End If

        Next i

        ' Passes the saved rows on under the same entity name used at load.
        Call UpdateEntity(False, G_Gakunen, False, 4, "修了証_身体測定の記録", True)

    End Sub

    '========================================================================================
    ' BODY       項目の重複チェック
    ' RETUEN     重複なし:True
    ' ARGUMENT   
    ' IF         
    ' BIKOU      
    '========================================================================================
    Private Function CheckDuplicateField() As Boolean
        Dim i As Integer
        Dim j As Integer

        ' Compares every pair of data rows (j below i) that are both marked as shown. For example,
        ' rows 1 and 3 both shown with 身長 are caught at i=3, j=1, and row number 3 is reported.
        ' Rows with the display box cleared never clash.
        For i = 2 To sprSettei_Sheet1.RowCount - 1
            For j = 1 To i - 1
                If CType(sprSettei_Sheet1.Cells(i, _ColHyoji).Value, Boolean) = True AndAlso CType(sprSettei_Sheet1.Cells(j, _ColHyoji).Value, Boolean) = True Then
                    If sprSettei_Sheet1.Cells(i, _ColKomoku).Value = sprSettei_Sheet1.Cells(j, _ColKomoku).Value Then
                        ' The sheet row index is passed as the row number in the message.
                        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.項目重複, CStr(i))
                        ' Moves the cursor to the item cell of the later duplicate row so it can
                        ' be corrected at once.
                        sprSettei_Sheet1.SetActiveCell((i), (_ColKomoku))
                        sprSettei.Focus()

                        Return False
                    End If
                End If
            Next j
        Next i

        Return True
    End Function

#End Region

End Class
