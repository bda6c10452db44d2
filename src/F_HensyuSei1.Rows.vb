' Fills and reads back an editable grid of daily-life items for a chosen year and term, and sets
' up the combo boxes, labels and option controls around it. SetSpreadCellInfo fetches the items,
' sizes the grid and attaches one item to each data row's tag; SetSeikatsuYosu then copies each
' tagged item into its row, and SaveSeikatsuYosu reads the rows back and passes them to the
' database update. Row 0 is never bound to an item, so every loop runs from row 1. The year
' combo's index plus one is the year number used throughout, so the combo must be filled before
' the other methods run.
Imports ComTeacher
Imports FarPoint.Win.Spread

Partial Public Class F_HensyuSei1
    Inherits TsutiSubForm


#Region "クラス関数 (共通)"
#Region "Spread設定"
    ''' <summary>
    '''  制作情報Spread行数設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSpreadCellInfo()
        ' The year and term numbers are the zero-based combo indices plus one, so the first item
        ' in each combo is year or term 1.
        Dim udtHensyuSpreadInfo As List(Of TC_SEIKATSU_YOSU_SAVE) = _
            L_SEIKATSU_YOSU.FindListEx(cmbSeiNen.SelectedIndex + 1, _
                                       cmbSeiGaki.SelectedIndex + 1)

        '制作情報のCountをRowCountへ
        sprSeikatsu_Sheet1.RowCount = udtHensyuSpreadInfo.Count + 1

        ' RowCount is set on sprSeikatsu_Sheet1 but read here through ActiveSheet, so both names
        ' must refer to the same sheet. With 4 items, RowCount is 5 and rows 1 to 4 are formatted.
        For intRow As Integer = 1 To sprSeikatsu.ActiveSheet.RowCount - 1

            '連番
            sprSeikatsu.CustomCellSetText(intRow, _ColRenban, CellHorizontalAlignment.Center, _
                                          CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, _
                                          False, False, "ＭＳ ゴシック", 9, FontStyle.Regular, _
                                          ImeMode.Disable, True, False)
            sprSeikatsu.ActiveSheet.Cells(intRow, _ColRenban).BackColor = G_CLR_Midashi

            '表示チェック
            sprSeikatsu.CustomCellSetCheck(intRow, _ColHyoji, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False, False)
            sprSeikatsu.ActiveSheet.Cells(intRow, _ColHyoji).BackColor = G_CLR_Midashi
            ' The cast works only because CustomCellSetCheck has just installed a
            ' CustomCheckBoxCellType in this cell; any other cell type would throw
            ' InvalidCastException here.
            CType(sprSeikatsu.ActiveSheet.Cells(intRow, _ColHyoji).CellType, ComSpread.CustomCheckBoxCellType).ChangeBackColor = False

            '追加レンバン
            sprSeikatsu.CustomCellSetText(intRow, _ColTsuikaRenban, CellHorizontalAlignment.Center, _
                                          CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, _
                                          False, False, "ＭＳ ゴシック", 9, FontStyle.Regular, _
                                          ImeMode.Hiragana, True, False)
            sprSeikatsu.ActiveSheet.Cells(intRow, _ColTsuikaRenban).BackColor = G_CLR_Midashi

            '項目名
            sprSeikatsu.CustomCellSetText(intRow, _ColKanten, CellHorizontalAlignment.Left, _
                                          CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.TextHorizontal, _
                                          True, True, "ＭＳ ゴシック", 9, FontStyle.Regular, _
                                          ImeMode.Hiragana, False, True, 50)

            '評価項目
            sprSeikatsu.CustomCellSetText(intRow, _ColKomoku, CellHorizontalAlignment.Left, _
                                          CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.TextHorizontal, _
                                          True, True, "ＭＳ ゴシック", 9, FontStyle.Regular, _
                                          ImeMode.Hiragana, False, True)

            'フォントサイズ
            sprSeikatsu.CustomCellSetNumber(intRow, _ColFontSize, CellHorizontalAlignment.Right, CellVerticalAlignment.Center, _
                                            FarPoint.Win.TextOrientation.TextHorizontal, False, 1, 99, 0, "ＭＳ ゴシック", 10, _
                                            FontStyle.Regular, ImeMode.Disable, False, True)

        Next intRow

        '画面に登録している制作情報の戻して設定
        For intRow As Integer = 1 To sprSeikatsu.ActiveSheet.RowCount - 1
            ' Row n holds list item n-1, so 4 items fill rows 1 to 4. ShowSeikatsuYosu and
            ' SaveSeikatsuYosu read their item from this tag, so this loop must run before either
            ' of them.
            sprSeikatsu_Sheet1.Cells(intRow, _ColRenban).Tag = udtHensyuSpreadInfo(intRow - 1)
            sprSeikatsu.ActiveSheet.Rows(intRow).Height = 27
        Next intRow

        SetSpreadSize(sprSeikatsu, 11)

        'セルタイプを設定していないセルのクリア
        sprSeikatsu.CustomCellSetLineOnly(0, _ColRenban, sprSeikatsu.ActiveSheet.RowCount - 1, _
                                          sprSeikatsu.ActiveSheet.ColumnCount - 1, Color.Black, 1, _
                                          True, True, True, True)

        '背景色を記憶
        sprSeikatsu.CustomSaveBackColorAll()

        'セルの位置を左上にする。
        sprSeikatsu.CustomSetLeftTopCell(True)

    End Sub
