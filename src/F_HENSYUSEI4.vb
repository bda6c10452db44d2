' Drives a settings dialog where the user edits, one school year at a time, four rows of
' special-activity record settings in a grid and sees them in a preview panel. Each data row's
' first cell holds in its Tag the TsutiTokkatsuDetail it edits: SetTokkatsu fills the Tags from
' G_Page for the year in _Nen, ShowTokkatsu copies their fields into cells, and SaveTokkatsu
' writes cell values back into those Tag objects and updates the two entities the preview shows.
' Form_Load runs InitializeSpread before SetSpreadCellInfo and SetTokkatsu, because the row count
' and cell types must exist before values are placed. Switching the year tab saves the current
' year before reloading, and closing is refused while two shown rows name the same item.
Imports ComShare.MS.clsMsg

Partial Public Class F_HensyuSei4
    Inherits TsutiSubForm

    ''' <summary>
    ''' Entity for the special-activity record of the year being shown; it is replaced on each tab
    ''' change and given to the preview panel as Entity1.
    ''' </summary>
    Private _ENT1 As Entity
    ''' <summary>
    ''' Companion entity for the activity status section, re-fetched together with _ENT1 and given
    ''' to the preview as Entity2.
    ''' </summary>
    Private _ENT2 As Entity


    ''' <summary>
    ''' Stays True until Form_Load finishes, so the SelectedIndexChanged raised when Form_Load sets
    ''' the tab index does not run the save-and-reload path on a half-built form.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    'フォームコントロール用変数
    Private _Nen As Integer

    '定数
    Private ReadOnly _ColHyoji As Integer = 0
    ''' <summary>
    ''' Column indexes into sprSettei; they must stay within the six columns InitializeSpread
    ''' creates, since they are used both to build cell types and to move values between cells and
    ''' detail fields.
    ''' </summary>
    Private ReadOnly _ColKomoku As Integer = 1
    ''' <summary>
    ''' Text typed here is stored in the detail's Title.
    ''' </summary>
    Private ReadOnly _ColTitle As Integer = 2
    ''' <summary>
    ''' Heading font size column, saved with CSng into DtlMidashiFontSize.
    ''' </summary>
    Private ReadOnly _ColTitleFontSize As Integer = 3
    ''' <summary>
    ''' Body font size column, saved with CSng into DtlTextFontSize.
    ''' </summary>
    Private ReadOnly _ColTextFontSize As Integer = 4
    ''' <summary>
    ''' Blank notation column; its combo value is converted to EnumBlankType on save.
    ''' </summary>
    Private ReadOnly _ColBlankHyoki As Integer = 5

    '------------------------------------------------------------------------------
    'メソッド名　：Form_Load
    'メソッド役割：フォームロード機能
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '初期画面位置設定
        Me.Location = New Point(Owner.Location.X, Owner.Location.Y + (Owner.Height - Me.Height))

        '対象エンティティ取得、設定
        _ENT1 = G_Entities(G_Gakunen).Find("生活_特別活動の記録")
        ' Both entities are looked up by name in G_Entities for G_Gakunen, and _Nen takes the same
        ' year so later reads of G_Page match them.
        _ENT2 = G_Entities(G_Gakunen).Find("生活_活動のようす")

        '学年を記憶
        _Nen = G_Gakunen

        'タブ初期インデックス設定
        tcrSeiTokkatsu.SelectedIndex = G_Gakunen - 1

        '設定画面の初期化
        InitializeSet()

        'スプレッド初期化
        InitializeSpread()

        'スプレッド名セル情報設定
        SetSpreadCellInfo()

        '特別活動の記録を設定。画面にチェックデータを表示
        SetTokkatsu()

        '初期化終了ここから
        pnlPreview.Entity1 = _ENT1
        ' The entities are handed to the preview only after the grid has been filled from G_Page.
        pnlPreview.Entity2 = _ENT2

        ' The update is raised on _ENT1 only, once both entities are bound; the tab change path
        ' does the same.
        _ENT1.RaiseUpdatedEvent()

        ' From here on, tab changes go through the save-and-reload path.
        _LoadFlag = False

    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        ' The base call runs first so Shown handlers fire; focus is requested here because a
        ' WinForms control cannot take focus before its form is visible.
        MyBase.OnShown(e)
        sprSettei.Focus()

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：btnDefault_Click
    'メソッド役割：標準に戻すボタンのクリックイベント
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub btnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click

        Dim ShowFlg As DialogResult       '確認メッセージ表示フラグ

        ' Message 166 asks yes or no; only an explicit No cancels, any other result goes on to
        ' reset.
        ShowFlg = ShowMessage(Me, 166)
        'メッセージ表示（はい／いいえ）
        If ShowFlg = DialogResult.No Then
            Exit Sub
        End If

        '情報の標準化
        G_Page(_Nen).SEIKATSU.CopyTokkatsuDetail(G_Base(_Nen).SEIKATSU.Tokkatsu.Detail)
        ' Besides the four detail rows copied from G_Base, the text alignment, the two display
        ' flags and the two presence flags of year _Nen are reset to the base values.
        G_Page(_Nen).SEIKATSU.Tokkatsu.NaiyoTextAlign = G_Base(_Nen).SEIKATSU.Tokkatsu.NaiyoTextAlign
        G_Page(_Nen).SEIKATSU.Tokkatsu.NaiyoHyoji = G_Base(_Nen).SEIKATSU.Tokkatsu.NaiyoHyoji
        G_Page(_Nen).SEIKATSU.Tokkatsu.HyokaHyoji = G_Base(_Nen).SEIKATSU.Tokkatsu.HyokaHyoji
        G_Page(_Nen).SEIKATSU.TokkatsuUmuKakari = G_Base(_Nen).SEIKATSU.TokkatsuUmuKakari
        G_Page(_Nen).SEIKATSU.TokkatsuUmuKatsudo = G_Base(_Nen).SEIKATSU.TokkatsuUmuKatsudo

        '再読込
        'スプレッド初期化
        InitializeSet()

        ' InitializeSet and SetTokkatsu re-read G_Page, so the grid's Tags are replaced by the
        ' reset details of year _Nen.
        SetTokkatsu()

        'fpTokkatsu取得データセット
        UpdateEntity(False, G_Gakunen, False, 3, "生活_特別活動の記録", True)
        ' The two entities are updated in separate calls, each keyed by G_Gakunen.
        UpdateEntity(False, G_Gakunen, False, 3, "生活_活動のようす", True)

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：btnClose_Click
    'メソッド役割：閉じるボタンのクリックイベント
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Finally restores the cursor on every exit, including the early Exit Sub after a failed
        ' duplicate check and any exception caught below.
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            '項目の重複チェック
            If CheckDuplicateField() = False Then
                ' CheckDuplicateField has already shown its message and moved the active cell to
                ' the repeated item; the dialog stays open.
                sprSettei.Focus()
                Exit Sub
            End If

            '特別活動の記録表示情報
            SaveTokkatsu()

            'fpTokkatsu取得データセット
            UpdateEntity(True, -1, False, 3, "生活_特別活動の記録,生活_活動のようす", True)

            ' Close is reached only after the grid is saved into the detail objects and both
            ' entities are updated in one call, using the comma-joined names and year -1.
            Me.Close()
        Catch ex As Exception

        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：tcrSeiTokkatsu_SelectedIndexChanged
    'メソッド役割：学年タブの選択イベント
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub tcrSeiTokkatsu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcrSeiTokkatsu.SelectedIndexChanged
        ' Ignores the event raised while Form_Load sets SelectedIndex. The save that follows has
        ' to run before _Nen changes, because the grid's Tags still hold the previous year's
        ' details.
        If _LoadFlag = True Then Exit Sub

        'スプレッドの記載事項をクラスへ渡す
        SaveTokkatsu()

        '学年を再設定
        _Nen = Me.tcrSeiTokkatsu.SelectedIndex + 1

        '各コントロールに学年再設定
        chkSeiKakari.学年 = _Nen
        ' The tab index is zero-based, so tab 2 gives year 3; every year-aware check box and text
        ' box is pointed at that year before the grid reloads.
        chkSeiNaiyoCentering.学年 = _Nen
        chkSeiNaiyoUmu.学年 = _Nen
        chkSeiHyokaUmu.学年 = _Nen
        chkSeiKatsudo.学年 = _Nen
        txtSeiKatsudoTitle.学年 = _Nen
        txtSeiKatsudoMojiSu.学年 = _Nen
        txtSeiKatsudoTitleFontSize.学年 = _Nen
        txtSeiKatsudoFontSize.学年 = _Nen

        '再読込
        'スプレッド初期化
        InitializeSet()
        'スプレッドに設定表示
        SetTokkatsu()


        ' Entities are re-fetched for _Nen rather than G_Gakunen, so the preview follows the
        ' selected tab.
        _ENT1 = G_Entities(_Nen).Find("生活_特別活動の記録")
        _ENT2 = G_Entities(_Nen).Find("生活_活動のようす")

        ' Scroll offset, panel positions and sizes are set back to fixed values so each year's
        ' preview starts from the same layout.
        pnlSample.AutoScrollPosition = New Point(0, 0)
        pnlBackGround.Location = New Point(0, 0)
        pnlBackGround.Size = New Size(472, 148)
        pnlPreview.Location = New Point(30, 10)
        pnlPreview.Size = New Size(412, 128)

        ' Clearing both properties first means the new entities are assigned to an empty preview,
        ' even when the lookup returns the same objects as before.
        pnlPreview.Entity1 = Nothing
        pnlPreview.Entity2 = Nothing

        pnlPreview.Entity1 = _ENT1
        pnlPreview.Entity2 = _ENT2

        ' As in Form_Load, the update is raised on _ENT1 once both entities are bound.
        _ENT1.RaiseUpdatedEvent()

        sprSettei.Focus()

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：sprSettei_LeaveCell
    'メソッド役割：スプレッドからのフォーカスが喪失したイベント
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub sprSettei_LeaveCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprSettei.LeaveCell

        'スプレッドの記載事項をクラスへ渡す
        SaveTokkatsu()

        'fpTokkatsu取得データセット
        UpdateEntity(False, G_Gakunen, False, 3, "生活_特別活動の記録", False)
    End Sub


    '------------------------------------------------------------------------------
    'メソッド名　：sprSettei_CustomCellSelectedIndexChanged
    'メソッド役割：スプレッドの表示の状態が変更された場合の処理
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub sprSettei_CustomCellSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprSettei.CustomCellSelectedIndexChanged
        'スプレッドの記載事項をクラスへ渡す
        SaveTokkatsu()
    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：sprSettei_Validating
    'メソッド役割：スプレッドのイベント
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub sprSettei_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sprSettei.Validating
        'スプレッドの記載事項をクラスへ渡す
        SaveTokkatsu()
    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：sprSettei_CustomCellCheckedChanged
    'メソッド役割：スプレッドのイベント
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub sprSettei_CustomCellCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprSettei.CustomCellCheckedChanged

        ' Keeps at least one row shown: checked 表示 cells are counted over rows 1 to RowCount-1,
        ' skipping heading row 0.
        Dim intCountItem As Integer
        Dim intIdxRow As Integer

        '最後の一項目は必ずチェックありとする
        intCountItem = 0
        For intIdxRow = 1 To sprSettei_Sheet1.RowCount - 1
            If CBool(sprSettei_Sheet1.Cells(intIdxRow, _ColHyoji).Value) = True Then
                intCountItem += 1
            End If
        Next

        ' Example: only row 2 is checked and the user unchecks it, so the count is 0; message 169
        ' is shown with "表示" and the active cell is set back to True, while the enabled state and
        ' saved details are left untouched.
        If intCountItem = 0 Then
            ShowMessage(Me, 169, "表示")
            sprSettei_Sheet1.ActiveCell.Value = True
        Else

            '現在の行の項目の使用可否の設定
            EnabledSpreadRow(sprSettei_Sheet1.ActiveRowIndex)

            'スプレッドの記載事項をクラスへ渡す
            SaveTokkatsu()
        End If

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：chkSeiKakari_CheckedChanged
    'メソッド役割：活動のチェックのチェック切り替えイベント
    '              
    '引数　　　　：sender : イベント発行元オブジェクト
    '　　　　　　：e      : イベントパラメータ
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub chkSeiKakari_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeiKakari.CheckedChanged
        ' Every row's enabled state depends on this check box, so all data rows are re-evaluated,
        ' not just the active one.
        Dim intIdxRow As Integer

        'スプレッドの項目の使用可否設定
        For intIdxRow = 1 To sprSettei_Sheet1.RowCount - 1
            EnabledSpreadRow(intIdxRow)
        Next

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：InitializeSpread
    'メソッド役割：スプレッド関係の初期化
    '              
    '引数　　　　：なし
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub InitializeSpread()

        'ComSpread.Rowコントロール数
        sprSettei.ActiveSheet.RowCount = 5

        'ComSpread.Columnコントロール数
        sprSettei.ActiveSheet.ColumnCount = 6

        ' The grid shape is fixed: row 0 is a heading row and rows 1 to 4 match the four Detail
        ' entries SetTokkatsu loads; the six columns match the _Col indexes.
        sprSettei.ActiveSheet.RowHeaderVisible = False
        sprSettei.ActiveSheet.ColumnHeaderVisible = False

        sprSettei.AutoClipboard = True

        ' Edit mode stays on, and typing replaces the cell contents instead of appending.
        sprSettei.EditModePermanent = True
        sprSettei.EditModeReplace = True

        ' Both scroll bars are off, so all five rows and six columns have to fit in the control.
        sprSettei.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never
        sprSettei.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never


        sprSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10)

        ' Fixed widths: 48+96+112+80+80+56 gives 472 in total.
        sprSettei.ActiveSheet.Columns(_ColHyoji).Width = 48
        sprSettei.ActiveSheet.Columns(_ColKomoku).Width = 96
        sprSettei.ActiveSheet.Columns(_ColTitle).Width = 112
        sprSettei.ActiveSheet.Columns(_ColTitleFontSize).Width = 80
        sprSettei.ActiveSheet.Columns(_ColTextFontSize).Width = 80
        sprSettei.ActiveSheet.Columns(_ColBlankHyoki).Width = 56

        sprSettei.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse

        'Default Focus Indicator リセット
        sprSettei.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：SetSpreadCellInfo
    'メソッド役割：スプレッドのセルPROPERTY設定
    '              
    '引数　　　　：なし
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub SetSpreadCellInfo()

        ' The item combo uses one array for both text and value, so the stored Field is the item
        ' name itself; the first entry is an empty string.
        Dim aryComboKomoku As String() = {"", "学級活動", "児童会活動", "クラブ活動", "学校行事"}
        Dim aryComboBlankHyoki As String() = {"空欄", "斜線", "ﾊｲﾌﾝ"}
        ' Declared as String(), so the integers become "2", "3" and "4", paired by position with
        ' 空欄, 斜線 and ﾊｲﾌﾝ; ShowTokkatsu writes BlankHyoki back with CStr to match them.
        Dim aryComboBlankHyokiValue As String() = {2, 3, 4}

        Dim intIdxRow As Integer

        '項目
        sprSettei.CustomCellSetText(0, _ColTitleFontSize, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                                FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9, FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, True, False)

        ' Row 0 gets text cells only in the two font-size columns; the other heading cells are not
        ' set here.
        sprSettei.CustomCellSetText(0, _ColTextFontSize, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                                FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9, FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, True, False)
        '各行のCheckBox,ComboBoxの設定

        For intIdxRow = 1 To sprSettei.ActiveSheet.RowCount - 1

            ' Each data row gets its check, combo, text and number cell types here, before
            ' SetTokkatsu writes any values.
            sprSettei.CustomCellSetCheck(intIdxRow, _ColHyoji, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                                          False, False)
            ' Check cells take G_CLR_Midashi, and ChangeBackColor is switched off on their
            ' CustomCheckBoxCellType.
            sprSettei.ActiveSheet.Cells(intIdxRow, _ColHyoji).BackColor = G_CLR_Midashi
            CType(sprSettei.ActiveSheet.Cells(intIdxRow, _ColHyoji).CellType, ComSpread.CustomCheckBoxCellType).ChangeBackColor = False

            sprSettei.CustomCellSetCombo(intIdxRow, _ColKomoku, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                                         aryComboKomoku, aryComboKomoku, FarPoint.Win.Spread.CellType.EditorValue.ItemData, "ＭＳ ゴシック", 10, FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, _
                                         False, True)

            sprSettei.CustomCellSetText(intIdxRow, _ColTitle, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                        FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 10, FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, _
                        False, True, 100)

            sprSettei.CustomCellSetNumber(intIdxRow, _ColTitleFontSize, FarPoint.Win.Spread.CellHorizontalAlignment.Right, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                         FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 99, 0, "ＭＳ ゴシック", 10, FontStyle.Regular, Windows.Forms.ImeMode.Disable, False, True)


            sprSettei.CustomCellSetNumber(intIdxRow, _ColTextFontSize, FarPoint.Win.Spread.CellHorizontalAlignment.Right, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                         FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 99, 0, "ＭＳ ゴシック", 10, FontStyle.Regular, Windows.Forms.ImeMode.Disable, False, True)

            sprSettei.CustomCellSetCombo(intIdxRow, _ColBlankHyoki, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                            aryComboBlankHyoki, aryComboBlankHyokiValue, FarPoint.Win.Spread.CellType.EditorValue.ItemData, "ＭＳ ゴシック", 10, FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, _
                            False, True)

        Next

        ' Only data rows are set to a height of 20; row 0 keeps its height.
        For intIdxRow = 1 To sprSettei.ActiveSheet.RowCount - 1
            sprSettei.ActiveSheet.Rows(intIdxRow).Height = 20
        Next

        '罫線設定
        sprSettei.CustomCellSetLineOnly(0, _ColHyoji, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, True, True)
        ' The border calls address cells through RowCount-1 and ColumnCount-1, so they follow the
        ' sizes set in InitializeSpread.
        sprSettei.CustomCellSetLine(0, sprSettei.ActiveSheet.ColumnCount - 1, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, False, True)
        sprSettei.CustomCellSetLine(sprSettei.ActiveSheet.RowCount - 1, _ColHyoji, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, True, False)
        sprSettei.CustomCellSetLine(sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, sprSettei.ActiveSheet.RowCount - 1, sprSettei.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, False, False)

        '背景色保存
        sprSettei.CustomSaveBackColorAll()

        sprSettei.CustomSetLeftTopCell(True)

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：SetTokkatsu
    'メソッド役割：スプレッドに学年クラスの記載設定情報を設定する
    '              
    '引数　　　　：なし
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub SetTokkatsu()

        ' The loop is fixed at four: Detail(0) goes to row 1 and Detail(3) to row 4, so Detail
        ' needs at least four entries and the grid must keep five rows.
        Dim intRow As Integer

        For intRow = 0 To 3
            With sprSettei_Sheet1
                ' The Tag holds the detail read from G_Page for year _Nen; ShowTokkatsu and
                ' SaveTokkatsu read and write through it.
                .Cells(intRow + 1, _ColHyoji).Tag = G_Page(_Nen).SEIKATSU.Tokkatsu.Detail(intRow)
            End With

            'クラスからスプレッドに表示設定を設定する処理呼ぶ
            ShowTokkatsu(intRow + 1)

        Next

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：ShowTokkatsu
    'メソッド役割：クラスからスプレッドへの設定処理
    '              
    '引数　　　　：intRow = クラスの設定を反映したい行
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub ShowTokkatsu(ByVal intRow As Integer)

        '特別活動の記録
        Dim ClsTokkatsu As TsutiTokkatsuDetail

        With sprSettei_Sheet1
            ' Reads the detail from the row's Tag, so SetTokkatsu must set the Tag before this
            ' runs.
            ClsTokkatsu = .Cells(intRow, _ColHyoji).Tag
            '項目単位
            .Cells(intRow, _ColHyoji).Value = ClsTokkatsu.Hyoji
            .Cells(intRow, _ColKomoku).Value = ClsTokkatsu.Field
            .Cells(intRow, _ColTitle).Value = ClsTokkatsu.Title
            .Cells(intRow, _ColTitleFontSize).Value = ClsTokkatsu.DtlMidashiFontSize
            .Cells(intRow, _ColTextFontSize).Value = ClsTokkatsu.DtlTextFontSize
            ' BlankHyoki is written as a string to match the string values of the blank-notation
            ' combo.
            .Cells(intRow, _ColBlankHyoki).Value = CStr(ClsTokkatsu.BlankHyoki)
        End With

        'クラスから行項目の設定を反映
        EnabledSpreadRow(intRow)

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：EnabledSpreadRow
    'メソッド役割：行項目の使用可否設定
    '              
    '引数　　　　：intRow = 使用可否を設定したい項目
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub EnabledSpreadRow(ByVal intRow As Integer)

        '使用可否の設定
        '表示不可はすべて不可
        If CBool(sprSettei_Sheet1.Cells(intRow, _ColHyoji).Value) = True AndAlso CBool(chkSeiKakari.Checked) = True Then
            ' A row's cells are editable only when both its own 表示 cell and chkSeiKakari are
            ' checked; otherwise the five cells after 表示 are disabled, while the 表示 check itself
            ' is never changed here.
            EnabledSpreadCell(sprSettei, intRow, _ColKomoku, True)
            EnabledSpreadCell(sprSettei, intRow, _ColTitle, True)
            EnabledSpreadCell(sprSettei, intRow, _ColTitleFontSize, True)
            EnabledSpreadCell(sprSettei, intRow, _ColTextFontSize, True)
            EnabledSpreadCell(sprSettei, intRow, _ColBlankHyoki, True)
        Else
            EnabledSpreadCell(sprSettei, intRow, _ColKomoku, False)
            EnabledSpreadCell(sprSettei, intRow, _ColTitle, False)
            EnabledSpreadCell(sprSettei, intRow, _ColTitleFontSize, False)
            EnabledSpreadCell(sprSettei, intRow, _ColTextFontSize, False)
            EnabledSpreadCell(sprSettei, intRow, _ColBlankHyoki, False)
        End If

    End Sub

    '------------------------------------------------------------------------------
    'メソッド名　：SaveTokkatsu
    'メソッド役割：スプレッドの値をクラスへ設定
    '              
    '引数　　　　：なし
    '戻り値　　　：なし
    '------------------------------------------------------------------------------
    Private Sub SaveTokkatsu()

        '特別活動の記録
        Dim ClsTokkatsu As TsutiTokkatsuDetail

        '各行のクラス設定
        With sprSettei_Sheet1
            ' Writes rows 1 to RowCount-1 back into the Tag objects set by SetTokkatsu; afterwards
            ' the record entity is updated by name for G_Gakunen, then _ENT1 and _ENT2 directly.
            For intRow As Integer = 1 To sprSettei_Sheet1.RowCount - 1
                ClsTokkatsu = .Cells(intRow, _ColHyoji).Tag
                '項目単位
                ClsTokkatsu.Hyoji = CBool(.Cells(intRow, _ColHyoji).Value)
                ClsTokkatsu.Field = .Cells(intRow, _ColKomoku).Value
                ClsTokkatsu.Title = .Cells(intRow, _ColTitle).Value
                ClsTokkatsu.DtlMidashiFontSize = CSng(.Cells(intRow, _ColTitleFontSize).Value)
                ClsTokkatsu.DtlTextFontSize = CSng(.Cells(intRow, _ColTextFontSize).Value)
                ' The combo's value, such as "3", is converted to EnumBlankType.
                ClsTokkatsu.BlankHyoki = CType(.Cells(intRow, _ColBlankHyoki).Value, EnumBlankType)
            Next
        End With

        'fpTokkatsu取得データセット
        UpdateEntity(False, G_Gakunen, False, 3, "生活_特別活動の記録", True)

        'fpTokkatsu取得データセット
        UpdateEntity(_ENT1, False)

        'fpTokkatsu取得データセット
        UpdateEntity(_ENT2, False)

    End Sub

    '------------------------------------------------------------------------------
    '関数名：CheckDuplicateField()
    '機能  ：項目が重複しないかをチェックする
    'return：チェック結果 (True/False)
    '------------------------------------------------------------------------------
    Private Function CheckDuplicateField() As Boolean

        ' Compares each pair of data rows once, with rowB always above rowA, and only when both
        ' are checked; unchecked rows may repeat an item.
        Dim intRowA As Integer
        Dim intRowB As Integer

        '各行の重複チェック
        For intRowA = 2 To sprSettei_Sheet1.RowCount - 1
            For intRowB = 1 To intRowA - 1

                'チェックのついた項目同士
                If CBool(sprSettei_Sheet1.Cells(intRowA, _ColHyoji).Value) = True AndAlso CBool(sprSettei_Sheet1.Cells(intRowB, _ColHyoji).Value) = True Then
                    '重複項目のチェック
                    If sprSettei_Sheet1.Cells(intRowA, _ColKomoku).Value = sprSettei_Sheet1.Cells(intRowB, _ColKomoku).Value Then
                        ' Example: rows 1 and 3 are checked and both hold 学級活動; at rowA=3, rowB=1
                        ' message 168 gets "3", the active cell moves to row 3's item column, and
                        ' False is returned. Two checked rows left on the empty first entry also
                        ' count as a match.
                        ShowMessage(Me, 168, CStr(intRowA))
                        sprSettei_Sheet1.SetActiveCell(intRowA, _ColKomoku)
                        sprSettei.Focus()
                        Return False
                    End If

                End If
            Next
        Next

        ' Returns True when no two checked rows share an item, including when fewer than two rows
        ' are checked.
        Return True

    End Function

End Class
