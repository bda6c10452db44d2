' Handles the option buttons that switch the SEIKATSU and SYURYOSYO pages between term-based
' (Gakki) and yearly (Nenkan) reporting, and the cover pattern A/B/C selector. Each handler writes
' the choice into the current grade's settings in G_Page(G_Gakunen), then refreshes the layout
' through UpdateEntity or MakeupEntities and the preview panel. The shared _LoadFlag marks changes
' made by code: while it is True, the handlers skip the settings update and refresh, so code can
' set radio buttons without re-entering this logic. The cover pattern handler saves a copy of the
' cover's entered content, reloads the pattern's layout from XML, and then copies that content
' back.
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports ComShare.clsComFunc
Imports ComShare.clsComNum
Imports ComShare.MS.clsMsg

Partial Public Class F_TsutiSakusei
    Inherits TsutiMainForm

    '********************************************************************************
    '
    '　機能：checkedChangedイベント
    '
    '　備考：
    '
    '********************************************************************************
    Private Sub rdbReport3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbSeiReportGakki.CheckedChanged, rdbSeiReportNenkan.CheckedChanged
        ' One handler serves both radio buttons, so sender is compared below to tell which was
        ' chosen.
        Dim r As ComControl.ComRadioButton = DirectCast(sender, ComControl.ComRadioButton)

        'チェックを外したときはイベント終了
        If r.Checked = False Then : Exit Sub : End If

        ' Visibility of the three yearly-only controls follows the choice even while _LoadFlag is
        ' True, so the panel matches a loaded setting; the page settings change only outside
        ' loading.
        If sender Is rdbSeiReportGakki Then
            Me.chkSeiSeikatsuNenkan.Visible = False
            Me.rdbSeiSeikatsuAll.Visible = False
            Me.rdbSeiSeikatsu.Visible = False
            If _LoadFlag = False Then
                ' In term mode the per-term display flag is cleared on every section of the page;
                ' the Nenkan branch sets the same flags back to True.
                G_Page(G_Gakunen).SEIKATSU.Report = EnumReport.Gakki
                '総合的な学習
                G_Page(G_Gakunen).SEIKATSU.SogoGakusyu.GakkiHyoji = False
                '外国語
                G_Page(G_Gakunen).SEIKATSU.Gaikokugo.GakkiHyoji = False
                '外国語活動
                G_Page(G_Gakunen).SEIKATSU.KoryuSyoken.GakkiHyoji = False
                '道徳
                G_Page(G_Gakunen).SEIKATSU.Dotoku.GakkiHyoji = False
                '総合所見　2019/07/27 ここから -------------------------------------->
                G_Page(G_Gakunen).SEIKATSU.SogoSyoken.GakkiHyoji = False
                '総合所見　2019/07/27 ここまで <--------------------------------------
                '特活（小学校）2010/03/09 Add Start
                G_Page(G_Gakunen).SEIKATSU.Tokkatsu.GakkiHyoji = False
                '特活（小学校）2010/03/09 Add End

                '通しは年間方式のみ扱うため追加 START 2011/10/13
                '通知表-連絡
                If G_Page(G_Gakunen).SEIKATSU.KateiRenraku.GakiNenkan = EnumGakiNenkan.自動 Then
                    ' KateiRenraku and Mitomein follow the report mode only when their own
                    ' GakiNenkan is 自動; any other value leaves their GakkiHyoji as it was. For
                    ' example, choosing Gakki with KateiRenraku on 自動 sets its GakkiHyoji to
                    ' False.
                    G_Page(G_Gakunen).SEIKATSU.KateiRenraku.GakkiHyoji = False
                End If
                '通知表-見とり
                If G_Page(G_Gakunen).SEIKATSU.Mitomein.GakiNenkan = EnumGakiNenkan.自動 Then
                    G_Page(G_Gakunen).SEIKATSU.Mitomein.GakkiHyoji = False
                End If
                '通しは年間方式のみ扱うため追加 END 2011/10/13
            End If
        Else
            ' Yearly mode shows the controls that the Gakki branch hid.
            Me.chkSeiSeikatsuNenkan.Visible = True
            Me.rdbSeiSeikatsuAll.Visible = True
            Me.rdbSeiSeikatsu.Visible = True
            If _LoadFlag = False Then
                G_Page(G_Gakunen).SEIKATSU.Report = EnumReport.Nenkan
                '総合的な学習
                G_Page(G_Gakunen).SEIKATSU.SogoGakusyu.GakkiHyoji = True
                '外国語
                G_Page(G_Gakunen).SEIKATSU.Gaikokugo.GakkiHyoji = True
                '外国語活動
                G_Page(G_Gakunen).SEIKATSU.KoryuSyoken.GakkiHyoji = True
                '道徳
                G_Page(G_Gakunen).SEIKATSU.Dotoku.GakkiHyoji = True
                '総合所見　2019/07/27 ここから -------------------------------------->
                G_Page(G_Gakunen).SEIKATSU.SogoSyoken.GakkiHyoji = True
                '総合所見　2019/07/27 ここまで <--------------------------------------
                '特活（小学校）2010/03/09 Add Start
                G_Page(G_Gakunen).SEIKATSU.Tokkatsu.GakkiHyoji = True
                '特活（小学校）2010/03/09 Add End


                '通しは年間方式のみ扱うため追加 START 2011/10/13
                '通知表-連絡
                If G_Page(G_Gakunen).SEIKATSU.KateiRenraku.GakiNenkan = EnumGakiNenkan.自動 Then
                    G_Page(G_Gakunen).SEIKATSU.KateiRenraku.GakkiHyoji = True
                End If
                '通知表-見とり
                If G_Page(G_Gakunen).SEIKATSU.Mitomein.GakiNenkan = EnumGakiNenkan.自動 Then
                    G_Page(G_Gakunen).SEIKATSU.Mitomein.GakkiHyoji = True
                End If
                '通しは年間方式のみ扱うため追加 END 2011/10/13

            End If
        End If
        ' During loading the handler stops here, after visibility is synced but before the
        ' selection reset and redraw.
        If _LoadFlag = True Then : Exit Sub : End If
        'プレビュー画面のグループ選択を初期(未設定)に
        Me.pnlPreview1.ClearSelection()
        ' Refreshes the current grade's layout; this call passes 3 where the SYURYOSYO handler
        ' passes 4, and that is the only argument that differs between the two calls.
        UpdateEntity(False, G_Gakunen, False, 3, String.Empty, True)
    End Sub


    '********************************************************************************
    '
    '　機能：checkedChangedイベント
    '
    '　備考：
    '
    '********************************************************************************
    Private Sub rdbReport4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbSyuReportGakki.CheckedChanged, rdbSyuReportNenkan.CheckedChanged
        ' Unlike the SEIKATSU handler, this one returns at once while loading, because it has no
        ' controls to show or hide.
        If _LoadFlag = True Then
            Exit Sub
        End If

        Dim r As ComControl.ComRadioButton = DirectCast(sender, ComControl.ComRadioButton)

        'チェックを外したときはイベント終了
        If r.Checked = False Then : Exit Sub : End If

        ' Only the report mode and the 自動-linked KateiRenraku and Mitomein flags change here; the
        ' other sections' display flags are not touched.
        If sender Is rdbSyuReportGakki Then
            G_Page(G_Gakunen).SYURYOSYO.Report = EnumReport.Gakki
            'START 2011/10/13
            '通知表-連絡
            If G_Page(G_Gakunen).SYURYOSYO.KateiRenraku.GakiNenkan = EnumGakiNenkan.自動 Then
                ' A GakiNenkan other than 自動 keeps its GakkiHyoji unchanged, just as on the
                ' SEIKATSU page.
                G_Page(G_Gakunen).SYURYOSYO.KateiRenraku.GakkiHyoji = False
            End If
            '通知表-見とり
            If G_Page(G_Gakunen).SYURYOSYO.Mitomein.GakiNenkan = EnumGakiNenkan.自動 Then
                G_Page(G_Gakunen).SYURYOSYO.Mitomein.GakkiHyoji = False
            End If
            'END 2011/10/13
        Else
            G_Page(G_Gakunen).SYURYOSYO.Report = EnumReport.Nenkan
            'START 2011/10/13
            '通知表-連絡
            If G_Page(G_Gakunen).SYURYOSYO.KateiRenraku.GakiNenkan = EnumGakiNenkan.自動 Then
                G_Page(G_Gakunen).SYURYOSYO.KateiRenraku.GakkiHyoji = True
            End If
            '通知表-見とり
            If G_Page(G_Gakunen).SYURYOSYO.Mitomein.GakiNenkan = EnumGakiNenkan.自動 Then
                G_Page(G_Gakunen).SYURYOSYO.Mitomein.GakkiHyoji = True
            End If
            'END 2011/10/13
        End If
        'プレビュー画面のグループ選択を初期(未設定)に
        Me.pnlPreview1.ClearSelection()
        ' The SEIKATSU handler makes the same call with 3 in this position.
        UpdateEntity(False, G_Gakunen, False, 4, String.Empty, True)
    End Sub

    '********************************************************************************
    '
    '　機能：checkedChangedイベント
    '
    '　備考：
    '
    '********************************************************************************
    Private Sub rdbHyoPattern_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbHyoPatternA.CheckedChanged, rdbHyoPatternB.CheckedChanged, rdbHyoPatternC.CheckedChanged
        ' Setting a pattern button from code with _LoadFlag raised ends here, which the No branch
        ' below depends on.
        If _LoadFlag = True Then
            Exit Sub
        End If
        ' The base RadioButton type is enough here, as only Checked is read.
        Dim r As System.Windows.Forms.RadioButton = DirectCast(sender, System.Windows.Forms.RadioButton)

        'チェックを外したときはイベント終了
        If r.Checked = False Then : Exit Sub : End If

        'データがある場合は確認メッセージ表示
        If ShowMessage(Me, メッセージID.SetumeiHyoshi) = Windows.Forms.DialogResult.No Then
            ' Declining puts back the button for the stored pattern. _LoadFlag is raised first so
            ' the CheckedChanged this causes returns at the top instead of asking again, and it
            ' must be lowered afterwards or every later handler would stay disabled.
            _LoadFlag = True
            Select Case G_Page(G_Gakunen).HYOSHI.Pattern
                Case EnumPattern.A
                    rdbHyoPatternA.Checked = True
                Case EnumPattern.B
                    rdbHyoPatternB.Checked = True
                Case EnumPattern.C
                    rdbHyoPatternC.Checked = True
            End Select
            _LoadFlag = False
            Exit Sub
        End If

        ' The existing cover layout entries are cleared before the new pattern's layout is loaded.
        G_Rectangle(G_Gakunen, 1).CONTROL.ClearEntity(G_Gakunen, 1, True)

        G_Page(G_Gakunen).HYOSHI.Ayumi.Setting = 0
        G_Page(G_Gakunen).HYOSHI.Image.Setting1 = 0
        G_Page(G_Gakunen).HYOSHI.Image.Setting2 = 0

        'ここでコピーしてからXMLから読み込み
        Dim mHyoshi As New TsutiHyoshi
        ' The copy must be taken before Pattern changes and before LoadXML overwrites HYOSHI; the
        ' text, titles, attendance and seal settings are later restored from it.
        mHyoshi.CopyProperty(G_Page(G_Gakunen).HYOSHI, True)

        If sender Is rdbHyoPatternA Then
            G_Page(G_Gakunen).HYOSHI.Pattern = EnumPattern.A
        ElseIf sender Is rdbHyoPatternB Then
            G_Page(G_Gakunen).HYOSHI.Pattern = EnumPattern.B
        Else
            G_Page(G_Gakunen).HYOSHI.Pattern = EnumPattern.C
        End If

        '読込みXML(表紙)
        Dim mFileName As String = TsutiXml.GetXmlFileName(True, String.Empty, G_System.SYSTEM.PaperType, G_Page(G_Gakunen).HYOSHI.Pattern)
        ' The file name depends on the paper type and the newly chosen pattern. This load fills
        ' the PAGE and RECTANGLE data of the HYOSHI section into G_Page and G_Rectangle; the next
        ' one loads only PAGE data into G_Base.
        TsutiXml.LoadXML(mFileName, G_Page, Nothing, G_Rectangle, Nothing, Nothing, {"PAGE", "RECTANGLE"}, {"HYOSHI"}, G_Gakunen)
        TsutiXml.LoadXML(mFileName, G_Base, Nothing, Nothing, Nothing, Nothing, {"PAGE"}, {"HYOSHI"}, G_Gakunen)

        ' These defaults are applied after the XML load so they override whatever the pattern file
        ' holds.
        G_Page(G_Gakunen).HYOSHI.Ayumi.FontName = "ＭＳ 明朝"
        G_Page(G_Gakunen).HYOSHI.Ayumi.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)
        G_Page(G_Gakunen).HYOSHI.GakunenKumi.KeisenType.Bottom = EnumLineWeight.Normal
        G_Page(G_Gakunen).HYOSHI.GakunenUmu = False
        G_Page(G_Gakunen).HYOSHI.KumiUmu = False

        ' Attendance ranges are reset on all three pages, not only on the cover.
        G_Page(G_Gakunen).HYOSHI.Syukketsu.InitializeHani()
        G_Page(G_Gakunen).SEIKATSU.Syukketsu.InitializeHani()
        G_Page(G_Gakunen).SYURYOSYO.Syukketsu.InitializeHani()
        G_Page.ConvertHyoshiNendo(2018, G_Gakunen)

        '児童名の上にふりがな罫線追加
        Dim mControl As TsutiRectangle = G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Find("表紙_児童情報_児童名")
        Dim mControlAdd As New TsutiRectangle(1)
        mControlAdd.Name = "表紙_児童情報_児童ふりがな"
        mControlAdd.Location = mControl.Location
        mControlAdd.Size = mControl.Size
        G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Add(mControlAdd)

        mControl = G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Find("表紙_児童名タイトル")
        mControlAdd = New TsutiRectangle(1)
        mControlAdd.Name = "表紙_児童ふりがなタイトル"
        mControlAdd.Location = mControl.Location
        mControlAdd.Size = mControl.Size
        G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Add(mControlAdd)

        mControl = G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Find("表紙_児童名")
        mControlAdd = New TsutiRectangle(1)
        mControlAdd.Name = "表紙_児童ふりがな"
        mControlAdd.Location = mControl.Location
        mControlAdd.Size = mControl.Size
        G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Add(mControlAdd)

        ' Furigana settings start as a copy of the child-name settings with their own title, and
        ' stay hidden until JidoFuriganaUmu is turned on.
        G_Page(G_Gakunen).HYOSHI.JidoFurigana.CopyProperty(G_Page(G_Gakunen).HYOSHI.Jido)
        G_Page(G_Gakunen).HYOSHI.JidoFurigana.Title = "児童ふりがな"
        G_Page(G_Gakunen).HYOSHI.JidoFuriganaColumnWidth = G_Page(G_Gakunen).HYOSHI.JidoColumnWidth
        G_Page(G_Gakunen).HYOSHI.JidoFuriganaUmu = False

        ' Only pattern C gets the changed borders and the moved attendance-number fields.
        If G_Page(G_Gakunen).HYOSHI.Pattern = EnumPattern.C Then
            '校章と年度の枠線を変更
            G_Page(G_Gakunen).HYOSHI.Nendo.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)
            G_Page(G_Gakunen).HYOSHI.Gako.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)

            '出席番号の位置をずらすため
            If G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then
                mControl = G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Find("表紙_出席番号タイトル")
                mControl.Location = New Point(188, 28)
                mControl.Size = New Size(24, 24)
                mControl = G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Find("表紙_出席番号")
                mControl.Location = New Point(212, 28)
                mControl.Size = New Size(32, 24)
            Else
                mControl = G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Find("表紙_出席番号タイトル")
                mControl.Location = New Point(268, 16)
                mControl.Size = New Size(40, 24)
                mControl = G_Rectangle(G_Gakunen).HYOSHI.CONTROL.Find("表紙_出席番号")
                mControl.Location = New Point(308, 16)
                mControl.Size = New Size(64, 24)
            End If
        End If
        ' Entered content from the saved copy is written over the pattern file's values, so
        ' switching patterns keeps what the user typed.
        G_Page(G_Gakunen).HYOSHI.Nendo.Text = mHyoshi.Nendo.Text
        G_Page(G_Gakunen).HYOSHI.Gako.Text = mHyoshi.Gako.Text
        G_Page(G_Gakunen).HYOSHI.Kocho.Text = mHyoshi.Kocho.Text
        G_Page(G_Gakunen).HYOSHI.Kocho.Title = mHyoshi.Kocho.Title
        G_Page(G_Gakunen).HYOSHI.Tannin.Title = mHyoshi.Tannin.Title
        G_Page(G_Gakunen).HYOSHI.Jido.Title = mHyoshi.Jido.Title
        G_Page(G_Gakunen).HYOSHI.SyussekiNo.Title = mHyoshi.SyussekiNo.Title
        G_Page(G_Gakunen).HYOSHI.Ayumi.Text = mHyoshi.Ayumi.Text
        G_Page(G_Gakunen).HYOSHI.KyoikuTarget.Text = mHyoshi.KyoikuTarget.Text
        G_Page(G_Gakunen).HYOSHI.KyoikuTarget.Title = mHyoshi.KyoikuTarget.Title
        G_Page(G_Gakunen).HYOSHI.YearTarget.Text = mHyoshi.YearTarget.Text
        G_Page(G_Gakunen).HYOSHI.YearTarget.Title = mHyoshi.YearTarget.Title
        G_Page(G_Gakunen).HYOSHI.Syukketsu.CopyProperty(mHyoshi.Syukketsu, False)
        ' The loop runs over the detail count after loading and reads the saved copy at the same
        ' index.
        For mCount As Integer = 0 To G_Page(G_Gakunen).HYOSHI.Syukketsu_Detail.Count - 1
            G_Page(G_Gakunen).HYOSHI.Syukketsu_Detail(mCount).CopyProperty(mHyoshi.Syukketsu_Detail(mCount))
        Next
        G_Page(G_Gakunen).HYOSHI.Mitomein.CopyDetailProperty(mHyoshi.Mitomein)
        G_Page(G_Gakunen).HYOSHI.MitomeinUmuKocho = mHyoshi.MitomeinUmuKocho
        G_Page(G_Gakunen).HYOSHI.MitomeinUmuTannin = mHyoshi.MitomeinUmuTannin
        G_Page(G_Gakunen).HYOSHI.MitomeinUmuHogosya = mHyoshi.MitomeinUmuHogosya

        '再表示　罫線とコントロールの同期
        G_Rectangle.Conversion(0)
        MakeupEntities(True, -1, False, 1, True)

        ' The flag is raised so that checking a report button and InitializeSet do not run the
        ' report handlers above.
        _LoadFlag = True
        If G_Page(G_Gakunen).HYOSHI.Report = EnumReport.Gakki Then
            rdbHyoReportGakki.Checked = True
        Else
            rdbHyoReportNenkan.Checked = True
        End If
        InitializeSet()
        _LoadFlag = False

        'プレビュー画面
        pnlPreview1.ClearSelection()
        ' The preview is redrawn from the origin after its selection is cleared.
        pnlPreview1.DrawEntity(New Point(0, 0))

    End Sub

End Class