#End Region
#Region "生活様子の表示"
    ''' <summary>
    ''' 　生活様子の表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSeikatsuYosu()

        For IntRow As Integer = 1 To sprSeikatsu.ActiveSheet.RowCount - 1

            ' Each row is shown separately so that EnabledSpreadRow runs once per row.
            ShowSeikatsuYosu(IntRow)

        Next IntRow

    End Sub

    ''' <summary>
    ''' 生活様子の表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowSeikatsuYosu(ByVal intRow As Integer)
        ' The item comes from the tag set in SetSpreadCellInfo, not straight from the list.
        Dim udtTempSeiYosu As TC_SEIKATSU_YOSU_SAVE

        '一時退避している情報を取得(性格所見)
        udtTempSeiYosu = CType(sprSeikatsu_Sheet1.Cells(intRow, _ColRenban).Tag, _
                               TC_SEIKATSU_YOSU_SAVE)

        With sprSeikatsu_Sheet1

            'チェック制作
            If udtTempSeiYosu.HyojiFlg = 1 Then
                ' Only a flag of exactly 1 ticks the box; 0 or any other value leaves it unticked.
                .Cells(intRow, _ColHyoji).Value = True
            Else
                .Cells(intRow, _ColHyoji).Value = False
            End If

            '連番
            .Cells(intRow, _ColRenban).Value = intRow

            '追加連番
            .Cells(intRow, _ColTsuikaRenban).Value = udtTempSeiYosu.RenNo

            '項目
            .Cells(intRow, _ColKanten).Value = udtTempSeiYosu.Komoku

            '評価項目
            .Cells(intRow, _ColKomoku).Value = udtTempSeiYosu.Yosu

            'フォントサイズ
            .Cells(intRow, _ColFontSize).Value = udtTempSeiYosu.FontSize

        End With

        ' This must follow the assignments above, because it reads the tick box that was just set.
        EnabledSpreadRow(intRow)

    End Sub
