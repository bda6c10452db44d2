' Event handlers for a settings form that edits the SEIKATSU part of G_Page for one year, chosen
' by cmbSeiNen, and one key in G_SeikatsuGaki (1, 2, 3 or 9). Form_Load picks the key, fills the
' combos and the spread, and backs up the column counts; after that, the year and key combos save
' the current view before they rebuild it. Any SeikatsuRetsuSu entry of 1 marks the symbol type,
' and 2 or more is a text column count. SeikatsuRetsuSuSave keeps the last text count so it can be
' restored. The shared _LoadFlag is set while controls are changed in code, so handlers only
' refresh the screen and skip writing data or calling UpdateEntity.
Option Explicit On

Imports ComShare.MS

Partial Public Class F_HensyuSei1
    Inherits TsutiSubForm

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens the form at the owner's top-left corner, so Owner must be set before the form
        ' loads.
        [Location] = New Point(Me.Owner.Location.X, Me.Owner.Location.Y)

        ' The key starts as G_Gaki, but one case below moves the last key to 9.
        G_SeikatsuGaki = G_Gaki

        If G_Page(G_Gakunen).SEIKATSU.Report = EnumReport.Nenkan AndAlso
            G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.HeaderKihon.NenkanHyokaFlg AndAlso
            G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.HeaderKihon.RetsuNenType = EnumRetsuNenType.Col1_2_Nen Then
            '小学校1～2年の列２分割時は年間の評価のみ入力
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                ' In the three-key system, key 3 maps to 9; otherwise key 2 maps to 9.
                If G_Gaki = 3 Then G_SeikatsuGaki = 9
            Else
                If G_Gaki = 2 Then G_SeikatsuGaki = 9
            End If
        End If

        'コンボボックスセット
        CreateComboBox()

        ' Both group box titles name the key being edited, so they are rebuilt wherever
        ' G_SeikatsuGaki changes.
        gpbSeiHyokaRetsuSu.Text = "評価列の設定(" + GetGakiMei(G_SeikatsuGaki) + ")"
        gpbSeiHyokaSetsumei.Text = "評価の説明(" + GetGakiMei(G_SeikatsuGaki) + ")"

        ' btnSeiZengaki stays disabled for Nenkan reports and when G_Gaki is 1.
        If G_Page(G_Gakunen).SEIKATSU.Report = EnumReport.Nenkan OrElse
            G_Gaki = 1 Then
            btnSeiZengaki.Enabled = False
        End If
        ' Property copy is offered for every G_Gaki value except 1.
        If G_Gaki = 1 Then
            btnCopyProperty.Enabled = False
        Else
            btnCopyProperty.Enabled = True
        End If

        SetNenkanControl()

        '区分割り付け指定された場合、初期化
        For Each i In {1, 2, 3, 9}
            ' Every key's Retsu2Type of A_B_C becomes A_BC before the spread is built, so this
            ' form never shows A_B_C.
            If G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.DetailGakki(i).Retsu2Type = Enum2RetsuType.A_B_C Then
                G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.DetailGakki(i).Retsu2Type = Enum2RetsuType.A_BC
            End If
        Next
        SetGakunen(G_Gakunen)
        InitializeSet()

        ' The flag stays set from here to the end of the load. The combo and radio changes below
        ' then only refresh controls and write nothing back.
        _LoadFlag = True

        cmbKintoWari.Items.Clear()
        ' Ten entries: index 0 is no spacing, index 1 is spacing with no margin, and indexes 2 to
        ' 9 add 1 to 8 characters of margin.
        Dim sKintoRange() As String = {"均等割付なし",
                                       "均等割付(前後余白なし)", "均等割付(前後余白1文字)",
                                       "均等割付(前後余白2文字)", "均等割付(前後余白3文字)",
                                       "均等割付(前後余白4文字)", "均等割付(前後余白5文字)",
                                       "均等割付(前後余白6文字)", "均等割付(前後余白7文字)",
                                       "均等割付(前後余白8文字)"}
        For Each s As String In sKintoRange
            cmbKintoWari.Items.Add(s)
        Next s
        ' The stored value is the index minus 1, so -1 means no spacing; for example, a stored 2
        ' gives index 3, the 2-character margin. This assignment runs
        ' cmbKintoWari_SelectedIndexChanged, which ignores _LoadFlag, writes the value back and
        ' calls UpdateEntity. Any index other than 0 also forces left alignment.
        cmbKintoWari.SelectedIndex = G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.DetailKihon.KantenKintoWarituke + 1

        InitializeSpread()
        SetSpreadCellInfo()
        SetSeikatsuYosu()

        ' The column counts are copied only after the spread and data are loaded, so the radio and
        ' combo handlers have a saved count to fall back on.
        G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSuSave(1) = G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSu(1)   '上書きされないようにバックアップ
        G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSuSave(2) = G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSu(2)
        G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSuSave(3) = G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSu(3)
        G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSuSave(9) = G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSu(9)

        ' Checking a radio raises rdbSeiHyokaType_CheckedChanged, which only changes which
        ' controls are enabled while _LoadFlag is set.
        If G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) = 1 Then
            rdbSeiHyokaTypeKigo.Checked = True
            gpbSeiHyokaRetsuSu.Enabled = False
        Else
            rdbSeiHyokaTypeBun.Checked = True
            gpbSeiHyokaRetsuSu.Enabled = True
        End If
        ' For text types the combo index is the count minus 2, so a count of 2 gives index 0 and a
        ' count of 3 gives index 1.
        If G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) <> 1 Then
            cmbSeiHyokaRetsuSu.SelectedIndex = G_Page(G_Gakunen).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) - 2
        End If

        ' The description controls work for keys 1 to 3 only, never for key 9.
        If Not G_SeikatsuGaki = 9 Then
            chkSeiHyokaSetsumeiUmu.Enabled = True
            txtSeiHyokaSetsumei.Enabled = True
            txtSeiHyokaSetsumeiFontSize.Enabled = True
        Else
            chkSeiHyokaSetsumeiUmu.Enabled = False
            txtSeiHyokaSetsumei.Enabled = False
            txtSeiHyokaSetsumeiFontSize.Enabled = False
        End If

        _LoadFlag = False

    End Sub

    Private Sub cmbSeiGaki_SelectIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSeiGaki.SelectedIndexChanged
        ' Programmatic selection during a load or a rebuild must not save half-built data.
        If _LoadFlag = True Then Exit Sub

        ' The data shown for the old selection is saved first, because InitializeSet and
        ' SetSeikatsuYosu below replace what is on screen.
        SaveSeikatsuYosu()

        'ボタンの活性化
        If G_Page(G_Gakunen).SEIKATSU.Report = EnumReport.Gakki Then
            ' Only Gakki reports change btnSeiZengaki here; for other reports it keeps its current
            ' state.
            If cmbSeiGaki.SelectedIndex + 1 = 1 Then
                btnSeiZengaki.Enabled = False
            Else
                ' G_Page is indexed by year, which is the cmbSeiNen index plus 1.
                btnSeiZengaki.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
            End If
        End If

        ' The flag is set around the rebuild, so combo events raised by InitializeSet do not write
        ' back.
        _LoadFlag = True

        InitializeSet()

        chkSeiKantenHyoji.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        chkSeiHyokaHyoji.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        SetSpreadCellInfo()

        SetSeikatsuYosu()

        _LoadFlag = False

    End Sub

    Private Sub cmbSeiHyokaKigoGakki_SelectIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSeiHyokaKigoGakki.SelectedIndexChanged
        If _LoadFlag = True Then Exit Sub
        ' Before switching keys, a text column count for the old key is stored in
        ' SeikatsuRetsuSuSave, so it can be restored later.
        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) <> 1 Then
            G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki)
        End If
        ' The combo index plus 1 gives the key, and the entry after the last one maps to 9. For
        ' example, in the three-key system index 3 gives 4, which becomes 9; otherwise index 2
        ' gives 3, which becomes 9.
        G_SeikatsuGaki = CInt(cmbSeiHyokaKigoGakki.SelectedIndex) + 1

        If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
            If G_SeikatsuGaki = 4 Then G_SeikatsuGaki = 9
        Else
            If G_SeikatsuGaki = 3 Then G_SeikatsuGaki = 9
        End If

        gpbSeiHyokaRetsuSu.Text = "評価列の設定(" + GetGakiMei(G_SeikatsuGaki) + ")"
        gpbSeiHyokaSetsumei.Text = "評価の説明(" + GetGakiMei(G_SeikatsuGaki) + ")"

        _LoadFlag = True

        ' A saved count of 1 (symbol type) shows index 1, which is 3 columns; any other count
        ' shows its count minus 2.
        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) = 1 Then
            cmbSeiHyokaRetsuSu.SelectedIndex = 1
        Else
            cmbSeiHyokaRetsuSu.SelectedIndex = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) - 2
        End If
        ' SetControl is called directly because the combo event above exits early while _LoadFlag
        ' is set.
        SetControl()
        ' Property copy is enabled only for keys 2 and 3.
        If Not G_SeikatsuGaki = 1 AndAlso Not G_SeikatsuGaki = 9 Then
            btnCopyProperty.Enabled = True
        Else
            btnCopyProperty.Enabled = False
        End If

        InitializeSet()

        _LoadFlag = False

        ' The description controls are set after the flag is cleared, to the same key-9 rule as in
        ' Form_Load.
        If Not G_SeikatsuGaki = 9 Then
            chkSeiHyokaSetsumeiUmu.Enabled = True
            txtSeiHyokaSetsumei.Enabled = True
            txtSeiHyokaSetsumeiFontSize.Enabled = True
        Else
            chkSeiHyokaSetsumeiUmu.Enabled = False
            txtSeiHyokaSetsumei.Enabled = False
            txtSeiHyokaSetsumeiFontSize.Enabled = False
        End If

    End Sub

    Private Sub cmbSeiNen_SelectIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSeiNen.SelectedIndexChanged
        If _LoadFlag Then Exit Sub

        ' Saves the previous year's data before cmbSeiNen points G_Page at the new year.
        SaveSeikatsuYosu()

        '年刊の設定
        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.Report = EnumReport.Nenkan AndAlso
            G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.HeaderKihon.NenkanHyokaFlg Then
            ' The key combo is refilled to match the new year's report type, and the current key
            ' is kept when it exists. These SelectedIndex changes run before the flag is set, so
            ' cmbSeiHyokaKigoGakki_SelectIndexChanged runs and recomputes G_SeikatsuGaki.
            SetGakiComboBox(cmbSeiHyokaKigoGakki, True, False)
            If G_SeikatsuGaki = 9 Then
                cmbSeiHyokaKigoGakki.SelectedIndex = cmbSeiHyokaKigoGakki.Items.Count - 1
            Else
                cmbSeiHyokaKigoGakki.SelectedIndex = G_SeikatsuGaki - 1
            End If
        Else
            SetGakiComboBox(cmbSeiHyokaKigoGakki, False, False)
            If G_SeikatsuGaki = 9 Then
                ' Key 9 is not kept for a year without this setting. Setting the key to 1 directly
                ' keeps it at 1 even when no change event ran.
                cmbSeiHyokaKigoGakki.SelectedIndex = 0
                G_SeikatsuGaki = 1
            Else
                cmbSeiHyokaKigoGakki.SelectedIndex = G_SeikatsuGaki - 1
            End If
        End If

        SetNenkanControl()

        _LoadFlag = True

        '区分割り付け指定された場合、初期化
        For Each i In {1, 2, 3, 9}
            If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(i).Retsu2Type = Enum2RetsuType.A_B_C Then
                G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(i).Retsu2Type = Enum2RetsuType.A_BC
            End If
        Next
        SetGakunen(cmbSeiNen.SelectedIndex + 1)
        InitializeSet()

        ' This runs the cmbKintoWari handler, which calls UpdateEntity for the newly selected
        ' year.
        cmbKintoWari.SelectedIndex = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailKihon.KantenKintoWarituke + 1

        If Not G_SeikatsuGaki = 9 Then
            chkSeiHyokaSetsumeiUmu.Enabled = True
            txtSeiHyokaSetsumei.Enabled = True
            txtSeiHyokaSetsumeiFontSize.Enabled = True
        Else
            chkSeiHyokaSetsumeiUmu.Enabled = False
            txtSeiHyokaSetsumei.Enabled = False
            txtSeiHyokaSetsumeiFontSize.Enabled = False
        End If


        ' For the symbol type the column combo is set to index 1 (3 columns), so the combo holds a
        ' valid text count if the user switches types.
        If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) = 1 Then
            rdbSeiHyokaTypeKigo.Checked = True
            cmbSeiHyokaRetsuSu.SelectedIndex = 1
        Else
            rdbSeiHyokaTypeBun.Checked = True
            cmbSeiHyokaRetsuSu.SelectedIndex = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) - 2
        End If

        ' Every editing control follows the new year's SeikatsuHensyuUmu.
        sprSeikatsu.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        chkSeiKantenHyoji.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        chkSeiHyokaHyoji.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        btnDefault.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        btnSeiDefault.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        ' Here the column group follows key 1's count, not the current key's count: it is disabled
        ' when that count is 1.
        gpbSeiHyokaRetsuSu.Enabled = If(G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(1) = 1, False, True)
        gpbSeiHyokaSetsumei.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        pnlSeiTitleAll.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        gpbSeiHyojiKomoku.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        chkSeiGakkiNow.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        If cmbSeiGaki.SelectedIndex = 0 Then
            btnSeiZengaki.Enabled = False
        Else
            btnSeiZengaki.Enabled = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuHensyuUmu
        End If
        SetSpreadCellInfo()
        SetSeikatsuYosu()

        _LoadFlag = False
    End Sub

    Private Sub cmbSeiHyokaRetsuSu_SelectIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSeiHyokaRetsuSu.SelectedIndexChanged
        ' SetControl runs before the flag check, so the layout follows the combo even during
        ' loads.
        SetControl()

        If _LoadFlag = True Then Exit Sub

        ' Index 0 stores 2 columns and index 1 stores 3, for the selected year and the current
        ' key.
        G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(G_SeikatsuGaki) = cmbSeiHyokaRetsuSu.SelectedIndex + 2

        UpdateEntity(False, G_Gakunen, False, 3, "生活_学校生活のようす", True)
    End Sub

    Private Sub rdbRetsu2Type1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbRetsu2Type1.CheckedChanged
        ' Only the layout refresh takes effect; nothing is stored for this radio.
        SetControl()

        If _LoadFlag = True Then Exit Sub
    End Sub

    Private Sub chkSei_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles chkSeiKantenHyoji.Click,
            chkSeiHyokaHyoji.Click,
            chkSeiTitle.Click,
            chkSeiHyojiKomoku.Click,
            chkSeiKantenCentering.Click,
            chkSeiGakkiNow.Click
        ' If both display boxes end up unchecked, the clicked box is checked again, whichever of
        ' the six it is. Sender is late-bound, so setting Checked depends on Option Strict being
        ' off.
        If Not chkSeiKantenHyoji.Checked And Not chkSeiHyokaHyoji.Checked Then
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.anc169, "表示")
            sender.Checked = True
        ElseIf sender Is chkSeiKantenCentering Then
            If chkSeiKantenCentering.Checked Then
                ' Centering and equal spacing exclude each other. Checking centering stores -1 and
                ' selects index 0; the combo handler then writes -1 again and calls UpdateEntity,
                ' and does not force left alignment.
                G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailKihon.KantenKintoWarituke = -1
                _LoadFlag = True
                cmbKintoWari.SelectedIndex = 0
                _LoadFlag = False
            End If
        End If
    End Sub

    Private Sub chkSeiHyoji_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeiHyokaHyoji.CheckedChanged, chkSeiKantenHyoji.CheckedChanged
        ' Re-checking the sender raises this event again; the second pass finds one box checked
        ' and refreshes the rows.
        If Not chkSeiKantenHyoji.Checked And Not chkSeiHyokaHyoji.Checked Then
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.anc169, "表示")
            sender.Checked = True
        Else
            ' Rows 1 to RowCount-1 are re-evaluated by EnabledSpreadRow; row 0 is not passed.
            For r As Integer = 1 To sprSeikatsu_Sheet1.RowCount - 1
                EnabledSpreadRow(r)
            Next r
        End If
    End Sub

    Private Sub rdbSeiHyokaType_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbSeiHyokaTypeBun.CheckedChanged, rdbSeiHyokaTypeKigo.CheckedChanged
        'イベントのダブルファイア対応
        If sender Is rdbSeiHyokaTypeKigo Then
            ' Switching radios raises this event twice, once for the radio losing its check and
            ' once for the one gaining it; only the checked radio's call goes on.
            If rdbSeiHyokaTypeKigo.Checked = False Then Exit Sub
        Else
            If rdbSeiHyokaTypeBun.Checked = False Then Exit Sub
        End If

        ' The type applies to all four keys together, not only the one shown.
        Dim gakiList() As Integer = {1, 2, 3, 9}

        If rdbSeiHyokaTypeKigo.Checked Then
            txtSeiHyokaKigoA.Enabled = True
            txtSeiHyokaKigoB.Enabled = True
            txtSeiHyokaKigoC.Enabled = True
            txtSeiHyoka.Enabled = True
            lblExcelMessage.Visible = True
            gpbSeiHyokaKigoBlankHyoki.Enabled = True
            gpbSeiHyokaRetsuSu.Enabled = False
        Else
            txtSeiHyokaKigoA.Enabled = False
            txtSeiHyokaKigoB.Enabled = False
            txtSeiHyokaKigoC.Enabled = False
            txtSeiHyoka.Enabled = False
            ' Outside a load, setting this combo runs its handler, which stores index + 2 for the
            ' current key; the loop below then sets the same value.
            If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) = 1 Then
                cmbSeiHyokaRetsuSu.SelectedIndex = 1
            Else
                cmbSeiHyokaRetsuSu.SelectedIndex = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(G_SeikatsuGaki) - 2
            End If
            lblExcelMessage.Visible = False
            gpbSeiHyokaKigoBlankHyoki.Enabled = False
            gpbSeiHyokaRetsuSu.Enabled = True
        End If

        If _LoadFlag = True Then Exit Sub

        '変更フラグ処理
        If rdbSeiHyokaTypeKigo.Checked Then
            ' Switching to symbols saves each key's count before setting it to 1 and turns on the
            ' description for every key.
            For Each i In gakiList
                G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(i) = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(i)
                G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(i) = 1
                G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(i).HyokaSetsumeiUmu = True
            Next
            chkSeiHyokaSetsumeiUmu.Checked = True
        Else
            For Each i In gakiList
                ' Switching back restores each saved count; a saved count of 1 or less becomes 3.
                ' For example, a saved 2 stays 2 and a saved 1 becomes 3.
                If G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(i) <= 1 Then
                    G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(i) = 3
                Else
                    G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSu(i) = G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuRetsuSuSave(i)
                End If
                G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailGakki(i).HyokaSetsumeiUmu = False
            Next
            chkSeiHyokaSetsumeiUmu.Checked = False
        End If

        UpdateEntity(False, G_Gakunen, False, 3, "生活_学校生活のようす", True)

    End Sub

    Private Sub cmbKintoWari_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbKintoWari.SelectedIndexChanged
        ' Writes index minus 1 even during a load, so -1 means no spacing and 0 to 8 are margin
        ' characters.
        G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailKihon.KantenKintoWarituke = cmbKintoWari.SelectedIndex - 1
        ' The caller's flag is saved and restored, so a caller that has already set it, such as
        ' the centering click, still has it set afterwards.
        Dim Flag As Boolean = _LoadFlag

        _LoadFlag = True

        ' Any spacing choice forces left alignment and clears centering.
        If Not cmbKintoWari.SelectedIndex = 0 Then
            G_Page(cmbSeiNen.SelectedIndex + 1).SEIKATSU.SeikatsuYosu.DetailKihon.KantenTextAlign = System.Drawing.ContentAlignment.MiddleLeft
            chkSeiKantenCentering.Checked = False
        End If
        _LoadFlag = Flag

        ' Persists for the year in cmbSeiNen, on every call, loading or not.
        UpdateEntity(False, cmbSeiNen.SelectedIndex + 1, False, 3, "生活_学校生活のようす", True)
    End Sub
End Class
