' Handles the events of a settings form for special-support teacher remarks. The form shows one
' grid row for each record of the grade and term chosen in the combos, with a display checkbox,
' two font sizes and two guide values. The data lives in the lists L_TOKUGAKU_YOSU and
' L_TOKUGAKU_YOSU_SUBJECT. SetTokugakuYosu rebuilds the grid from them, and SaveTokuGakuYosu
' writes the grid back before each rebuild, dialog or export so unsaved edits are kept. _LoadFlag
' makes the combo handlers do nothing while the form loads or while the grade handler moves the
' term combo itself. ProcExcel writes the displayed records of every grade and term into a
' workbook.
Imports ComShare.MS.clsMsg.メッセージID
Imports FarPoint.Win.Spread
Imports ComTeacher
Imports AdvanceSoftware.ExcelCreator
Partial Public Class F_HensyuGak7
    Inherits TsutiSubForm

    '------------------------------------------------------------------------------
    '　機能：フォームロード
    '　引数：なし
    '　備考：
    '------------------------------------------------------------------------------
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Places the form at the owner's top-left corner, so the form must be shown with an owner;
        ' with no owner this line fails.
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y)

        '学期コンボボックス生成
        CreateComboBox()

        ' The carry-over button is turned off when the global term is the first one or the grade's
        ' report is yearly.
        If (G_Gaki = 1) OrElse (G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan) Then
            '前期ボタン・後期ボタンを非表示

            '１年生学期一覧で設定していない、次の学期メニュー遷移の学生を選択したとき
            '１年生学期一覧を通らずに遷移すると出てしまうため対応 2018.02.14
            Me.btnGakZengaki.Enabled = False
        End If

        '初期設定
        SetGakunen(cmbGakNen.SelectedIndex + 1)

        'コントロール初期化
        InitializeSet()

        'スプレッド初期化
        InitializeSpread()

        '特別支援用担任所見設定
        SetTokugakuYosu()

        ' The flag is cleared only after all setup, so combo changes made while loading do not run
        ' the handlers; from here on, user selections run them.
        _LoadFlag = False

    End Sub

    Private Sub txtGak_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGakSubjectTitle.Validating, _
            txtGakSyokenTitle.Validating, txtGakKomokuTitle.Validating, txtGakTitle.Validating

    End Sub

    Private Sub numGak_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
            txtGakTitleFontSize.Validating, txtGakSubjectTitleFontSize.Validating, _
            txtGakSubjectFontSize.Validating, txtGakKomokuFontSize.Validating, txtGakKomokuTitleFontSize.Validating, _
            txtGakSyokenFontSize.Validating, txtGakSyokenTitleFontSize.Validating, _
            txtGakSyokenMojiSu.Validating, TsutiMojiSu1.Validating

    End Sub


    '------------------------------------------------------------------------------
    '　機能：学期コンボボックス選択変更イベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '　備考：
    '------------------------------------------------------------------------------
    Private Sub cmbGakGaki_SelectIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGakGaki.SelectedIndexChanged

        ' Returns at once while the flag is set, which is also the case while the grade handler
        ' resets the term combo.
        If _LoadFlag = True Then
            Exit Sub
        End If

        ' The Finally block restores the cursor even if saving or rebuilding throws.
        Try
            Me.Cursor = Cursors.WaitCursor

            '表示してある「特別支援用　担任所見」コントロールのデータをクラスに保存
            SaveTokuGakuYosu()

            '選択時に１年生学期一覧で設定したメニューを次の学年に反映するなどの条件が加わると出てしまうため対応 2018.02.14

            If (Me.cmbGakGaki.SelectedIndex = 0) OrElse _
               (Not G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu) Then
                '前期ボタン・後期ボタンを非表示
                Me.btnGakZengaki.Enabled = False
            Else
                ' Reached only for a term after the first in a grade whose TokuGakuHensyuUmu is
                ' set; the first term or an unset flag disables the button.
                Me.btnGakZengaki.Enabled = True
            End If
            ' The rebuild writes list values over every cell, so the save above must come first or
            ' edits still only in the grid would be lost.
            SetTokugakuYosu()
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '------------------------------------------------------------------------------
    '　機能：学年コンボボックス選択変更イベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '　備考：
    '------------------------------------------------------------------------------
    Private Sub cmbGakNen_SelectIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGakNen.SelectedIndexChanged

        ' As in the term handler, changes made while loading are ignored.
        If _LoadFlag = True Then
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            '表示してある「特別支援用　担任所見」コントロールのデータをクラスに保存
            SaveTokuGakuYosu()

            'クラス再設定
            SetGakunen(cmbGakNen.SelectedIndex + 1)

            'コントロール初期化
            InitializeSet()

            '選択学年校正設定
            _LoadFlag = True

            ' The flag was raised just above so that forcing the term combo to index 0 below does
            ' not start the term handler's save and rebuild in the middle of this setup.
            If G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.Report = EnumReport.Gakki Then
                '学期選択可能
                Me.cmbGakGaki.Enabled = True
            Else
                ' Only a term-based report lets the user pick a term; any other report type locks
                ' the combo on the first term.
                Me.cmbGakGaki.Enabled = False
                Me.cmbGakGaki.SelectedIndex = 0
            End If

            '選択学期校正設定
            If cmbGakGaki.SelectedIndex + 1 <> 1 Then
                ' From the second term on, the carry-over button follows the grade's
                ' TokuGakuHensyuUmu flag; on term 1 it is always off.
                Me.btnGakZengaki.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            Else
                Me.btnGakZengaki.Enabled = False
            End If
            ' Lowered again so later user changes to the term combo are handled normally.
            _LoadFlag = False

            '表示／非表示
            chkGakSubjectHyoji.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            ' The grid, title panel, item group and display checkboxes all follow the same
            ' TokuGakuHensyuUmu flag, so a grade without it shows its rows but they cannot be
            ' edited.
            chkGakHyokaHyoji.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            sprGakusyu.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            pnlGakTitleAll.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            gpbGakHyojiKomoku.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            ''--2009/08/26 著しい変容の評価は学校によっては表示しないので表示・非表示を可能とするため Add Start
            chkGakSubjectHyoji.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            chkGakHyokaHyoji.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            chkKobetuOption.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu
            ''--2009/08/26 著しい変容の評価は学校によっては表示しないので表示・非表示を可能とするため Add End

            '特別支援用担任所見設定
            SetTokugakuYosu()
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '------------------------------------------------------------------------------
    '　機能：「評価項目表示」ON/OFFイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub chkGak_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGakHyokaHyoji.CheckedChanged

        ' Starts at row 1 because row 0 holds no record; each data row's enabled state is worked
        ' out again by EnableSpreadRow.
        For iCntRow As Integer = 1 To sprGakusyu_Sheet1.RowCount - 1
            EnableSpreadRow(iCntRow)
        Next iCntRow

    End Sub

    '------------------------------------------------------------------------------
    '　機能：「教科並び」ボタンクリックイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub btnGakKyokaNarabi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakKyokaNarabi.Click

        '値を保存しておく
        SaveTokuGakuYosu()

        ' Grade and term are passed 1-based, i.e. combo index plus one, the same numbering the
        ' lists use.
        Using f As New F_HensyuGak8
            f.学年 = cmbGakNen.SelectedIndex + 1
            f.学期 = cmbGakGaki.SelectedIndex + 1
            f.ShowDialog()

            '値の復帰
            SetTokugakuYosu()

            ' After the dialog closes the grid is rebuilt from the lists and then saved back, so
            ' grid and lists agree again.
            SaveTokuGakuYosu()
        End Using
    End Sub

    '------------------------------------------------------------------------------
    '　機能：「閉じる」ボタンクリックイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    '------------------------------------------------------------------------------
    '　機能：「前期　引継ぎ」ボタンクリックイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub btnGakZengaki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakZengaki.Click
        '--2009/08/26 作成 夏休み対応=========================ここから

        If ComShare.MS.clsMsg.ShowMessage(Me, 前期データを引き継ぎます) = System.Windows.Forms.DialogResult.No Then
            ' Answering No leaves both lists, the grid and the preview unchanged.
            Exit Sub
        End If

        ' Both lists get the same grade and term, so the records and their subject entries are
        ' copied together and stay aligned.
        L_TOKUGAKU_YOSU.CopyPreviousGaki(cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)

        ''--2009/08/26 著しい変容の評価は学校によっては表示しないので表示・非表示を可能とするため Add Start
        L_TOKUGAKU_YOSU_SUBJECT.CopyPreviousGaki(cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)
        ''--2009/08/26 著しい変容の評価は学校によっては表示しないので表示・非表示を可能とするため Add End

        SetTokugakuYosu()
        ' Redraws the preview from the origin so the copied values show without a further edit.
        G_Panel.DrawEntity(New Point(0, 0)) 'プレビューの再描画
        '--2009/08/26 作成 夏休み対応＝========================ここまで
    End Sub

    '------------------------------------------------------------------------------
    '　機能：「EXCEL保存」ボタンクリックイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakExSave.Click

        ' Saves first so the export includes values that are still only in the grid.
        SaveTokuGakuYosu()

        ProcExcel()

    End Sub

    '------------------------------------------------------------------------------
    '　機能：全て設定ボタンクリックイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub btnAllSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllSet.Click

        ' Every data row gets the default value in both font-size columns; for example, numDefault
        ' at 10 puts 10 into each of them. Row 0 is skipped.
        For iCntRow As Integer = 1 To sprGakusyu_Sheet1.RowCount - 1

            '評価項目のフォントサイズ
            sprGakusyu_Sheet1.Cells(iCntRow, _ColKomokuFontSize).Value = numDefault.Value
            sprGakusyu_Sheet1.Cells(iCntRow, _ColHyokaFontSize).Value = numDefault.Value
        Next iCntRow

        ' Writes the new sizes into the lists straight away.
        SaveTokuGakuYosu()

    End Sub

    '------------------------------------------------------------------------------
    '　機能：セルリーブイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub sprSettei_LeaveCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprGakusyu.LeaveCell

        ' Leaving any cell copies the grid into the lists, keeping them current for later rebuilds
        ' and the export.
        SaveTokuGakuYosu()

    End Sub

    '------------------------------------------------------------------------------
    '　機能：スプレッドバリデートイベント
    '　引数：object
    '　　　：CancelEventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub sprGakusyu_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sprGakusyu.Validating

        ' Also saves when focus leaves the grid as a whole.
        SaveTokuGakuYosu()

    End Sub

    '------------------------------------------------------------------------------
    '　機能：貼付け利用可能チェックイベント
    '　引数：object
    '　　　：PasteItemCheckEventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub sprGakusyu_PasteEnabledCheckRow(ByVal sender As Object, ByVal e As ComSpread.PasteItemCheckEventArgs) Handles sprGakusyu.PasteEnabledCheckRow

        ' Pasting into a row whose display checkbox is off is cancelled; an empty checkbox cell
        ' also counts as off here.
        If Not sprGakusyu_Sheet1.Cells(e.PasteRow, _ColHyoji).Value Then
            e.Cancel = True
        End If

    End Sub

    '------------------------------------------------------------------------------
    '　機能：表示チェックOn/Offイベント
    '　引数：object
    '　　　：EventArgs
    '  戻値：なし
    '------------------------------------------------------------------------------
    Private Sub sprGakusyu_CustomCellCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sprGakusyu.CustomCellCheckedChanged

        ' Only the active row's enabled state is worked out again, and then the new check state is
        ' saved.
        EnableSpreadRow(sprGakusyu_Sheet1.ActiveRowIndex)

        SaveTokuGakuYosu()

    End Sub

    '##############################################################################
    '　説明：表処理関連
    '##############################################################################

    '------------------------------------------------------------------------------
    '　機能：クラスデータをExcel出力
    '　引数：なし
    '　備考：
    '------------------------------------------------------------------------------
    Private Sub ProcExcel()
        Dim ExcelTitle As String = String.Empty
        Dim FormatFile As String = String.Empty
        Dim FilePath As String = String.Empty

        ExcelTitle = EXL_TMP_FILE
        FormatFile = "教科別所見(特別支援).xlsx"
        ' The dialog is given the template name and returns the chosen path.
        FilePath = ComShare.clsUtil.ExcelSaveFileDialogSyoshikiMei(Me, ExcelTitle, FormatFile, G_System.SYSTEM.TsutiName)

        ' An empty path means nothing is opened or written.
        If String.IsNullOrEmpty(FilePath) Then Exit Sub

        'テンプレートオープン
        XlsCreator1.OpenBookSyoshikiMei(FilePath, String.Empty, G_System.SYSTEM.TsutiName)

        ' Sheet 0 is selected first; the grade loop then switches to one sheet per grade.
        XlsCreator1.SheetNo() = 0

        ' Each term fills a block of three columns: term 1 uses A to C, term 2 D to F and term 3 G
        ' to I. The columns hold the term label, the subject name and the item text.
        Dim ColHyoji() As String = {"A", "D", "G"}
        Dim ColSubject() As String = {"B", "E", "H"}
        Dim ColKomoku() As String = {"C", "F", "I"}

        '学年
        For iNen As Integer = 1 To 6

            ' Grades 1 to 6 go to sheets 0 to 5; for example, grade 4 is written to sheet 3.
            XlsCreator1.SheetNo() = iNen - 1

            Dim Gaki_Max As Integer

            ' Only the three-term setting fills a third column block; every other setting fills
            ' two.
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                Gaki_Max = 3
            Else
                Gaki_Max = 2
            End If

            '学期(2学期制|3学期制)
            For iGaki As Integer = 1 To Gaki_Max
                ' Data starts on row 3 of the sheet, and the row counter starts again for each
                ' term.
                Dim RowIdx As Integer = 3

                ' A record whose HyojiFlg is anything other than 1 is skipped and takes no row, so
                ' the written rows have no gaps.
                For Each SaveData In L_TOKUGAKU_YOSU.FindListEx(iNen, iGaki)

                    '表示しない場合はスルー
                    If SaveData.HyojiFlg <> 1 Then
                        Continue For
                    End If

                    '教科を取得
                    Dim subData As TC_TOKUGAKU_YOSU_SUBJECT_SAVE
                    ' The subject name comes from the subject list, found by the record's grade,
                    ' term and subject code.
                    subData = L_TOKUGAKU_YOSU_SUBJECT.FindData(SaveData.Nen, SaveData.Gaki, SaveData.SubjectCd)

                    ' With the Gakki2_FS setting the label is 前期 or 後期; other settings write the
                    ' term number followed by 学期, e.g. 3学期.
                    If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki2_FS Then
                        If iGaki = 1 Then
                            XlsCreator1.Cell(ColHyoji(iGaki - 1) & RowIdx.ToString()).Value = "前期"
                        Else
                            XlsCreator1.Cell(ColHyoji(iGaki - 1) & RowIdx.ToString()).Value = "後期"
                        End If
                    Else
                        '表示する
                        XlsCreator1.Cell(ColHyoji(iGaki - 1) & RowIdx.ToString()).Value = iGaki.ToString & "学期"
                    End If

                    XlsCreator1.Cell(ColSubject(iGaki - 1) & RowIdx.ToString()).Value = subData.SubjectNmDef
                    XlsCreator1.Cell(ColKomoku(iGaki - 1) & RowIdx.ToString()).Value = SaveData.Komoku
                    ' Example: three displayed records in term 2 fill D3 to F5 and leave RowIdx at
                    ' 6.
                    RowIdx = RowIdx + 1
                Next

                'データ部の罫線を作成
                XlsCreator1.Cell(ColHyoji(iGaki - 1) & "3:" & ColKomoku(iGaki - 1) & (RowIdx - 1).ToString()).Attr.Box(BoxType.Topside, AdvanceSoftware.ExcelCreator.BorderStyle.Thin, &H70000008)
                XlsCreator1.Cell(ColHyoji(iGaki - 1) & "3:" & ColKomoku(iGaki - 1) & (RowIdx - 1).ToString()).Attr.Box(BoxType.Odds, AdvanceSoftware.ExcelCreator.BorderStyle.Hair, &H70000008)
                XlsCreator1.Cell(ColHyoji(iGaki - 1) & "3:" & ColKomoku(iGaki - 1) & (RowIdx - 1).ToString()).Attr.Box(BoxType.Evens, AdvanceSoftware.ExcelCreator.BorderStyle.Hair, &H70000008)
                XlsCreator1.Cell(ColHyoji(iGaki - 1) & "3:" & ColKomoku(iGaki - 1) & (RowIdx - 1).ToString()).Attr.Box(BoxType.Inside_Top, AdvanceSoftware.ExcelCreator.BorderStyle.Thin, &H70000008)
            Next

            '2学期制
            If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then

                '学期・教科・評価項目を削除する
                XlsCreator1.ColumnDelete(6, 3)
            End If
        Next iNen

        ' CloseBook(True) saves the workbook to the chosen path before the saved message is shown.
        XlsCreator1.CloseBook(True)

        ComShare.MS.clsMsg.ShowMessage(Me, DATA_SAVED)
    End Sub

    '##############################################################################
    '　説明：スプレッド関数
    '##############################################################################

    '------------------------------------------------------------------------------
    '　機能：スプレッド初期設定
    '　引数：なし
    '　備考：
    '------------------------------------------------------------------------------
    Private Sub InitializeSpread()

        ' Both headers are hidden, so the sheet shows only its own cells.
        sprGakusyu.ActiveSheet.RowHeaderVisible = False
        sprGakusyu.ActiveSheet.ColumnHeaderVisible = False

        sprGakusyu.AutoClipboard = True
        ' Cells stay in edit mode, and typing does not replace the existing text.
        sprGakusyu.EditModePermanent = True
        sprGakusyu.EditModeReplace = False
        sprGakusyu.VerticalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Always
        sprGakusyu.HorizontalScrollBarPolicy = FarPoint.Win.Spread.ScrollBarPolicy.Never

        sprGakusyu.Font = New Font("ＭＳ ゴシック", 9, System.Drawing.FontStyle.Regular)

        'カラムの大きさ
        sprGakusyu.ActiveSheet.Columns(_ColHyoji).Width = 48
        sprGakusyu.ActiveSheet.Columns(_ColSubjectNm).Width = 104
        sprGakusyu.ActiveSheet.Columns(_ColKomoku).Width = 437
        ' Subject code and sort order are kept in the sheet at zero width and hidden, so code can
        ' still read them while the user does not see them.
        sprGakusyu.ActiveSheet.Columns(_ColSubjectCd).Width = 0
        sprGakusyu.ActiveSheet.Columns(_ColKyokaSort).Width = 0
        sprGakusyu.ActiveSheet.Columns(_ColKomokuFontSize).Width = 60
        sprGakusyu.ActiveSheet.Columns(_ColKomokuMeyasu).Width = 60
        sprGakusyu.ActiveSheet.Columns(_ColHyokaFontSize).Width = 60
        sprGakusyu.ActiveSheet.Columns(_ColHyokaMeyasu).Width = 60

        '教科コード、教科ソートを非表示
        sprGakusyu.ActiveSheet.Columns(_ColSubjectCd).Visible = False
        sprGakusyu.ActiveSheet.Columns(_ColKyokaSort).Visible = False


        'スプレットの枠
        sprGakusyu.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Separate

        'スプレット選択時枠を無効に
        sprGakusyu.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)

        '評価項目表示
        chkGakHyokaHyoji.Left -= 120


    End Sub

    '------------------------------------------------------------------------------
    '　機能：特別支援用　担任所見設定
    '　引数：なし
    '　備考：
    '------------------------------------------------------------------------------
    Private Sub SetTokugakuYosu()

        ' Rebuilds the whole grid for the grade and term in the combos: first the row count, then
        ' row heights, cell types and colours, and last the values from the list.
        Dim I As Integer
        Dim SaveData As TC_TOKUGAKU_YOSU_SAVE
        Dim DataList As List(Of TC_TOKUGAKU_YOSU_SAVE)

        '現在選択中のデータを取得
        DataList = L_TOKUGAKU_YOSU.FindListEx(cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)

        'スプレッドに表示されている行を全て削除する
        sprGakusyu_Sheet1.RowCount = DataList.Count + 1

        '各データ行の高さを初期化
        For iCntRow = 1 To sprGakusyu.ActiveSheet.RowCount - 1
            ' There is one more row than there are records because row 0 holds no record. For
            ' example, 5 records give rows 0 to 5 with data in rows 1 to 5, each set to height 27.
            sprGakusyu.ActiveSheet.Rows(iCntRow).Height = 27
        Next

        'スプレットの詳細部分を作成する
        For i = 1 To sprGakusyu.ActiveSheet.RowCount - 1

            ' Every data row gets the same cell types: a centred display checkbox, subject name
            ' and item text cells, and four number cells for the two font sizes and two guide
            ' values.
            With sprGakusyu
                '表示/非表示
                .CustomCellSetCheck(i, _ColHyoji, _
                                            CellHorizontalAlignment.Center, CellVerticalAlignment.Center, _
                                            False, False)

                sprGakusyu.ActiveSheet.Cells(i, _ColHyoji).BackColor = G_CLR_Midashi
                ' The checkbox cell gets the heading colour, and its ChangeBackColor setting is
                ' turned off.
                CType(sprGakusyu.ActiveSheet.Cells(i, _ColHyoji).CellType, ComSpread.CustomCheckBoxCellType).ChangeBackColor = False

                '教科名
                .CustomCellSetText(i, _ColSubjectNm, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, _
                                 FarPoint.Win.TextOrientation.TextHorizontal, False, False, _
                                 "ＭＳ ゴシック", 9, _
                                 FontStyle.Regular, ImeMode.Hiragana, True, False)
                sprGakusyu.ActiveSheet.Cells(i, _ColSubjectNm).BackColor = G_CLR_Midashi

                '項目名
                .CustomCellSetText(i, _ColKomoku, CellHorizontalAlignment.Left, CellVerticalAlignment.Top, _
                                                FarPoint.Win.TextOrientation.TextHorizontal, True, True, _
                                                "ＭＳ ゴシック", 9, FontStyle.Regular, ImeMode.Hiragana, False, True, 180)

                '評価項目フォントサイズ
                .CustomCellSetNumber(i, _ColKomokuFontSize, _
                                    CellHorizontalAlignment.Right, CellVerticalAlignment.Center, _
                                    FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 99, _
                                    0, _
                                    "ＭＳ ゴシック", 10, FontStyle.Regular, ImeMode.Disable, _
                                    False, True)

                '評価項目目安
                .CustomCellSetNumber(i, _ColKomokuMeyasu, _
                                    CellHorizontalAlignment.Right, CellVerticalAlignment.Center, _
                                    FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 999, _
                                    0, _
                                    "ＭＳ ゴシック", 10, FontStyle.Regular, ImeMode.Disable, _
                                    False, True)

                '評価項目フォントサイズ
                .CustomCellSetNumber(i, _ColHyokaFontSize, _
                                    CellHorizontalAlignment.Right, CellVerticalAlignment.Center, _
                                    FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 99, _
                                    0, "ＭＳ ゴシック", 10, _
                                    FontStyle.Regular, ImeMode.Disable, _
                                    False, True)

                '評価項目目安
                .CustomCellSetNumber(i, _ColHyokaMeyasu, _
                                    CellHorizontalAlignment.Right, CellVerticalAlignment.Center, _
                                    FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 999, _
                                    0, _
                                    "ＭＳ ゴシック", 10, FontStyle.Regular, ImeMode.Disable, _
                                    False, True)

            End With
        Next

        'スプレッドサイズ設定
        mdlSpread.SetSpreadSize(sprGakusyu, 13)

        '背景色を保存
        sprGakusyu.CustomSaveBackColorAll()

        'スプレッドに値を設定
        Dim iRow As Integer

        ' Records are placed in list order from row 1. Each record object goes into the display
        ' cell's Tag before ShowData fills that row.
        iRow = 1
        For Each SaveData In DataList
            sprGakusyu_Sheet1.Cells(iRow, _ColHyoji).Tag = SaveData
            '表示
            ShowData(iRow)
            iRow = iRow + 1
        Next SaveData

        'スプレットBOOLSの枠を付ける。
        sprGakusyu.CustomCellSetLineOnly(0, _ColHyoji, _
                                         sprGakusyu.ActiveSheet.RowCount - 1, sprGakusyu.ActiveSheet.ColumnCount - 1, _
                                         Color.Black, 1, True, True, True, True)

    End Sub

End Class
