' Event handlers for a form that edits per-grade display settings in a spread grid. The settings
' for each grade live in G_Page, indexed by grade number, which is always the grade combo index
' plus 1. SaveGakusyuYosu writes the grid back into that data, and SetGakusyuYosu reloads the grid
' from it. Any handler that switches grade or term therefore saves first and reloads afterwards.
' _LoadFlag is raised around code-driven control changes so that most change handlers return
' early.
Imports ComTeacher

Partial Public Class F_HensyuGak1
    Inherits TsutiSubForm

    Private Sub Form_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        '位置調整
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y)

        ' Raised before the combos are filled so their change handlers do not save or reload while
        ' the form is still being built.
        _LoadFlag = True

        Call CreateComboBox()

        If G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailKihon.KantenTextAlign = ContentAlignment.MiddleCenter Then
            chkGakKantenCentering.Checked = True
        Else
            chkGakKantenCentering.Checked = False
        End If


        ' There is no earlier term to copy from on an annual report or in term 1.
        If G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan OrElse G_Gaki = 1 Then
            btnGakZengaki.Enabled = False
        End If

        Call SetGakunen(G_Gakunen)

        Call InitializeSet()

        _LoadFlag = True

        ' The cmbKintoWari handler does not check _LoadFlag, so setting its index below runs that
        ' handler. The handler stores the same value back and ends by setting _LoadFlag to False.
        cmbKintoWari.Items.Clear()

        For Each s As String In {"均等割付なし", _
                                   "均等割付(前後余白なし)", _
                                   "均等割付(前後余白1文字)", _
                                   "均等割付(前後余白2文字)", _
                                   "均等割付(前後余白3文字)", _
                                   "均等割付(前後余白4文字)", _
                                   "均等割付(前後余白5文字)", _
                                   "均等割付(前後余白6文字)", _
                                   "均等割付(前後余白7文字)", _
                                   "均等割付(前後余白8文字)"}

            cmbKintoWari.Items.Add(s)
        Next

        ' The stored value is offset by one from the list position. A stored -1 gives index 0
        ' (均等割付なし), 0 gives index 1, and 3 gives index 4.
        cmbKintoWari.SelectedIndex = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailKihon.KantenKintoWarituke + 1

        Call InitializeSpread()

        'Ｓｐｒｅａｄにデータセット
        Call SetGakusyuYosu()

        Call EnbaleSubjectButton()

        _LoadFlag = False

    End Sub

    ''' <summary>
    ''' The grid cannot take focus until the form is visible, so focus is set here rather than in
    ''' Load.
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        sprGakusyu.Focus()
    End Sub

    Private Sub cmbGakGaki_SelectIndexChanged(sender As Object, e As System.EventArgs) Handles cmbGakGaki.SelectedIndexChanged
        If _LoadFlag = True Then Exit Sub

        Try

            Cursor = Cursors.WaitCursor

            ' The grid is saved under the term that was showing before the change, so edits are
            ' not lost when it reloads for the new term.
            Call SaveGakusyuYosu()

            ' Index 0 is the first term, which has no previous term to copy.
            If cmbGakGaki.SelectedIndex = 0 Then
                btnGakZengaki.Enabled = False
            Else
                btnGakZengaki.Enabled = True
            End If

            Call SetGakusyuYosu()

        Finally

            Cursor = Cursors.Default

        End Try

    End Sub


    Private Sub cmbGakNen_SelectIndexChanged(sender As Object, e As System.EventArgs) Handles cmbGakNen.SelectedIndexChanged

        If _LoadFlag = True Then Exit Sub

        Try

            Cursor = Cursors.WaitCursor

            ' The order matters: save the old grade, switch the grade, then restore the combo and
            ' grid from the new grade's data.
            Call SaveGakusyuYosu()
            Call SetGakunen(cmbGakNen.SelectedIndex + 1)
            Call InitializeSet()
            cmbKintoWari.SelectedIndex = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KantenKintoWarituke + 1
            Call SetGakusyuYosu()

            ' Every editing control follows the new grade's GakusyuHensyuUmu flag.
            btnUp.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            btnDown.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            btnGakDefault.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            btnDefault.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            btnGakZengaki.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            chkGakSubjectHyoji.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            chkGakKantenHyoji.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            chkGakHyokaHyoji.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            pnlGakTitleAll.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu
            gpbGakHyojiKomoku.Enabled = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuHensyuUmu

            ' Annual reports have a single term. If this assignment changes the index,
            ' cmbGakGaki's handler runs with _LoadFlag False and saves and reloads once more.
            If G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.Report = EnumReport.Nenkan Then
                cmbGakGaki.SelectedIndex = 0
                cmbGakGaki.Enabled = False
            Else
                cmbGakGaki.Enabled = True
            End If

            ' This replaces the btnGakZengaki state set from GakusyuHensyuUmu above.
            If cmbGakGaki.SelectedIndex = 0 Then
                btnGakZengaki.Enabled = False
            Else
                btnGakZengaki.Enabled = True
            End If

            If G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KantenTextAlign = ContentAlignment.MiddleCenter Then
                chkGakKantenCentering.Checked = True
            Else
                chkGakKantenCentering.Checked = False
            End If

            Call EnbaleSubjectButton()

        Finally

            Cursor = Cursors.Default

        End Try

    End Sub


    Private Sub cmbKintoWari_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbKintoWari.SelectedIndexChanged

        ' Reverses the offset used in Form_Load, so index 4 stores 3 and index 0 stores -1.
        G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KantenKintoWarituke = cmbKintoWari.SelectedIndex - 1

        ' Any justification other than none forces left alignment. The flag stops the centering
        ' handler from undoing that when the box is unchecked.
        _LoadFlag = True

        If cmbKintoWari.SelectedIndex <> 0 Then
            G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KantenTextAlign = ContentAlignment.MiddleLeft
            chkGakKantenCentering.Checked = False
        End If

        _LoadFlag = False

        ' Redraws the current grade with the new setting.
        Call UpdateEntity(False, cmbGakNen.SelectedIndex + 1, False, 2, "学習_学習のようす", True)

    End Sub

    Private Sub chkGakKantenCentering_CheckedChanged(sender As Object, e As EventArgs) Handles chkGakKantenCentering.CheckedChanged

        If _LoadFlag = True Then Exit Sub

        ' Centering and even justification exclude each other. Checking the box clears the
        ' justification to -1. Because cmbKintoWari's handler ignores _LoadFlag, resetting that
        ' combo still runs it: it stores 0 - 1 = -1, leaves the alignment unchanged and calls
        ' UpdateEntity.
        If chkGakKantenCentering.Checked = True Then
            G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KantenTextAlign = ContentAlignment.MiddleCenter
            G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KantenKintoWarituke = -1
            _LoadFlag = True
            cmbKintoWari.SelectedIndex = 0
            _LoadFlag = False
        Else
            G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KantenTextAlign = ContentAlignment.MiddleLeft
        End If

        Call UpdateEntity(False, cmbGakNen.SelectedIndex + 1, False, 2, "学習_学習のようす", True)

    End Sub

    ''' <summary>
    ''' All three visibility check boxes share this handler, which re-evaluates the enabled state of
    ''' each grid row from 1 on. Row 0 is skipped, as in the other loops here.
    ''' </summary>
    Private Sub chkGakSubjectHyoji_CheckedChanged(sender As Object, e As System.EventArgs) Handles _
        chkGakSubjectHyoji.CheckedChanged, _
        chkGakKantenHyoji.CheckedChanged, _
        chkGakHyokaHyoji.CheckedChanged

        For intLoop As Integer = 1 To sprGakusyu_Sheet1.RowCount - 1

            Call EnableSpreadRow(intLoop)

        Next

    End Sub

    Private Sub btnGakKyokaNarabi_Click(sender As System.Object, e As System.EventArgs) Handles btnGakKyokaNarabi.Click

        ' Saved first so the ordering dialog sees the current grid. The grid is reloaded after the
        ' dialog so that any reordering shows.
        Call SaveGakusyuYosu()

        Using frmNaraBi As New F_HensyuGak2()
            frmNaraBi.学年 = cmbGakNen.SelectedIndex + 1
            frmNaraBi.学期 = cmbGakGaki.SelectedIndex + 1
            frmNaraBi.ShowDialog(Me)
        End Using

        Call SetGakusyuYosu()

        Call SaveGakusyuYosu()

    End Sub

    Private Sub btnSubject_Click(sender As System.Object, e As System.EventArgs) Handles btnSubject1.Click, btnSubject2.Click, btnSubject3.Click, btnSubject4.Click, btnSubject5.Click, btnSubject6.Click, btnSubject7.Click, btnSubject8.Click, btnSubject9.Click, btnSubject10.Click

        Dim btn1 As Control = DirectCast(sender, Control)

        ' Each subject button's Tag holds a numeric subject code as text. CInt throws if it is not
        ' numeric.
        Dim intSubjectCd As Integer = CInt(btn1.Tag.ToString())

        Dim p1 As TC_GAKUSYU_YOSU_SAVE

        ' Finds the first visible row of that subject and scrolls it to the top. If no row
        ' matches, nothing happens.
        For intLoop As Integer = 1 To sprGakusyu_Sheet1.RowCount - 1

            If sprGakusyu_Sheet1.Rows(intLoop).Visible = False Then Continue For

            p1 = sprGakusyu_Sheet1.Cells(intLoop, _ColRenban).Tag

            If p1.SubjectCd = intSubjectCd Then

                sprGakusyu.SetViewportTopRow(0, intLoop)
                sprGakusyu.CustomSetActiveCell(intLoop, sprGakusyu_Sheet1.ActiveColumnIndex)
                sprGakusyu.Focus()

                Exit For

            End If

        Next

    End Sub


    Private Sub btnDefault_Click(sender As System.Object, e As System.EventArgs) Handles btnDefault.Click

        Dim strGakunen As String

        ' The confirmation names the grade alone, or grade/term when the report is per term.
        If G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.Report = EnumReport.Gakki Then
            strGakunen = cmbGakNen.Text & "/" & cmbGakGaki.Text
        Else
            strGakunen = cmbGakNen.Text
        End If

        If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.M179, strGakunen, "初期化") <> DialogResult.Yes Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        Dim cDB As New ComLib.DB.clsDB()

        Try

            ' Defaults come from the database at P_ORIGINALDB. Annual reports pass -1 as the term.
            ' The connection is closed even if loading fails.
            cDB.Connect(ComShare.GL.Path.P_ORIGINALDB, False)

            If G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.Report = EnumReport.Gakki Then

                G_GAKUSYU_YOSU.LoadDefault(cDB, cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1, False, "")

                L_GAKUSYU_YOSU_SUBJECT.LoadDefault(cDB, cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)

            Else

                G_GAKUSYU_YOSU.LoadDefault(cDB, cmbGakNen.SelectedIndex + 1, -1, False, "")

                L_GAKUSYU_YOSU_SUBJECT.LoadDefault(cDB, cmbGakNen.SelectedIndex + 1, -1)

            End If

        Finally

            cDB.DisConnect(True)

        End Try

        ' Takes the font size from the first default entry, so the default list needs at least one
        ' item.
        G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KomokuFontSize = G_GAKUSYU_YOSU.LIST(0).FontSize

        numDefault.Value = G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.GakusyuYosu.DetailKihon.KomokuFontSize

        Call SetGakusyuYosu()

        Call SaveGakusyuYosu()

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Empties the text column of every row from 1 on, whether or not the row is visible, then
    ''' saves.
    ''' </summary>
    Private Sub btnGakClear_Click(sender As System.Object, e As System.EventArgs) Handles btnGakDefault.Click

        Dim strGakunen As String

        If G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.Report = EnumReport.Gakki Then
            strGakunen = cmbGakNen.Text & "/" & cmbGakGaki.Text
        Else
            strGakunen = cmbGakNen.Text
        End If

        If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.M179, strGakunen, "消去") <> DialogResult.Yes Then Exit Sub

        Me.Cursor = Cursors.WaitCursor

        For intLoop As Integer = 1 To sprGakusyu_Sheet1.RowCount - 1

            sprGakusyu_Sheet1.Cells(intLoop, _ColKomoku).Value = String.Empty

        Next

        Call SaveGakusyuYosu()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnRowAll_Click(sender As Object, e As EventArgs) Handles btnRowAll.Click

        ' ShowRows reads _CheckOnly to decide which rows to show, so the flag must be set first.
        _CheckOnly = False

        Call ShowRows()

    End Sub

    Private Sub btnRowChk_Click(sender As Object, e As EventArgs) Handles btnRowChk.Click

        _CheckOnly = True

        Call ShowRows()

    End Sub


    ''' <summary>
    ''' Moves the active row up past any hidden rows, but only within the same subject. At row 1,
    ''' with no visible row above, or with a different subject above, it only refocuses the grid.
    ''' Example: active row 5 with row 4 hidden and row 3 visible gives intRowIndex_Up = 3.
    ''' </summary>
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click

        Dim p1, p2 As TC_GAKUSYU_YOSU_SAVE

        If sprGakusyu_Sheet1.ActiveRowIndex = 1 Then
            sprGakusyu.Focus()
            Exit Sub
        End If

        Dim intRowIndex_Sel As Integer = sprGakusyu_Sheet1.ActiveRowIndex
        Dim intRowIndex_Up As Integer = -1

        For intLoop As Integer = intRowIndex_Sel - 1 To 1 Step -1

            If sprGakusyu_Sheet1.Rows(intLoop).Visible = True Then

                intRowIndex_Up = intLoop
                Exit For

            End If

        Next

        If intRowIndex_Up = -1 Then

            sprGakusyu.Focus()

            Exit Sub

        End If

        p1 = sprGakusyu_Sheet1.Cells(intRowIndex_Sel, _ColRenban).Tag
        p2 = sprGakusyu_Sheet1.Cells(intRowIndex_Up, _ColRenban).Tag

        If p1.SubjectCd <> p2.SubjectCd Then
            sprGakusyu.Focus()
            Exit Sub
        End If

        Dim intKey_Sel As Integer
        Dim intKey_Up As Integer

        ' The sort keys are exchanged and each object is placed in the other's row. Each row keeps
        ' its sort position while the content moves up.
        intKey_Sel = p1.KantenSort
        intKey_Up = p2.KantenSort

        p1.KantenSort = intKey_Up
        p2.KantenSort = intKey_Sel

        sprGakusyu_Sheet1.Cells(intRowIndex_Sel, _ColRenban).Tag = p2
        sprGakusyu_Sheet1.Cells(intRowIndex_Up, _ColRenban).Tag = p1

        Call ShowData(intRowIndex_Sel)
        Call ShowData(intRowIndex_Up)

        ' Repaints the preview before the active cell follows the moved row.
        G_Panel.DrawEntity(New Point(0, 0))

        sprGakusyu_Sheet1.SetActiveCell(intRowIndex_Up, sprGakusyu_Sheet1.ActiveColumnIndex)
        sprGakusyu.Focus()

    End Sub


End Class