#End Region

    ''' <summary>
    ''' チェックの状態でスプレッドシートの使用状態を切り替える
    ''' </summary>
    ''' <param name="intRow"></param>
    ''' <remarks></remarks>
    Private Sub EnabledSpreadRow(ByVal intRow As Integer)
        ' A cell is editable only when its row is ticked, the matching form-level check box is
        ' checked and the grid itself is enabled. If any one of these is false, the cell is
        ' disabled.
        With sprSeikatsu_Sheet1

            '項目
            If CType(.Cells(intRow, _ColHyoji).Value, Boolean) AndAlso chkSeiKantenHyoji.Checked AndAlso sprSeikatsu.Enabled Then
                EnabledSpreadCell(sprSeikatsu, intRow, _ColKanten, True)
            Else
                EnabledSpreadCell(sprSeikatsu, intRow, _ColKanten, False)
            End If

            '評価項目
            If CType(.Cells(intRow, _ColHyoji).Value, Boolean) AndAlso chkSeiHyokaHyoji.Checked AndAlso sprSeikatsu.Enabled Then
                EnabledSpreadCell(sprSeikatsu, intRow, _ColKomoku, True)
            Else
                EnabledSpreadCell(sprSeikatsu, intRow, _ColKomoku, False)
            End If

        End With

        '背景色を記憶
        sprSeikatsu.CustomSaveBackColorRow(intRow)

    End Sub

#End Region


#Region "コントロールの設定"

#Region "ComboBox作成"
    ''' <summary>
    ''' ComboBox作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateComboBox()

        '年度コンボボックスの作成
        With cmbSeiNen
            .Items.Clear()
            For i As Integer = 1 To 6 Step 1
                ' StrConv with Wide turns the digit into its full-width form, so 3 becomes "３年".
                .Items.Add(StrConv(i.ToString, VbStrConv.Wide) & "年")
            Next
            ' G_Gakunen is used as a 1-based year, so it must be between 1 and 6; any other value
            ' makes the SelectedIndex assignment throw.
            .SelectedIndex = G_Gakunen - 1
        End With

        '学期
        Call SetGakiComboBox(cmbSeiGaki, False, False)

        '学期所見の記号にする種類
        If G_Page(G_Gakunen).SEIKATSU.Report = EnumReport.Nenkan AndAlso _
            G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.HeaderKihon.NenkanHyokaFlg Then
            ' The second argument is True only for an annual report whose annual-evaluation flag
            ' is set.
            Call SetGakiComboBox(cmbSeiHyokaKigoGakki, True, False)
        Else
            Call SetGakiComboBox(cmbSeiHyokaKigoGakki, False, False)
        End If
        cmbSeiGaki.SelectedIndex = G_Gaki - 1

        ' A value of 9 selects the last item in the symbol-term combo. Any other value is treated
        ' as a 1-based term number.
        If G_SeikatsuGaki = 9 Then
            '学期所見の記号にする種類
            cmbSeiHyokaKigoGakki.SelectedIndex = _
            cmbSeiHyokaKigoGakki.Items.Count - 1
        Else
            'フォーム設定時の学期にする
            cmbSeiHyokaKigoGakki.SelectedIndex = G_SeikatsuGaki - 1
        End If

        '評価列数コンボボックスの作成
        With cmbSeiHyokaRetsuSu
            .Items.Clear()
            .Items.Add("２")
            .Items.Add("３")
            ' Index 0 means two evaluation columns and index 1 means three, which is the default.
            ' SetControl branches on this index.
            .SelectedIndex = 1
        End With

    End Sub
#End Region

#Region "年度選択"
    ''' <summary>
    ''' 年度により年間表示・学期表示を制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNenkanControl()

        ' The selected year's page decides the layout. For an annual report there is no term to
        ' choose, so the term combo is locked on its first item.
        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.Report = EnumReport.Nenkan Then
            cmbSeiGaki.Enabled = False
            cmbSeiGaki.SelectedIndex = 0
            lblSeiGakkiNow.Visible = True

            ' Under the three-term system the user picks a drawing term with radio buttons.
            ' Otherwise a single check box is shown in their place.
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then

                '学期制が3学期制の場合

                '学期描写状況
                rdbGakkiDraw1.Visible = True
                rdbGakkiDraw2.Visible = True
                rdbGakkiDraw3.Visible = True
                chkSeiGakkiNow.Visible = False

                With G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.HeaderKihon
                    ' If the stored drawing type matches none of the three cases, this code checks
                    ' no radio button.
                    Select Case .GakkiDrawType
                        Case EnumGakkiDrawType.Gakki1
                            rdbGakkiDraw1.Checked = True
                        Case EnumGakkiDrawType.Gakki2
                            rdbGakkiDraw2.Checked = True
                        Case EnumGakkiDrawType.Gakki3
                            rdbGakkiDraw3.Checked = True
                    End Select

                End With

                ' The label text is built from the radio button states just set above.
                Call SetGakiDrawText(lblSeiGakkiNow, rdbGakkiDraw1.Checked, rdbGakkiDraw2.Checked, rdbGakkiDraw3.Checked)

            Else

                '学期制が2学期制の場合

                '学期描写状況
                rdbGakkiDraw1.Visible = False
                rdbGakkiDraw2.Visible = False
                rdbGakkiDraw3.Visible = False
                chkSeiGakkiNow.Visible = True

                Call SetGakiNowText(lblSeiGakkiNow)

            End If
        Else
            ' For a per-term report the term combo can be used, and all drawing-term controls are
            ' hidden.
            cmbSeiGaki.Enabled = True
            '学期描写状況
            rdbGakkiDraw1.Visible = False
            rdbGakkiDraw2.Visible = False
            rdbGakkiDraw3.Visible = False
            chkSeiGakkiNow.Visible = False
            lblSeiGakkiNow.Visible = False

        End If

        '年間評価の評価項目の表示切替
        If Not (G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.Report <> EnumReport.Gakki AndAlso _
            G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.HeaderKihon.NenkanHyokaFlg) Then
            ' The annual-item label and text box are shown only when the report is not per-term
            ' and the annual-evaluation flag is set; in every other case they are hidden.
            lblSeiHyokaNenkomoku.Visible = False
            txtSeiHyokaNenkomoku.Visible = False
        Else
            lblSeiHyokaNenkomoku.Visible = True
            txtSeiHyokaNenkomoku.Visible = True
        End If

    End Sub
#End Region

#End Region

#Region "変更内容を保存"
    Private Sub SaveSeikatsuYosu()

        Dim udtSeiYosu As TC_SEIKATSU_YOSU_SAVE

        ' Each data row is read back through the item kept in its ColRenban tag.
        For intRow As Integer = 1 To sprSeikatsu_Sheet1.RowCount - 1

            With sprSeikatsu_Sheet1

                '性格所見
                udtSeiYosu = CType(.Cells(intRow, _ColRenban).Tag, TC_SEIKATSU_YOSU_SAVE)

                'チェック
                If .Cells(intRow, _ColHyoji).Value Then
                    ' A ticked box is saved as 1 and an unticked one as 0, matching the rule in
                    ' ShowSeikatsuYosu.
                    udtSeiYosu.HyojiFlg = 1
                Else
                    udtSeiYosu.HyojiFlg = 0
                End If

                '項目
                udtSeiYosu.Komoku = CStr(.Cells(intRow, _ColKanten).Value)

                'フォントサイズ
                udtSeiYosu.FontSize = CInt(.Cells(intRow, _ColFontSize).Value)

                '評価項目
                udtSeiYosu.Yosu = CStr(.Cells(intRow, _ColKomoku).Value)

                '並び順
                udtSeiYosu.Sort = intRow

            End With

        Next intRow

        ' The position of each row in the grid was written to Sort above, before this call for the
        ' selected year and term.
        L_SEIKATSU_YOSU.Sort(cmbSeiNen.SelectedIndex + 1, _
                             cmbSeiGaki.SelectedIndex + 1)

        '学年の変更内容をDBへ反映
        Call UpdateEntity(False, cmbSeiNen.SelectedIndex + 1, False, 3, "生活_学校生活のようす", False)
        '学級の変更内容をDBへ反映
        Call UpdateEntity(False, G_Gakunen, False, 3, "生活_学校生活のようす", True)

    End Sub

#End Region


    ''' <summary>
    ''' 評価列数によりレイアウトを変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetControl()

        ' An index outside 0 and 1, such as -1 when nothing is selected, leaves the layout
        ' unchanged.
        Select Case cmbSeiHyokaRetsuSu.SelectedIndex

            Case 0 '2列

                gpbSeiRetsu2Type.Visible = True

                Select Case True
                    ' Type 1 gives grade A its own text and shares the second text between B and
                    ' C. The third text box is disabled.
                    Case rdbRetsu2Type1.Checked

                        lblHyoukaA.Text = "　　Ａ="
                        lblHyoukaB.Text = "ＢとＣ="
                        lblHyoukaC.Text = "　　　 "

                        txtSeiHyokaBunA.Enabled = True
                        txtSeiHyokaBunB.Enabled = True
                        txtSeiHyokaBunC.Enabled = False

                    ' Type 2 shares the first text between A and B and gives C the second. As with
                    ' type 1, the third text box is disabled.
                    Case rdbRetsu2Type2.Checked

                        lblHyoukaA.Text = "ＡとＢ="
                        lblHyoukaB.Text = "　　Ｃ="
                        lblHyoukaC.Text = "　　　 "

                        txtSeiHyokaBunA.Enabled = True
                        txtSeiHyokaBunB.Enabled = True
                        txtSeiHyokaBunC.Enabled = False
                    Case rdbRetsu2Type0.Checked
                        ' When type 0 is checked, this pass only switches the choice to type 1 and
                        ' leaves the labels and text boxes as they were.
                        rdbRetsu2Type1.Checked = True
                End Select

            Case 1 '3列

                gpbSeiRetsu2Type.Visible = False

                ' With three columns, each grade has its own label and all three text boxes can be
                ' edited.
                lblHyoukaA.Text = "　　Ａ="
                lblHyoukaB.Text = "　　Ｂ="
                lblHyoukaC.Text = "　　Ｃ="

                txtSeiHyokaBunA.Enabled = True
                txtSeiHyokaBunB.Enabled = True
                txtSeiHyokaBunC.Enabled = True

        End Select

    End Sub

End Class
