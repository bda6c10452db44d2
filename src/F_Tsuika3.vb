' Lets the user edit twenty spare report-card entries for each grade and term, held in the global
' G_Yobi array, through two grids: sprYobi1 shows entries 1–10 (display check and item name) and
' sprYobi2 shows entries 11–20 plus a target character count. SetSpread loads the slot picked by
' the two combo boxes into the grids, and UpdateYobiData writes the grids back to the slot
' recorded in _Nen and _Gaki. Every action that switches slot, copies or closes calls
' UpdateYobiData first, so edits return to the slot they came from before another is shown. The
' year button copies term 1 of the current grade into terms 2 and 3.
Imports FarPoint.Win.Spread
Imports ComShare.GL
Imports ComShare.MS

Public Class F_Tsuika3

#Region "プロパティー"

    ''' <summary>
    ''' Stays True until Form_Load ends; the combo handlers return early while it is set, because
    ''' SetComboBox assigning SelectedIndex raises SelectedIndexChanged before the grids and
    ''' _Nen/_Gaki are ready.
    ''' </summary>
    Private _LoadFlag As Boolean = True                 ''初期処理フラグ

    ''' <summary>
    ''' 1-based grade and term of the slot now shown; UpdateYobiData writes to
    ''' G_Yobi(_Nen).Gakki(_Gaki), so these must change only after that write.
    ''' </summary>
    Private _Nen As Integer = 0                         '学年
    Private _Gaki As Integer = 0                        '学期

    '' スプレッド関係
    Private ReadOnly _ColHyoji As Integer = 0          '表示
    Private ReadOnly _ColRenban As Integer = 1         '番号
    Private ReadOnly _ColKomoku As Integer = 2         '予備項目名
    Private ReadOnly _ColMojiSu As Integer = 3         '目安の文字数

    ''' <summary>
    ''' Entries per grid; SetSpread and UpdateYobiData place entry i above this count at row i - 10
    ''' of sprYobi2, so that literal 10 has to match this value.
    ''' </summary>
    Private ReadOnly _MaxRows As Integer = 10          '最大行数
    Private ReadOnly _MaxRowsDisp As Integer = 10      '最大表示行数

    Private ReadOnly _MaxCols As Integer = 4           '最大列数

    ''' <summary>
    ''' One maximum length per column index, filled in InitializeSpread.
    ''' </summary>
    Private _MaxLength(_MaxCols - 1) As Integer
    Private _KeyNumber As Boolean = False                        ''キー入力なしフラグ


#End Region


#Region "フォーム ロード"

    '******************************************************************************
    '* Procedure : フォームロード
    '* 
    '* Content   : フォームのロードイベント
    '******************************************************************************
    Private Sub Form_Load(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles Me.Load
        ' Combos are filled first so SetSpread reads valid SelectedIndex values, and the grids get
        ' their cell types before SetSpread writes values.
        Try
            Call SetComboBox()         ''コンボボックス
            Call InitializeSpread()    '' 内部設定ファイルスプレッド初期処理

            '' ラベル更新
            Label3.Text = Label3.Text.Replace("XXXX", clsGlobal.G_Nendo.ToString)

            Call SetSpread()        ''スプレッド設定

            ' Taken from the same globals SetComboBox used for the combo selections, so they name
            ' the slot just loaded.
            _Nen = G_Gakunen
            _Gaki = G_Gaki

        Finally
            ' Runs even if setup throws, so the combo handlers never stay disabled.
            _LoadFlag = False
        End Try
    End Sub

    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)
        Me.Size = New Size(856, 530)

        sprYobi1.Focus()
    End Sub

#End Region

#Region "コンボボックス"

    '******************************************************************************
    '* Procedure : 学年
    '* 
    '* Content   : コンボボックス選択インデックス変更
    '******************************************************************************
    Private Sub cmbYobNen_SelectIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbYobNen.SelectedIndexChanged

        If _LoadFlag = True Then Exit Sub

        ' Saves before _Nen changes, so switching from 2年 to 3年 writes the grids into G_Yobi(2)
        ' and only then loads G_Yobi(3).
        Call UpdateYobiData()

        ' Keeps _Nen equal to the combo selection that SetSpread reads, so the next save goes to
        ' the slot on screen.
        _Nen = cmbYobNen.SelectedIndex + 1

        '' スプレッド設定
        Call SetSpread()

    End Sub

    '******************************************************************************
    '* Procedure : 学期
    '* 
    '* Content   : コンボボックス選択インデックス変更
    '******************************************************************************
    Private Sub cmbYobGaki_SelectIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbYobGaki.SelectedIndexChanged
        If _LoadFlag = True Then Exit Sub

        ' Same order as the grade handler: save to the old term, record the new one, reload.
        Call UpdateYobiData()

        _Gaki = cmbYobGaki.SelectedIndex + 1

        '' スプレッド設定
        Call SetSpread()
    End Sub

