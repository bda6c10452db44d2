' Handles the preview panel's entity events and the form's tab, grade row, term combo and report
' radio buttons, and routes each change into the shared globals G_Gakunen, G_PageNo, G_Page and
' G_Entities. Most handlers follow the same order: update the global state, rebuild through
' UpdateEntity or InitializeSet, clear the selection, then redraw with DrawEntity. The _LoadFlag
' field is set to True around code that changes controls, so that CheckedChanged and
' SelectionChanged handlers which test it do not write those changes back to G_Page. The undo
' button is enabled by EntityModified and disabled by SelectionChanged and CancelUndo.
Option Explicit On

Imports System.Math
Imports ComShare.clsUtil
Imports ComShare.MS.clsMsg
Imports System.Runtime.InteropServices

Partial Public Class F_TsutiSakusei : Inherits TsutiMainForm

    '========================================================================================
    '　処理概要　: 書式印刷処理
    '========================================================================================
    Private Sub btnSyoshikiHaifu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyoshikiHaifu.Click

        ' The selection is cleared before the checks, so it is dropped even when one of the guards
        ' below stops the handler.
        pnlPreview1.ClearSelection()
        If chkKakutei.Checked = False Then
            ShowMessage(Me, 220)  '確定をしてから書式名を決めてください。
            Exit Sub
        End If
        If String.IsNullOrEmpty(lblSyoshiki.Text) Then
            ShowMessage(Me, 221) '書式名を入力してください。
            Exit Sub
        End If
        ' A filled-in label is not enough: _確定保存 must also be True, and this case shows the same
        ' message 221 as the empty-name case.
        If _確定保存 = False Then
            ShowMessage(Me, 221) '書式名を入力してください。
            Exit Sub
        End If
        Dim frm配布 As New F_SyoshikiHaifu
        Try
            frm配布.書式名 = lblSyoshiki.Text
            frm配布.ShowDialog(Me)
        Finally
            ' The dialog is disposed in the Finally block, so it is released even if setting 書式名
            ' or ShowDialog throws.
            If (Not frm配布 Is Nothing) Then
                frm配布.Dispose()
            End If
        End Try


    End Sub

    '========================================================================================
    '　機能　: 図形が更新したときに呼ばれる
    '　引数　: なし
    '　戻値　:なし
    '　備考　:
    '========================================================================================
    Private Sub pnlPreview_EntityModified() Handles pnlPreview1.EntityModified
        ' Enables undo after an edit; SelectionChanged and CancelUndo below turn it off again, so
        ' undo is offered only for edits made since the last selection change or cancel.
        btnUndo.Enabled = True
    End Sub

    '========================================================================================
    '　機能　: 選択が変わるときに呼ばれる
    '　引数　: なし
    '　戻値　:なし
    '　備考　:
    '========================================================================================
    Private Sub pnlPreview_SelectionChanged() Handles pnlPreview1.SelectionChanged
        btnUndo.Enabled = False
    End Sub

    '========================================================================================
    '　機能　: 図形をダブルクリックする時
    '　引数　: なし
    '　戻値　:なし
    '　備考　:
    '========================================================================================
    Private Sub pnlPreview_OpenEditor(ByVal prmRow As Integer, ByVal prmCol As Integer) Handles pnlPreview1.OpenEditor

        ' Only the first selected entity is used, so the event relies on at least one selection;
        ' an empty array would make index 0 throw IndexOutOfRangeException.
        Dim selectedEntities As Entity() = Me.pnlPreview1.選択図形
        Dim selectedEntity As Entity = selectedEntities(0)

        '「基本図形」なら、表紙１の編集メニューを開く
        If selectedEntity.BasicEntity = True Then

            ' The editor name is resolved in order: the entity's EditForm, then the row's form,
            ' then the column's form, so a column form wins over a row form. Example: prmRow=2,
            ' prmCol=-1, RowEditForm(2)="学習2" gives "学習2" even if EditForm is "学習1". A value of -1
            ' means no row or column.
            Dim strEditForm As String = selectedEntity.EditForm

            If prmRow <> -1 Then
                If String.IsNullOrEmpty(selectedEntity.Cells.RowEditForm(prmRow)) = False Then
                    strEditForm = selectedEntity.Cells.RowEditForm(prmRow)
                End If
            End If

            If prmCol <> -1 Then
                If String.IsNullOrEmpty(selectedEntity.Cells.ColEditForm(prmCol)) = False Then
                    strEditForm = selectedEntity.Cells.ColEditForm(prmCol)
                End If
            End If

            ' A name that matches no Case opens nothing, but the panel below is still redrawn.
            Select Case strEditForm
                Case "表紙1"
                    Me.btnHyoHensyu1_Click(Me.btnHyoHensyu1, EventArgs.Empty)

                Case "表紙2"
                    Me.btnHyoHensyu2_Click(Me.btnHyoHensyu1, EventArgs.Empty)

                Case "表紙3"
                    Me.btnHyoHensyu3_Click(Me.btnHyoHensyu1, EventArgs.Empty)

                Case "学習1"
                    Me.btnGakHensyu1_Click(Me.btnGakHensyu1, EventArgs.Empty)

                Case "学習2"
                    Me.btnGakHensyu2_Click(Me.btnGakHensyu2, EventArgs.Empty)

                Case "学習4"
                    Me.btnGakHensyu4_Click(Me.btnGakHensyu3, EventArgs.Empty)

                Case "学習5"
                    Me.btnGakHensyu5_Click(Me.btnGakHensyu5, EventArgs.Empty)

                Case "学習7"
                    Me.btnGakHensyu7_Click(Me.btnGakHensyu7, EventArgs.Empty)

                Case "学習8"
                    Me.btnGakHensyu8_Click(Me.btnGakHensyu8, EventArgs.Empty)

                Case "生活1"
                    Me.btnSeiHensyu1_Click(Me.btnSeiHensyu1, EventArgs.Empty)

                Case "生活2"
                    Me.btnSeiHensyu2_Click(Me.btnSeiHensyu2, EventArgs.Empty)

                Case "生活3"
                    Me.btnSeiHensyu3_Click(Me.btnSeiHensyu3, EventArgs.Empty)

                Case "生活4"
                    Me.btnSeiHensyu4_Click(Me.btnSeiHensyu4, EventArgs.Empty)

                Case "生活5"
                    Me.btnSeiHensyu5_Click(Me.btnSeiHensyu5, EventArgs.Empty)

                Case "生活6"
                    Me.btnSeiHensyu6_Click(Me.btnSeiHensyu6, EventArgs.Empty)

                Case "生活7"
                    Me.btnseiHensyu7_Click(Me.btnSeiHensyu7, EventArgs.Empty)

                Case "生活8"
                    Me.btnSeiHensyu8_Click(Me.btnSeiHensyu8, EventArgs.Empty)

                Case "生活9"
                    Me.btnSeiHensyu9_Click(Me.btnSeiHensyu9, EventArgs.Empty)

                Case "生活10"
                    Me.btnSeiHensyu10_Click(Me.btnSeiHensyu10, EventArgs.Empty)

                Case "生活11"
                    Me.btnSeiHensyu11_Click(Me.btnSeiHensyu11, EventArgs.Empty)

                Case "生活12"
                    Me.btnSeiHensyu12_Click(Me.btnSeiHensyu11, EventArgs.Empty)

                Case "修了証1"
                    Me.btnSyuHensyu1_Click(Me.btnSyuHensyu1, EventArgs.Empty)

                Case "修了証1"
                    Me.btnSyuHensyu1_Click(Me.btnSyuHensyu1, EventArgs.Empty)

                Case "修了証2"
                    Me.btnSyuHensyu2_Click(Me.btnSyuHensyu2, EventArgs.Empty)

                Case "修了証3"
                    Me.btnSyuHensyu3_Click(Me.btnSyuHensyu3, EventArgs.Empty)

                Case "修了証4"
                    Me.btnSyuHensyu4_Click(Me.btnSyuHensyu4, EventArgs.Empty)

                Case "修了証5"
                    Me.btnSyuHensyu5_Click(Me.btnSyuHensyu5, EventArgs.Empty)

                Case "修了証6"
                    Me.btnSyuHensyu6_Click(Me.btnSyuHensyu6, EventArgs.Empty)

                Case "修了証7"
                    Me.btnSyuHensyu7_Click(Me.btnSyuHensyu7, EventArgs.Empty)

                Case "修了証8"
                    Me.btnSyuHensyu8_Click(Me.btnSyuHensyu8, EventArgs.Empty)

            End Select

            ' Redraws after the editor handler returns, whatever the editor did.
            Me.pnlPreview1.DrawEntity(New Point(0, 0))
        Else
            ' Non-basic entities open an add dialog: a table opens F_Tsuika2 with the entity
            ' itself, anything else opens F_Tsuika1 with the detail found by the entity's Name in
            ' the current grade's G_Tsuika list.
            If selectedEntity.EntityType = Entity.図形タイプ.表 Then
                Using frm As New F_Tsuika2
                    frm.Entity = selectedEntity
                    ' The panel is redrawn only when the dialog returns OK.
                    If (frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
                        Me.pnlPreview1.DrawEntity(New Point(0, 0))
                    End If
                End Using
            Else
                Using frm As New F_Tsuika1
                    frm.TsuikaDetail = G_Tsuika(G_Gakunen).TsuikaDetail.Find(selectedEntity.Name)
                    If (frm.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
                        Me.pnlPreview1.DrawEntity(New Point(0, 0))
                    End If
                End Using
            End If

        End If

        ' The selection is cleared on every path, after the editor or dialog has closed.
        Me.pnlPreview1.ClearSelection()

    End Sub

    '========================================================================================
    '　処理概要　: 位置設定画面を開く
    '========================================================================================
    Private Sub EntityMove() Handles pnlPreview1.EntityMove

        Using frm As New F_PointSet
            Dim selectedEntities As Entity() = Me.pnlPreview1.選択図形

            ' In 縮小 zoom the dialog gets twice the displayed panel size, e.g. a 400x300 panel is
            ' passed as 800x600; in other zoom modes the size is passed unchanged.
            If Me.pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.縮小 Then
                frm.パネルサイズ = New Size(Me.pnlPreview1.Size.Width * 2, Me.pnlPreview1.Size.Height * 2)
            Else
                frm.パネルサイズ = Me.pnlPreview1.Size
            End If

            frm.Entity = selectedEntities(0)
            frm.Preview = Me.pnlPreview1

            ' The dialog result is not checked: the entity location is refreshed and the panel
            ' redrawn whether the dialog was confirmed or cancelled.
            frm.ShowDialog(Me)

            Me.pnlPreview1.UpdateEntityLocation()
            Me.pnlPreview1.DrawEntity(New Point(0, 0))
        End Using

    End Sub

    '========================================================================================
    '　機能　: 図形を非表示にする
    '　引数　: row - 表の場合、非表示にする行,col - 表の場合、非表示にする列（表以外は-1）
    '　戻値　: なし
    '　備考　:
    '========================================================================================
    Private Sub EntityUnvisible(ByVal prmRow As Integer, ByVal prmCol As Integer) Handles pnlPreview1.EntityUnvisible

        Dim selectedEntities As Entity() = Me.pnlPreview1.選択図形
        Dim selectedEntity As Entity = selectedEntities(0)

        '非表示にする
        Dim info As Object
        ' Gets the page settings object for the current grade and the entity's OriginalPage. It is
        ' typed as Object, so SetProperty below sets properties on it by name.
        info = G_Page(G_Gakunen, selectedEntity.OriginalPage)

        ' Resolves which properties to hide with the same entity, then row, then column override
        ' order used for the editor name in pnlPreview_OpenEditor.
        Dim unvisibleProperty As String = selectedEntity.VisibleProperty

        If prmRow <> -1 Then
            If String.IsNullOrEmpty(selectedEntity.Cells.RowVisibleProperty(prmRow)) = False Then
                unvisibleProperty = selectedEntity.Cells.RowVisibleProperty(prmRow)
            End If
        End If

        If prmCol <> -1 Then
            If String.IsNullOrEmpty(selectedEntity.Cells.ColVisibleProperty(prmCol)) = False Then
                unvisibleProperty = selectedEntity.Cells.ColVisibleProperty(prmCol)
            End If
        End If

        ' The property string is comma-separated, and each name in it is set to False. Example:
        ' "A,B" sets both A and B to False on the page object.
        For Each p As String In unvisibleProperty.Split(",")
            SetProperty(info, p, False)
        Next
        ' Rebuilds only the entity's original page of the current grade, then InitializeSet
        ' refreshes the form from the changed settings.
        UpdateEntity(False, G_Gakunen, False, selectedEntity.OriginalPage)

        Call Me.InitializeSet()

        Me.pnlPreview1.ClearSelection()
        ' Passing Nothing for a Point structure gives the default Point(0, 0), the same origin the
        ' other handlers pass.
        Me.pnlPreview1.DrawEntity(Nothing)

    End Sub

    '========================================================================================
    '　機能　: 図形をコピーした内容を貼り付ける
    '　引数　: location - 座標
    '　戻値　: なし
    '　備考　:
    '========================================================================================
    Private Sub EntityPaste(ByVal p As Point) Handles pnlPreview1.EntityPaste

        Dim entityOrg As Entity
        Dim tSrc As TsutiTsuikaDetail
        Dim tDest As TsutiTsuikaDetail

        entityOrg = pnlPreview1.CopiedEntity '前回コピーした基本図形

        ' The source detail is looked up in the grade of the copied entity's page
        ' (EntityPage.Nen), not the current grade, so a copy made under another grade is still
        ' found.
        tSrc = G_Tsuika(entityOrg.EntityPage.Nen).TsuikaDetail.Find(entityOrg.Name)

        ' The copy is added to the current grade's details and named for the current page. Its
        ' entity is placed on the current grade and page at the click point adjusted by
        ' LocationHosei for the copied size.
        tDest = G_Tsuika(G_Gakunen).AddNew(tSrc)
        tDest.SetName(G_PageNo)
        tDest.ENT = G_Entities(G_Gakunen)(G_PageNo).AddNew(tDest.Name, pnlPreview1.LocationHosei(p, entityOrg.Size), entityOrg.Size)

        tDest.UpdateEntity()

        '表の場合
        If tDest.ENT.EntityType = Entity.図形タイプ.表 Then

            ' Cell values are taken from the source by the destination's row and column counts.
            ' Each non-empty source ValueInfo gets a new TsutiValueInfo built from it, so the
            ' pasted table has its own cell objects.
            For row As Integer = 0 To tDest.ENT.Cells.Rows - 1

                For col As Integer = 0 To tDest.ENT.Cells.Cols - 1

                    If tSrc.ENT.Cells(row, col).ValueInfo IsNot Nothing Then

                        tDest.ENT.Cells(row, col).ValueInfo = New TsutiValueInfo(tSrc.ENT.Cells(row, col).ValueInfo)

                        '値が存在しない場合、Nothingに設定する
                        If String.IsNullOrEmpty(tDest.ENT.Cells(row, col).ValueInfo.ToString) Then
                            tDest.ENT.Cells(row, col).ValueInfo = Nothing
                        End If

                    End If

                Next

            Next

        End If

        ' The pasted entity becomes selected and the panel is redrawn.
        Me.pnlPreview1.AddSelection(tDest.ENT)
        Me.pnlPreview1.DrawEntity(New Point(0, 0))

    End Sub

    '========================================================================================
    '　機能　: 元に戻すボタンを使用不可にする
    '　引数　: なし
    '　戻値　: なし
    '　備考　:
    '========================================================================================
    Private Sub CancelUndo() Handles pnlPreview1.CancelUndo
        ' Raised by the panel to take away the undo option without a selection change.
        btnUndo.Enabled = False
    End Sub


    '========================================================================================
    '　処理概要　: 書式を選択する
    '========================================================================================
    Private Sub tcrShoshiki_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcrShoshiki.SelectedIndexChanged

        ' Tab index is zero-based and G_PageNo is one-based, e.g. the fourth tab (index 3) gives
        ' page 4.
        G_PageNo = tcrShoshiki.SelectedIndex + 1

        ' The flag is held while the pattern radio buttons are set from the stored pattern, so
        ' that handlers which check it do not treat this as a user choice. Only page 1 (HYOSHI)
        ' and page 4 (SYURYOSYO) have pattern buttons; other pages leave them unchanged.
        _LoadFlag = True
        If G_PageNo = 1 Then
            Select Case G_Page(G_Gakunen).HYOSHI.Pattern
                Case EnumPattern.A
                    rdbHyoPatternA.Checked = True
                Case EnumPattern.B
                    rdbHyoPatternB.Checked = True
                Case EnumPattern.C
                    rdbHyoPatternC.Checked = True
            End Select
        Else
            If G_PageNo = 4 Then
                Select Case G_Page(G_Gakunen).SYURYOSYO.Pattern
                    Case EnumPattern.A
                        rdbSyuPatternA.Checked = True
                    Case EnumPattern.B
                        rdbSyuPatternB.Checked = True
                    Case EnumPattern.C
                        rdbSyuPatternC.Checked = True
                End Select
            End If

        End If
        _LoadFlag = False

        pnlPreview1.ClearSelection()

        Call InitializeSet()
        ' On A3_1 paper the tab change scrolls the main panel to that page's horizontal offset
        ' instead of redrawing here; other paper types redraw at the origin.
        If G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then

            Dim lefm As Integer = 0
            Dim topm As Integer = 0
            Select Case tcrShoshiki.SelectedIndex + 1
                Case 1
                    lefm = 0
                Case 2
                    ' Page 2 offset is pnlMargin.Width/3 passed through ToHalfAdjust with 0
                    ' digits, plus pnlMargin.Left. Example: width 900 and left 10 give 300 + 10 =
                    ' 310.
                    lefm = CInt(ToHalfAdjust((pnlMargin.Width / 3) * 1, 0) + pnlMargin.Left)
                Case 3, 4
                    ' Pages 3 and 4 share the offset of the background width minus the main panel
                    ' width plus 4, so both land at the same scroll position.
                    lefm = (pnlBackGround.Width - pnlMain.Width) + 4
            End Select

            pnlMain.AutoScrollPosition = New Point(lefm, topm)
        Else
            pnlPreview1.DrawEntity(New Point(0, 0))
        End If

    End Sub
    
    Private Sub sprKakutei_SelectionChanged(ByVal sender As Object, ByVal e As FarPoint.Win.Spread.SelectionChangedEventArgs) Handles sprKakutei.SelectionChanged

        ' Ignored while controls are being loaded, and when the active row already matches the
        ' current grade, so clicking the same grade's row does no reload.
        If _LoadFlag = True Then
            Exit Sub
        End If

        If sprKakutei.Sheets(0).ActiveRowIndex + 1 = G_Gakunen Then
            Exit Sub
        End If

        ' The active row index is zero-based and G_Gakunen is one-based, e.g. row 2 selects grade
        ' 3.
        G_Gakunen = sprKakutei_Sheet1.ActiveRowIndex + 1

        _LoadFlag = True

        ' Pattern buttons for page 1 and for page 4 are disabled when that page of the grade
        ' already has changed items, so the pattern cannot be switched over existing changes.
        If G_Entities(G_Gakunen).ExistPageChangedItem(1) Then
            rdbHyoPatternA.Enabled = False
            rdbHyoPatternB.Enabled = False
            rdbHyoPatternC.Enabled = False
        Else
            rdbHyoPatternA.Enabled = True
            rdbHyoPatternB.Enabled = True
            rdbHyoPatternC.Enabled = True
        End If

        If G_Entities(G_Gakunen).ExistPageChangedItem(4) Then
            rdbSyuPatternA.Enabled = False
            rdbSyuPatternB.Enabled = False
            rdbSyuPatternC.Enabled = False
        Else
            rdbSyuPatternA.Enabled = True
            rdbSyuPatternB.Enabled = True
            rdbSyuPatternC.Enabled = True
        End If

        If G_PageNo = 1 Then
            Select Case G_Page(G_Gakunen).HYOSHI.Pattern
                Case EnumPattern.A
                    rdbHyoPatternA.Checked = True
                Case EnumPattern.B
                    rdbHyoPatternB.Checked = True
                Case EnumPattern.C
                    rdbHyoPatternC.Checked = True
            End Select
        Else
            If G_PageNo = 4 Then
                Select Case G_Page(G_Gakunen).SYURYOSYO.Pattern
                    Case EnumPattern.A
                        rdbSyuPatternA.Checked = True
                    Case EnumPattern.B
                        rdbSyuPatternB.Checked = True
                    Case EnumPattern.C
                        rdbSyuPatternC.Checked = True
                End Select
            End If
        End If

        ' SetGakiNenkan runs while the flag is still set. The flag is cleared before
        ' SetGakusyuRetsuSu, so handlers fired by that call do run.
        SetGakiNenkan()

        _LoadFlag = False

        SetGakusyuRetsuSu()
        pnlPreview1.ClearSelection()

        Call InitializeSet()
        pnlPreview1.DrawEntity(New Point(0, 0))

    End Sub

    Private Sub cmbTGaki_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTGaki.SelectedIndexChanged

        If _LoadFlag = True Then
            Exit Sub
        End If

        ' The combo index is zero-based, e.g. index 1 gives G_Gaki 2. The same value is always
        ' copied to both G_SeikatsuGaki and G_GakusyuGaki.
        G_Gaki = cmbTGaki.SelectedIndex + 1

        'コードをいつもセットする。
        G_SeikatsuGaki = G_Gaki
        G_GakusyuGaki = G_Gaki

        ' The flag stops handlers fired by SetGakusyuRetsuSu from acting while the column settings
        ' are rebuilt.
        _LoadFlag = True
        Call SetGakusyuRetsuSu()
        _LoadFlag = False

        pnlPreview1.ClearSelection()

        ' Called with -1 for the grade and page arguments, unlike the other handlers here, which
        ' pass a specific grade and page.
        UpdateEntity(True, -1, True, -1)

        pnlPreview1.DrawEntity(New Point(0, 0))

    End Sub

    ''' <summary>
    ''' Both report buttons share this handler. The event for the button being unchecked returns
    ''' early, so each switch is handled once by the button that became checked.
    ''' </summary>
    Private Sub rdbReport1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbHyoReportGakki.CheckedChanged, rdbHyoReportNenkan.CheckedChanged
        If _LoadFlag Then Exit Sub

        Dim rdb As ComControl.ComRadioButton = CType(sender, ComControl.ComRadioButton)
        If rdb.Checked = False Then
            Exit Sub
        End If

        If sender Is rdbHyoReportGakki Then
            G_Page(G_Gakunen).HYOSHI.Report = EnumReport.Gakki

            ' The GakkiHyoji flag follows the report type only when GakiNenkan is 自動: 学期 report
            ' sets it False, 年間 report sets it True; otherwise it keeps its current value.
            If G_Page(G_Gakunen).HYOSHI.Mitomein.GakiNenkan = EnumGakiNenkan.自動 Then
                G_Page(G_Gakunen).HYOSHI.Mitomein.GakkiHyoji = False
            End If

        Else
            G_Page(G_Gakunen).HYOSHI.Report = EnumReport.Nenkan

            If G_Page(G_Gakunen).HYOSHI.Mitomein.GakiNenkan = EnumGakiNenkan.自動 Then
                G_Page(G_Gakunen).HYOSHI.Mitomein.GakkiHyoji = True
            End If

        End If

        pnlPreview1.ClearSelection()
        ' Rebuilds page 1 of the current grade, passing True as the sixth argument, with the fifth
        ' argument left at its default.
        UpdateEntity(False, G_Gakunen, False, 1, , True)

    End Sub

    Private Sub rdbReport2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbGakReportGakki.CheckedChanged, rdbGakReportNenkan.CheckedChanged

        Dim rdb As ComControl.ComRadioButton = CType(sender, ComControl.ComRadioButton)
        If rdb.Checked = False Then
            Exit Sub
        End If

        If sender Is rdbGakReportGakki Then
            ' The visibility of the 年間 options follows the checked button even during loading, so
            ' the controls match the stored report type. Only the writes to G_Page are skipped
            ' while _LoadFlag is set.
            Me.chkGakGakusyuNenkan.Visible = False
            Me.rdbGakGakusyuAll.Visible = False
            Me.rdbGakGakusyu.Visible = False
            If _LoadFlag = False Then
                G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Gakki
                G_Page(G_Gakunen).GAKUSYU.GakusyuSyoken.GakkiHyoji = False
                G_Page(G_Gakunen).GAKUSYU.Gaikokugo.GakkiHyoji = False

            End If

        Else
            Me.chkGakGakusyuNenkan.Visible = True
            Me.rdbGakGakusyuAll.Visible = True
            Me.rdbGakGakusyu.Visible = True
            If _LoadFlag = False Then
                G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan
                G_Page(G_Gakunen).GAKUSYU.GakusyuSyoken.GakkiHyoji = True
                G_Page(G_Gakunen).GAKUSYU.Gaikokugo.GakkiHyoji = True
            End If
        End If

        ' While loading, the handler stops after the visibility change, so page 2 is not rebuilt
        ' for a value that was only being displayed.
        If _LoadFlag Then Exit Sub

        pnlPreview1.ClearSelection()
        UpdateEntity(False, G_Gakunen, False, 2, , True)

    End Sub

End Class
