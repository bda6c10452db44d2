''' <summary>
''' A dialog that copies page layout from one grade to another grade, or to every grade, using the
''' shared globals G_Page, G_Entities, G_Tsuika and G_Yobi. Load fills the source combo with grades
''' 1 to 6 and the target combo with the same grades plus "全学年". Changing the source scans its four
''' pages for basic entities that sit off their original page, and if it finds one it forces all
''' page checkboxes on and locks them. Each of the three action buttons runs InputCheck, asks for
''' confirmation, then calls ProcExecute with flags that choose a full copy, an added-items-only
''' copy or a separate-page-items-only copy.
''' </summary>
Public Class F_SyoshikiCopy
    Inherits ComControl.ComForm

    ''' <summary>
    ''' Set to True while the Load handler fills the combos, and reset to False once both are
    ''' populated.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    Private Sub F_CLASS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'フォームの位置を決める
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + 112)

        '----------------------------
        'コンボボックスの設定
        '----------------------------
        With cmbGakunen1
            .Items.Clear()

            '学年コンボ設定
            For i As Integer = 1 To 6
                ' StrConv with VbStrConv.Wide turns the digit full-width, so the labels read "１年"
                ' to "６年".
                .Items.Add(StrConv(i.ToString, VbStrConv.Wide) & "年")
            Next
            ' Index is grade minus one, so G_Gakunen 3 selects "３年"; this assignment also raises
            ' SelectedIndexChanged, so the checkbox lock state is set up for the initial source
            ' grade.
            .SelectedIndex = G_Gakunen - 1
        End With

        With cmbGakunen2
            .Items.Clear()

            '学年コンボ設定
            For i As Integer = 1 To 6
                .Items.Add(StrConv(i.ToString, VbStrConv.Wide) & "年")
            Next

            '「全学年」をリストに加える
            .Items.Add("全学年")
            ' Index G_Gakunen selects the grade after the current one, for example 3 selects "４年",
            ' and 6 falls on "全学年" at index 6.
            .SelectedIndex = G_Gakunen
        End With

        _LoadFlag = False
    End Sub

    Private Sub cmbGakunen1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGakunen1.SelectedIndexChanged

        'コンボボックスから、コピーしようとしている用紙にすでにコピーされている項目があるかどうか調べる
        '　→Object.OriginalPage<>Object.EntityPage.PageNoであれば、コピーされている項目がある
        'コピーされているとき、該当する用紙のチェックボックスはチェックされて選択不可にする

        Dim blnCopiedFlg As Boolean = False
        For intPagNo As Integer = 1 To 4
            ' Source grade is SelectedIndex + 1, and pages 1 to 4 are 表紙, 学習, 生活 and 修了証, the same
            ' order as chkPage.
            For Each objEntity As Entity In G_Entities(cmbGakunen1.SelectedIndex + 1)(intPagNo).Buffer
                If objEntity.BasicEntity = True Then
                    If objEntity.OriginalPage <> objEntity.EntityPage.PageNo Then
                        blnCopiedFlg = True
                        ' Leaves only the inner For Each, so the outer loop still visits the
                        ' remaining pages, but the flag stays True.
                        Exit For
                    End If
                End If
            Next
        Next

        Dim chkPage() As CheckBox = {chkHyoshi, chkGakusyu, chkSeikatsu, chkSyuryosyo}

        For Each objChk As CheckBox In chkPage
            If blnCopiedFlg = True Then
                objChk.Checked = True
                objChk.Enabled = False
            Else
                ' With no copied item the boxes are only re-enabled; a check forced by an earlier
                ' source grade stays set until the user clears it.
                objChk.Enabled = True
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        'データチェック
        If InputCheck() = False Then Exit Sub

        ' Answering No returns before any data is changed.
        If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Kakunin, "書式のコピー") = System.Windows.Forms.DialogResult.No Then Exit Sub

        'データの更新
        Call ProcExecute(False, False)

        ' Completion message is shown only after ProcExecute returns, and then the dialog closes.
        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Company)

        Me.Close()
    End Sub

    Private Sub btnTsuikaOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTsuikaOnly.Click

        'データチェック
        If InputCheck() = False Then Exit Sub

        If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Kakunin, "追加項目のみの書式のコピー") = System.Windows.Forms.DialogResult.No Then Exit Sub

        'データの更新
        Call ProcExecute(True, False)

        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Company)

        Me.Close()
    End Sub

    Private Sub btnBetsuOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBetsuOnly.Click

        'データチェック
        If InputCheck() = False Then Exit Sub

        If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Kakunin, "別ページ項目のみの書式のコピー") = System.Windows.Forms.DialogResult.No Then Exit Sub

        'データの更新
        Call ProcExecute(False, True)

        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Company)

        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs its checks in order, and the first failing check shows its message, moves focus and
    ''' returns False.
    ''' </summary>
    Private Function InputCheck() As Boolean

        'データチェック
        If cmbGakunen1.SelectedIndex = cmbGakunen2.SelectedIndex Then
            '学年が同じ場合解除しない
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.GakunenDouitsu)
            cmbGakunen2.Focus()
            ' "全学年" is index 6 and can never equal a source index of 0 to 5, so this check catches
            ' only an explicit same-grade choice.
            Return False
        ElseIf G_System.SYSTEM.KakuteiFlg(1) = True Then
            '学年が確定している場合突き抜け不可
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.KakuteiZumi)
            cmbGakunen2.Focus()
            ' The confirmed state is read from KakuteiFlg(1), whatever grades are selected.
            Return False
        ElseIf chkHyoshi.Checked = False And chkGakusyu.Checked = False And chkSeikatsu.Checked = False And chkSyuryosyo.Checked = False Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.YoshiMisentaku)
            chkHyoshi.Focus()
            ' At least one of the four page checkboxes must be checked.
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Exactly one of the two flags is True for the partial modes, and both are False for a full
    ''' copy. Each checked page number is handled the same way, and UpdateEntity runs after every
    ''' checked page in all three modes.
    ''' </summary>
    Private Sub ProcExecute(ByVal blnTsuikaOnlyFlg As Boolean, ByVal blnBetsuOnlyFlg As Boolean)

        Dim intCopyFrom As Integer = cmbGakunen1.SelectedIndex + 1      'コピー元の学年
        Dim intCopyTo_From As Integer                                   'コピー先の学年ループ開始
        Dim intCopyTo_To As Integer                                     'コピー先の学年ループ終了

        '「全学年」が選択されていた場合、コピー先は以降全学年分実行
        If cmbGakunen2.SelectedIndex = 6 Then
            ' Source 2 with "全学年" gives targets 1 to 6, and the loop skips 2, so grades 1, 3, 4, 5
            ' and 6 are written.
            intCopyTo_From = 1
            intCopyTo_To = 6
        Else
            ' A single grade target makes the loop run once.
            intCopyTo_From = cmbGakunen2.SelectedIndex + 1
            intCopyTo_To = cmbGakunen2.SelectedIndex + 1
        End If

        ' Declared outside the target loop, so once any CopyTsuika call returns True, every later
        ' target grade also gets G_Yobi.CopyYobi.
        Dim blnTsuika As Boolean = False

        '複数学年対応　2D系は学年要素を追加　2012/07/23
        Call G_Entities.SetOrderNo(intCopyFrom)

        ' For each target grade, the steps are SetOrderNo on the target, the four checked-page
        ' blocks, CopyYobi when allowed, and a final SortByOrderNo so the target entities end up
        ' ordered after the copies.
        For intCopyTo As Integer = intCopyTo_From To intCopyTo_To
            ' Copying a grade onto itself is skipped, which matters only when "全学年" includes the
            ' source.
            If intCopyTo = intCopyFrom Then Continue For

            '複数学年対応　2D系は学年要素を追加　2012/07/23
            Call G_Entities.SetOrderNo(intCopyTo)

            '----------------------------
            '表紙(1)
            '----------------------------
            If chkHyoshi.Checked = True Then

                '追加項目「みコピーする」「別項目のみコピーする」選択の場合は標準項目はコピーしない
                If blnTsuikaOnlyFlg = False And blnBetsuOnlyFlg = False Then
                    'プロパティのコピー（ラインのコピー）
                    G_Page(intCopyTo).HYOSHI.CopyProperty(G_Page(intCopyFrom).HYOSHI, False)

                    '追加項目のラインのコピー
                    If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 1) = True Then blnTsuika = True

                    'オブジェクトのコピー
                    G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 1, False)
                Else
                    '「別項目のみコピーする」選択の場合
                    If blnBetsuOnlyFlg = True Then
                        '別項目のオブジェクトのコピー
                        G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 1, True)
                    ElseIf blnTsuikaOnlyFlg = True Then
                        '「追加項目のみコピーする」選択の場合
                        '追加項目のラインのコピー
                        If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 1) = True Then blnTsuika = True

                    End If
                End If

                '座標設定時の番号割り振り
                Call UpdateEntity(False, intCopyTo, False, 1, String.Empty, False)
            End If

            '----------------------------
            '学習(2)
            '----------------------------
            If chkGakusyu.Checked = True Then

                '追加項目「みコピーする」「別項目のみコピーする」選択の場合は標準項目はコピーしない
                If blnTsuikaOnlyFlg = False And blnBetsuOnlyFlg = False Then
                    'プロパティのコピー（ラインのコピー）
                    G_Page(intCopyTo).GAKUSYU.CopyProperty(G_Page(intCopyFrom).GAKUSYU)

                    '追加項目のラインのコピー
                    If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 2) = True Then blnTsuika = True

                    'オブジェクトのコピー
                    G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 2, False)
                Else
                    '「別項目のみコピーする」選択の場合
                    If blnBetsuOnlyFlg = True Then
                        '別項目のオブジェクトのコピー
                        G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 2, True)
                    ElseIf blnTsuikaOnlyFlg = True Then
                        '「追加項目のみコピーする」選択の場合
                        '追加項目のラインのコピー
                        If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 2) = True Then blnTsuika = True

                    End If
                End If

                '座標設定時の番号割り振り
                Call UpdateEntity(False, intCopyTo, False, 2, String.Empty, False)

            End If

            '----------------------------
            '生活(3)
            '----------------------------
            If chkSeikatsu.Checked = True Then

                '追加項目「みコピーする」「別項目のみコピーする」選択の場合は標準項目はコピーしない
                If blnTsuikaOnlyFlg = False And blnBetsuOnlyFlg = False Then
                    'プロパティのコピー（ラインのコピー）
                    G_Page(intCopyTo).SEIKATSU.CopyProperty(G_Page(intCopyFrom).SEIKATSU)

                    '追加項目のラインのコピー
                    If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 3) = True Then blnTsuika = True

                    'オブジェクトのコピー
                    G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 3, False)
                Else
                    ' In the partial modes page properties are never copied; separate-page mode
                    ' passes True to CopyLocationAndSize, and added-only mode calls only
                    ' CopyTsuika.
                    If blnBetsuOnlyFlg = True Then
                        '別項目のオブジェクトのコピー
                        G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 3, True)
                    ElseIf blnTsuikaOnlyFlg = True Then
                        '「追加項目のみコピーする」選択の場合
                        '追加項目のラインのコピー
                        If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 3) = True Then blnTsuika = True

                    End If
                End If

                '座標設定時の番号割り振り
                Call UpdateEntity(False, intCopyTo, False, 3, String.Empty, False)

            End If

            '----------------------------
            '修了証(4)
            '----------------------------
            If chkSyuryosyo.Checked = True Then

                '追加項目「みコピーする」「別項目のみコピーする」選択の場合は標準項目はコピーしない
                If blnTsuikaOnlyFlg = False And blnBetsuOnlyFlg = False Then
                    'プロパティのコピー（ラインのコピー）
                    G_Page(intCopyTo).SYURYOSYO.CopyProperty(G_Page(intCopyFrom).SYURYOSYO, False)

                    '追加項目のラインのコピー
                    If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 4) = True Then blnTsuika = True

                    'オブジェクトのコピー
                    G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 4, False)
                Else
                    ' Page 4 follows the same branching as pages 1 to 3. Like 表紙, its full copy
                    ' passes an extra False to CopyProperty.
                    If blnBetsuOnlyFlg = True Then
                        '別項目のオブジェクトのコピー
                        G_Entities.CopyLocationAndSize(intCopyFrom, intCopyTo, 4, True)
                    ElseIf blnTsuikaOnlyFlg = True Then
                        '「追加項目のみコピーする」選択の場合
                        '追加項目のラインのコピー
                        If G_Tsuika.CopyTsuika(intCopyFrom, intCopyTo, 4) = True Then blnTsuika = True

                    End If
                End If

                '座標設定時の番号割り振り
                Call UpdateEntity(False, intCopyTo, False, 4, String.Empty, False)
            End If

            'プロパティのコピー（予備項目）
            If blnBetsuOnlyFlg = False AndAlso blnTsuika = True Then
                '予備項目オブジェクトのコピー
                G_Yobi.CopyYobi(intCopyFrom, intCopyTo)
            End If

            'オブジェクトの並び順を整える
            G_Entities.Item(intCopyTo).SortByOrderNo()

        Next

    End Sub


End Class