#End Region

#Region "年間に貼り付け"

    '******************************************************************************
    '* Procedure : 年間に貼り付け
    '* 
    '* Content   : 年間に貼り付けボタンのクリックイベント
    '******************************************************************************
    Private Sub btnSeiNenkan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiNenkan.Click
        Dim ret As DialogResult
        Dim msg As String = ""

        '' 学期制
        Select Case G_System.SYSTEM.Gakisei
            ' Picks the message text for the term system; if none of the three cases matches, msg
            ' stays empty.
            Case EnumGakisei.Mune_3Gakki
                msg = "年間で設定する場合、１学期の設定を２学期、３学期"
            Case EnumGakisei.Mune_Zenki
                msg = "年間で設定する場合、１学期の設定を２学期"
            Case EnumGakisei.Mune_Zenkouki
                msg = "年間で設定する場合、前期の設定を後期"
        End Select

        '' 確認メッセージ
        ret = clsMsg.ShowMessage(Me, 212, msg)

        ' Only an explicit No cancels; any other result goes on to the copy.
        If ret = DialogResult.No Then
            Exit Sub
        End If

        ''コピー
        Dim i As Integer
        Dim h As Integer

        ' Saves the grids first so unsaved edits, including edits to term 1 itself, are part of
        ' what gets copied.
        Call UpdateYobiData()

        ' Copies all 20 entries of term 1 into both terms 2 and 3 of the current grade, whichever
        ' term system is set, including MojiSu of entries 1–10, which this form never shows.
        For i = 2 To 3
            For h = 1 To 20
                G_Yobi(_Nen).Gakki(i).YobiDetail(h).Hyoji = G_Yobi(_Nen).Gakki(1).YobiDetail(h).Hyoji
                G_Yobi(_Nen).Gakki(i).YobiDetail(h).Komoku = G_Yobi(_Nen).Gakki(1).YobiDetail(h).Komoku
                G_Yobi(_Nen).Gakki(i).YobiDetail(h).MojiSu = G_Yobi(_Nen).Gakki(1).YobiDetail(h).MojiSu
            Next
        Next

        ''再表示
        Call SetSpread()
    End Sub
#End Region

#Region "閉じるボタン　クリックイベント"

    '******************************************************************************
    '* Procedure : フォームを閉じる
    '* 
    '* Content   : 閉じるボタンのクリックイベント
    '******************************************************************************
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Writes the grids back so edits in the current slot are kept after the form closes.
        Call UpdateYobiData()

        Me.Close()
    End Sub
#End Region

#Region "初期処理"

    '******************************************************************************
    '* Procedure : 初期処理
    '* 
    '* Content   : 初期処理
    '******************************************************************************
    Private Sub ProcInit()

        ' Repeats the first steps of Form_Load but neither loads the grids nor sets _Nen/_Gaki.
        Call SetComboBox()         ''コンボボックス
        Call InitializeSpread()    '' 内部設定ファイルスプレッド初期処理

        '' ラベル更新
        Label3.Text = Label3.Text.Replace("XXXX", clsGlobal.G_Nendo.ToString)

    End Sub
#End Region

#Region "コンボボックス　設定"

    '******************************************************************************
    '* Procedure : コンボボックス　設定
    '* 
    '* Content   : 初期処理
    '******************************************************************************
    Private Sub SetComboBox()

        Dim i As Integer

        With cmbYobNen.Items
            .Clear()
            ' Six grades labelled with full-width digits, e.g. "１年", so a combo index equals grade
            ' minus one.
            For i = 1 To 6
                .Add(StrConv(i.ToString, VbStrConv.Wide) + "年")
            Next
        End With

        ' G_Gakunen is 1-based; a value outside 1–6 makes this assignment throw.
        cmbYobNen.SelectedIndex = G_Gakunen - 1

        SetGakiComboBox(cmbYobGaki, False, False)
        cmbYobGaki.SelectedIndex = G_Gaki - 1

    End Sub
#End Region

#Region "スプレッド初期処理"

    '******************************************************************************
    '* Procedure : スプレッド初期処理
    '* 
    '* Content   : スプレッド初期処理
    '******************************************************************************
    Private Sub InitializeSpread()

        Dim i As Integer, h As Integer

        '' セットスプレッド
        For Each spr As ComSpread.ComSpread In New FpSpread() {sprYobi1, sprYobi2}
            ' Eleven rows: row 0 sits above the entries, rows 1–10 hold them; row 0 gets no cell
            ' types and keeps its default height.
            spr.ActiveSheet.RowCount = _MaxRowsDisp + 1
            spr.ActiveSheet.ColumnCount = _MaxCols

            '' スプレッド設定
            spr.ActiveSheet.RowHeaderVisible = False
            spr.ActiveSheet.ColumnHeaderVisible = False
            spr.AutoClipboard = True
            spr.EditModePermanent = True
            spr.EditModeReplace = True

            spr.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded
            spr.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.AsNeeded

            '' 列幅,行高さ等を設定後に行う
            spr.Font = New Font("ＭＳ ゴシック", 9, FontStyle.Regular)

            ''列幅
            spr.ActiveSheet.Columns(_ColHyoji).Width = 40
            spr.ActiveSheet.Columns(_ColRenban).Width = 40
            spr.ActiveSheet.Columns(_ColKomoku).Width = 240

            ' The count column is hidden in sprYobi1, so MojiSu of entries 1–10 is neither shown
            ' nor saved by this form.
            If spr Is sprYobi1 Then
                spr.ActiveSheet.Columns(_ColMojiSu).Width = 0
                spr.ActiveSheet.Columns(_ColMojiSu).Visible = False
            Else
                spr.ActiveSheet.Columns(_ColMojiSu).Width = 96
            End If

            ''行高さ
            For h = 1 To spr.ActiveSheet.RowCount - 1
                spr.ActiveSheet.Rows(h).Height = 24
            Next

            SetSpreadSize(spr, 11)

            ''明細部
            For i = 1 To spr.ActiveSheet.RowCount - 1
                '' 表示
                spr.CustomCellSetCheck(i, _ColHyoji, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False, False)
                spr.ActiveSheet.Cells(i, _ColHyoji).BackColor = G_CLR_Midashi
                DirectCast(spr.ActiveSheet.Cells(i, _ColHyoji).CellType, ComSpread.CustomCheckBoxCellType).ChangeBackColor = False

                '' 番号
                spr.CustomCellSetText(i, _ColRenban, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9, FontStyle.Regular, ImeMode.Disable, True, False)
                spr.ActiveSheet.Cells(i, _ColRenban).BackColor = G_CLR_Midashi

                '' 予備項目名
                spr.CustomCellSetText(i, _ColKomoku, CellHorizontalAlignment.Left, CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9, FontStyle.Regular, ImeMode.Hiragana, False, True)
                Dim celtxt1 As ComSpread.CustomTextCellType = DirectCast(spr.ActiveSheet.Cells(i, _ColKomoku).CellType, ComSpread.CustomTextCellType)
                celtxt1.FocusPosition = FarPoint.Win.Spread.CellType.EditorFocusCursorPosition.AtEnd

                '' 目安の文字数
                spr.CustomCellSetNumber(i, _ColMojiSu, CellHorizontalAlignment.Right, CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 999, 0, _
                                        "ＭＳ ゴシック", 9, FontStyle.Regular, ImeMode.Disable, False, True)
                Dim celnum As ComSpread.CustomNumberCellType = DirectCast(spr.ActiveSheet.Cells(i, _ColMojiSu).CellType, ComSpread.CustomNumberCellType)
                celnum.FocusPosition = FarPoint.Win.Spread.CellType.EditorFocusCursorPosition.AtEnd
            Next i

            '' 罫線
            ''罫線項目挿入時に再描画する内容を記憶(スプレッドのみ)
            spr.CustomCellSetLineOnly(1, _ColHyoji, spr.ActiveSheet.RowCount - 1, spr.ActiveSheet.ColumnCount - 1, _
                Color.Black, 1, True, True, True, True)
            spr.CustomCellSetLine(0, spr.ActiveSheet.ColumnCount - 1, spr.ActiveSheet.RowCount - 1, spr.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, False, True)
            spr.CustomCellSetLine(spr.ActiveSheet.RowCount - 1, _ColHyoji, spr.ActiveSheet.RowCount - 1, spr.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, True, False)
            spr.CustomCellSetLine(spr.ActiveSheet.RowCount - 1, spr.ActiveSheet.ColumnCount - 1, spr.ActiveSheet.RowCount - 1, spr.ActiveSheet.ColumnCount - 1, Color.Black, 1, True, True, False, False)

            '' 背景色保存
            spr.CustomSaveBackColorAll()

            ' Both passes of the loop write the same values.
            _MaxLength(_ColHyoji) = 1
            _MaxLength(_ColRenban) = 2
            _MaxLength(_ColKomoku) = 50
            _MaxLength(_ColMojiSu) = 3

            '' その他設定
            spr.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Collapse
            spr.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)
        Next spr

    End Sub
#End Region

#Region "スプレッド設定"
    '******************************************************************************
    '* Procedure : スプレッド設定
    '* 
    '* Content   : 予備項目名のスプレッドを設定します
    '******************************************************************************
    Private Sub SetSpread()

        Dim i As Integer

        '' 予備項目名設定
        For i = 1 To _MaxRowsDisp
            ' Reads the combo selections, not _Nen/_Gaki; the handlers and Form_Load keep the two
            ' equal.
            sprYobi1.ActiveSheet.Cells(i, _ColRenban).Value = i
            sprYobi1.ActiveSheet.Cells(i, _ColHyoji).Value = G_Yobi(cmbYobNen.SelectedIndex + 1).Gakki(cmbYobGaki.SelectedIndex + 1).YobiDetail(i).Hyoji
            sprYobi1.ActiveSheet.Cells(i, _ColKomoku).Value = G_Yobi(cmbYobNen.SelectedIndex + 1).Gakki(cmbYobGaki.SelectedIndex + 1).YobiDetail(i).Komoku
        Next

        ' Entry i goes to row i - 10 of sprYobi2: entry 11 at row 1, entry 20 at row 10.
        For i = _MaxRowsDisp + 1 To _MaxRowsDisp * 2
            sprYobi2.ActiveSheet.Cells(i - 10, _ColRenban).Value = i
            sprYobi2.ActiveSheet.Cells(i - 10, _ColHyoji).Value = G_Yobi(cmbYobNen.SelectedIndex + 1).Gakki(cmbYobGaki.SelectedIndex + 1).YobiDetail(i).Hyoji
            sprYobi2.ActiveSheet.Cells(i - 10, _ColKomoku).Value = G_Yobi(cmbYobNen.SelectedIndex + 1).Gakki(cmbYobGaki.SelectedIndex + 1).YobiDetail(i).Komoku
            sprYobi2.ActiveSheet.Cells(i - 10, _ColMojiSu).Value = G_Yobi(cmbYobNen.SelectedIndex + 1).Gakki(cmbYobGaki.SelectedIndex + 1).YobiDetail(i).MojiSu
        Next

        ''先頭行に移動
        sprYobi1.CustomSetActiveCell(0, _ColHyoji, True)
        sprYobi1.Focus()

    End Sub


#End Region


#Region "予備項目情報更新"
    '******************************************************************************
    '* Procedure : 通知表項目　情報更新
    '* 
    '* Content   : スプレッドの内容をメモリーに設定する
    '******************************************************************************
    Public Sub UpdateYobiData()
        ' Public, so other code can save pending grid edits into G_Yobi; the target slot is
        ' _Nen/_Gaki, not the combo selection.
        Dim i As Integer

        For i = 1 To _MaxRowsDisp
            ' CBool turns an empty check cell (Nothing) into False.
            G_Yobi(_Nen).Gakki(_Gaki).YobiDetail(i).Hyoji = CBool(sprYobi1.ActiveSheet.Cells(i, _ColHyoji).Value)
            G_Yobi(_Nen).Gakki(_Gaki).YobiDetail(i).Komoku = CStr(sprYobi1.ActiveSheet.Cells(i, _ColKomoku).Value)
        Next

        For i = _MaxRowsDisp + 1 To _MaxRowsDisp * 2
            G_Yobi(_Nen).Gakki(_Gaki).YobiDetail(i).Hyoji = CBool(sprYobi2.ActiveSheet.Cells(i - 10, _ColHyoji).Value)
            G_Yobi(_Nen).Gakki(_Gaki).YobiDetail(i).Komoku = CStr(sprYobi2.ActiveSheet.Cells(i - 10, _ColKomoku).Value)
            ' Val parses the cell value into a Double and CInt rounds it, so an entered 120 is
            ' stored as 120.
            G_Yobi(_Nen).Gakki(_Gaki).YobiDetail(i).MojiSu = CInt(Val(sprYobi2.ActiveSheet.Cells(i - 10, _ColMojiSu).Value))
        Next

    End Sub

#End Region

End Class
