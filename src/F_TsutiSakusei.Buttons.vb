' Button handlers for F_TsutiSakusei: most open a modal editing dialog, then call InitializeSet to
' reapply the form's properties, sometimes call UpdateEntity for one page number (1 to 4), and
' finally redraw pnlPreview1 from the origin. Many handlers save G_Gakunen and/or G_Gaki before
' the dialog and restore them afterwards, because the dialogs share these globals with the form.
' The save handler copies preview and checkbox state into G_System.SYSTEM. It then either opens
' F_SyoshikiSave or overwrites the current format in place. The cancel, back and copy handlers
' control how the form closes or reloads: cancel returns OK, back returns Retry, and copy resyncs
' the pattern radio buttons.
Option Explicit On

Imports System.IO

Imports PRJ_TsutiSakusei.mdlGlobals
Imports PRJ_TsutiSakusei.mdlCommon

Imports ComShare.MS.clsMsg

Partial Public Class F_TsutiSakusei
    Inherits TsutiMainForm

#Region " メンバー変数  "

#End Region

#Region " プロパティ変数  "

#End Region

#Region " コンストラクタ  "

#End Region

#Region " 公開メソッド  "

#End Region

#Region " 非共有メソッド  "

    '●戻る
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' The selection is cleared before the prompt so no preview item stays selected, whichever
        ' way the user answers.
        pnlPreview1.ClearSelection()

        ' There are three outcomes: Cancel keeps the form open, No discards and closes, and any
        ' other result (Yes) saves and then closes.
        Select Case ShowMessage(Me, メッセージID.情報_処理キャンセル)

            '／Cancelの場合／
            '　処理を続行する
            Case Windows.Forms.DialogResult.Cancel
                ' Returning here leaves the form open and the temporary folder untouched.
                Exit Sub

                '／Noの場合／
                '　現在の書式設定を保存せずに終了する
            Case Windows.Forms.DialogResult.No

                ' Any failure to delete the temporary folder is swallowed, so the form closes even
                ' if the folder is missing or cannot be removed.
                Try
                    ' テンポラリフォルダ削除
                    System.IO.Directory.Delete(G_TempDir, True)
                Catch ex As Exception
                End Try

                ' The discard path and the save path both report OK to the caller, so the result
                ' alone does not show whether a save happened.
                DialogResult = Windows.Forms.DialogResult.OK
                Close()

                '／Yesの場合／
                '　書式を保存して終了する
            Case Else

                '書式を保存する
                If chkKakutei.Checked = False Then
                    ' An unconfirmed format (chkKakutei unchecked) gets a second prompt; answering
                    ' No here abandons the whole close, not just the save.
                    If ShowMessage(Me, メッセージID.書式未確定のため確認) = Windows.Forms.DialogResult.No Then

                        Exit Sub
                    End If

                End If
                ' btnCancel is passed as the sender on purpose. For an existing format, the save
                ' handler then overwrites without the overwrite warning. For a new format, it
                ' still opens F_SyoshikiSave. Closing continues below whatever that dialog
                ' returns.
                btnSyoshikiSave2_Click(btnCancel, System.EventArgs.Empty)


                Try
                    ' テンポラリフォルダ削除
                    System.IO.Directory.Delete(G_TempDir, True)
                Catch ex As Exception
                End Try

                DialogResult = Windows.Forms.DialogResult.OK
                Close()

        End Select


    End Sub

    ''' <summary>
    ''' Reverts the last preview change through pnlPreview1.Undo.
    ''' </summary>
    Private Sub btnUndo_Click(sender As Object, e As EventArgs) Handles btnUndo.Click
        pnlPreview1.Undo()
        ' The button is disabled straight after one use, so a second click is impossible until it
        ' is enabled again.
        btnUndo.Enabled = False
    End Sub

    '●項目追加
    Private Sub btnKomokuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKomokuAdd1.Click, btnKomokuAdd2.Click, btnKomokuAdd3.Click, btnKomokuAdd4.Click

        pnlPreview1.ClearSelection()

        ' One handler serves all four add buttons; sender is not read, so each button opens the
        ' same F_Tsuika1 dialog.
        Using frm As New F_Tsuika1

            If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' The new entity is selected only when the dialog returns OK and TsuikaDetail is
                ' not Nothing. The refresh below still runs on OK even when TsuikaDetail is
                ' Nothing.
                If frm.TsuikaDetail IsNot Nothing Then pnlPreview1.AddSelection(frm.TsuikaDetail.ENT)
                ''プロパティ再設定
                InitializeSet()

                'ページ（見開き）一部変更を考慮する（全項目追加した場合、変更を反映）
                'ページ１（１ページでも同様の処理）：表紙_氏名、表紙_年組
                If G_Entities(G_Gakunen).ExistPageChangedItem(1) = True Then
                    ' Page 1 pattern choices are locked while ExistPageChangedItem(1) is true for
                    ' the current G_Gakunen, and unlocked otherwise. The same check runs again in
                    ' btnSyoshikiCopy_Click.
                    rdbHyoPatternA.Enabled = False
                    rdbHyoPatternB.Enabled = False
                    rdbHyoPatternC.Enabled = False
                Else
                    rdbHyoPatternA.Enabled = True
                    rdbHyoPatternB.Enabled = True
                    rdbHyoPatternC.Enabled = True
                End If

                '******************************************************************
                'ページ（見開き）一部変更を考慮する
                'ページ４（１ページでも同様の処理）
                If G_Entities(G_Gakunen).ExistPageChangedItem(4) = True Then
                    ' Same rule for page 4: its three pattern radio buttons follow
                    ' ExistPageChangedItem(4).
                    rdbSyuPatternA.Enabled = False
                    rdbSyuPatternB.Enabled = False
                    rdbSyuPatternC.Enabled = False
                Else
                    rdbSyuPatternA.Enabled = True
                    rdbSyuPatternB.Enabled = True
                    rdbSyuPatternC.Enabled = True
                End If
                '******************************************************************
                pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
                
                ' Refresh forces an immediate repaint after DrawEntity has rebuilt the preview
                ' from point (0, 0).
                pnlPreview1.Refresh()


            End If
        End Using

    End Sub


#Region "表紙編集ボタン"

    Private Sub btnHyoHensyu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHyoHensyu1.Click

        pnlPreview1.ClearSelection()


        Using frm As New F_HensyuHyo1
            ' The form's current _パターン is handed to the dialog before it opens. The dialog result
            ' is ignored, and no preview redraw follows here, unlike the sibling handlers.
            frm.パターン = _パターン

            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

        End Using

    End Sub

    Private Sub btnHyoHensyu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHyoHensyu2.Click

        pnlPreview1.ClearSelection()

        Using frm As New F_HensyuCom2

            ' G_Gaki is saved before the dialog and written back afterwards, so any change the
            ' dialog makes to it does not persist.
            Dim i As Integer = G_Gaki

            frm.ページ番号 = 1
            ' The page 1 (HYOSHI) Report value is passed in. btnseiHensyu7_Click and
            ' btnSyuHensyu5_Click pass SEIKATSU and SYURYOSYO for pages 3 and 4.
            frm.学期年間 = G_Page(G_Gakunen).HYOSHI.Report

            frm.ShowDialog(Me)

            '開き直した学期の情報をグローバルにセット
            G_Gaki = i

            ''プロパティ再設定
            InitializeSet()

            '「出欠の記録」を対象に更新を行う
            UpdateEntity(False, G_Gakunen, False, 1, "{P}_出欠の記録", False)
            ' Both entity names are refreshed on page 1, before the preview is redrawn so it shows
            ' the updated values.
            UpdateEntity(False, G_Gakunen, False, 1, "{P}_出欠備考", False)
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using


    End Sub

    Private Sub btnHyoHensyu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHyoHensyu3.Click

        pnlPreview1.ClearSelection()

        Using frm As New F_HensyuCom3

            ' Page number 1 tells the shared F_HensyuCom3 which page to edit; btnSeiHensyu8_Click
            ' and btnSyuHensyu7_Click pass 3 and 4.
            frm.ページ番号 = 1
            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using

    End Sub

#End Region

#Region "報告編集ボタン"
    Private Sub btnGakHensyu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakHensyu1.Click

        Using frm As New F_HensyuGak1

            ' Both G_Gakunen and G_Gaki are preserved across the dialog and restored before
            ' InitializeSet reads them.
            Dim i As Integer = G_Gakunen
            Dim j As Integer = G_Gaki

            frm.ShowDialog(Me)
            G_Gakunen = i
            G_Gaki = j
            ''プロパティ再設定
            InitializeSet()

            '「総合的な・・・」を対象に更新を行う
            UpdateEntity(False, G_Gakunen, False, 2, String.Empty, False)

            ' Redraws after the page 2 UpdateEntity call, which passes an empty name instead of a
            ' specific entity name.
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using

    End Sub

    Private Sub btnGakHensyu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakHensyu2.Click

        ' The checked radio button decides which dialog opens: F_HensyuGak3 for
        ' rdbGakGakusyuHyoka1, otherwise F_HensyuGak4.
        If rdbGakGakusyuHyoka1.Checked = True Then

            Using frm As New F_HensyuGak3

                Dim i As Integer = G_Gaki
                frm.ShowDialog(Me)
                G_Gaki = i
                ''プロパティ再設定
                InitializeSet()

            End Using

        Else

            Using frm As New F_HensyuGak4

                Dim i As Integer = G_Gaki
                frm.ShowDialog(Me)
                G_Gaki = i
                ' _LoadFlag is held True only across InitializeSet and SetGakusyuRetsuSu, and only
                ' in this branch. btnSyoshikiCopy_Click uses the same bracket around its control
                ' updates.
                _LoadFlag = True
                ''プロパティ再設定
                InitializeSet()
                SetGakusyuRetsuSu()
                _LoadFlag = False
            End Using

        End If
        '「学習の記録」を対象に更新を行う
        UpdateEntity(False, G_Gakunen, False, 2, String.Empty, False)
        ' UpdateEntity for page 2 and the redraw run after either branch.
        pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
    End Sub

    Private Sub btnGakHensyu4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakHensyu4.Click

        Using frm As New F_HensyuGak5

            ' Only G_Gaki is preserved here; G_Gakunen is left as the dialog leaves it.
            Dim i As Integer = G_Gaki
            frm.ShowDialog(Me)
            G_Gaki = i
            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using


    End Sub

    Private Sub btnGakHensyu5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakHensyu5.Click

        ' rdbGakGakusyuSyokenGak chooses F_HensyuGak6; otherwise the shared F_HensyuSei3 opens on
        ' page 2 for the named figure.
        If rdbGakGakusyuSyokenGak.Checked = True Then

            '学習所見設定の場合
            Using frm As New F_HensyuGak6

                frm.ShowDialog(Me)
                ''プロパティ再設定
                InitializeSet()
                pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
            End Using
        Else
            Using frm As New F_HensyuSei3
                frm.ページ番号 = 2
                ' F_HensyuSei3 is told both the page and the figure name; btnSeiHensyu3_Click
                ' reuses it for page 3 with a different name.
                frm.図形名 = "学習_学習所見"
                frm.ShowDialog(Me)
                InitializeSet()
                pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
            End Using

        End If
    End Sub

    Private Sub btnGakHensyu7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakHensyu7.Click

        Using frm As New F_HensyuCom4

            ' F_HensyuCom4 is shared by pages 2, 3 and 4; only the page number differs between
            ' callers.
            frm.ページ番号 = 2
            frm.ShowDialog(Me)

            ' プロパティを再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using
    End Sub

    Private Sub btnGakHensyu8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGakHensyu8.Click

        Using frm As New F_HensyuGak7
            ' Only G_Gakunen is preserved across this dialog, not G_Gaki.
            Dim i As Integer = G_Gakunen
            frm.ShowDialog(Me)
            G_Gakunen = i
            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using
    End Sub

#End Region

#Region "生活編集ボタン"

    Private Sub btnSeiHensyu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu1.Click

        Using frm As New F_HensyuSei1
            ' Same save-and-restore pattern as btnGakHensyu1_Click, but the UpdateEntity refresh
            ' below targets page 3.
            Dim i As Integer = G_Gakunen
            Dim j As Integer = G_Gaki

            frm.ShowDialog(Me)

            G_Gakunen = i
            G_Gaki = j


            ''プロパティ再設定
            InitializeSet()

            '「生活の様子」を対象に更新を行う
            UpdateEntity(False, G_Gakunen, False, 3, String.Empty, False)
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using

    End Sub

    Private Sub btnSeiHensyu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu2.Click

        Using frm As New F_HensyuSei2

            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using

    End Sub

    Private Sub btnSeiHensyu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu3.Click

        Using frm As New F_HensyuSei3
            frm.ページ番号 = 3
            ' The figure name is passed to the dialog together with page 3.
            frm.図形名 = "生活_外国語活動の記録"

            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using

    End Sub

    Private Sub btnSeiHensyu4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu4.Click

        ''開き直した学期の情報をグローバルにセット'
        Using frm As New F_HensyuSei4

            ' G_Gakunen and G_Gaki are captured before the dialog, so the page 3 refresh below
            ' uses the values from before it opened.
            Dim i As Integer = G_Gakunen
            Dim j As Integer = G_Gaki

            frm.ShowDialog(Me)

            G_Gakunen = i
            G_Gaki = j

            ''プロパティ再設定
            InitializeSet()
            '「生活の様子」を対象に更新を行う
            UpdateEntity(False, G_Gakunen, False, 3, String.Empty, False)
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using

    End Sub

    Private Sub btnSeiHensyu5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu5.Click

        Using frm As New F_HensyuSei5

            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using

    End Sub

    Private Sub btnSeiHensyu6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu6.Click

        Using frm As New F_HensyuCom5
            ' F_HensyuCom5 edits page 3 here and page 4 in btnSyuHensyu6_Click.
            frm.ページ番号 = 3
            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using
    End Sub

    Private Sub btnseiHensyu7_Click(sender As System.Object, e As System.EventArgs) Handles btnSeiHensyu7.Click

        Using frm As New F_HensyuCom2

            Dim i As Integer = G_Gaki

            frm.ページ番号 = 3
            ' This is the page 3 counterpart of btnHyoHensyu2_Click, passing the SEIKATSU Report
            ' value and refreshing the same two entity names on page 3.
            frm.学期年間 = G_Page(G_Gakunen).SEIKATSU.Report
            frm.ShowDialog(Me)

            '開き直した学期の情報をグローバルにセット
            G_Gaki = i

            ''プロパティ再設定
            InitializeSet()

            '「出欠の記録」を対象に更新を行う
            UpdateEntity(False, G_Gakunen, False, 3, "{P}_出欠の記録", False)
            ' The second name is refreshed after the first, and both finish before the redraw.
            UpdateEntity(False, G_Gakunen, False, 3, "{P}_出欠備考", False)
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using
    End Sub

    Private Sub btnSeiHensyu8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu8.Click

        Using frm As New F_HensyuCom3

            ' Page 3 use of the shared F_HensyuCom3.
            frm.ページ番号 = 3
            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using

    End Sub

    Private Sub btnSeiHensyu9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu9.Click

        Using frm As New F_HensyuSei6

            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using


    End Sub

    Private Sub btnSeiHensyu10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu10.Click

        Using frm As New F_HensyuCom4

            ' Page 3 use of the shared F_HensyuCom4.
            frm.ページ番号 = 3
            frm.ShowDialog(Me)

            ' プロパティを再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using

    End Sub

    Private Sub btnSeiHensyu11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu11.Click

        Using frm As New F_HensyuSei7

            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using

    End Sub

    Private Sub btnSeiHensyu12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeiHensyu12.Click

        Using frm As New F_HensyuSei8

            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using
    End Sub

#End Region

#Region "終了式編集ボタン"

    Private Sub btnSyuHensyu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu1.Click

        Using frm As New F_HensyuSyu1

            ' The dialog result is not checked; the properties are reapplied and the preview is
            ' redrawn either way.
            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using
    End Sub

    Private Sub btnSyuHensyu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu2.Click

        Using frm As New F_HensyuSyu3

            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))


        End Using

    End Sub

    Private Sub btnSyuHensyu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu3.Click

        Using frm As New F_HensyuSyu2

            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using

    End Sub

    Private Sub btnSyuHensyu4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu4.Click

        Using frm As New F_HensyuSyu4
            frm.ShowDialog(Me)

            ''プロパティ再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))


        End Using

    End Sub

    Private Sub btnSyuHensyu5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu5.Click

        Using frm As New F_HensyuCom2

            Dim i As Integer = G_Gaki

            frm.ページ番号 = 4
            ' This is the page 4 counterpart of btnHyoHensyu2_Click: G_Gaki is restored, and the
            ' same two entity names are refreshed on page 4 from the SYURYOSYO Report value.
            frm.学期年間 = G_Page(G_Gakunen).SYURYOSYO.Report
            frm.ShowDialog(Me)
            G_Gaki = i
            ''プロパティ再設定
            InitializeSet()

            '「出欠の記録」を対象に更新を行う
            UpdateEntity(False, G_Gakunen, False, 4, "{P}_出欠の記録", False)
            UpdateEntity(False, G_Gakunen, False, 4, "{P}_出欠備考", False)
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using

    End Sub

    Private Sub btnSyuHensyu6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu6.Click

        Using frm As New F_HensyuCom5

            ' Page 4 use of the shared F_HensyuCom5.
            frm.ページ番号 = 4
            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()


            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))


        End Using
    End Sub

    Private Sub btnSyuHensyu7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu7.Click

        Using frm As New F_HensyuCom3

            ' Page 4 use of the shared F_HensyuCom3.
            frm.ページ番号 = 4
            frm.ShowDialog(Me)
            ''プロパティ再設定
            InitializeSet()
            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
        End Using


    End Sub

    Private Sub btnSyuHensyu8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuHensyu8.Click

        Using frm As New F_HensyuCom4

            ' Page 4 use of the shared F_HensyuCom4.
            frm.ページ番号 = 4
            frm.ShowDialog(Me)

            ' プロパティを再設定
            InitializeSet()

            pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

        End Using

    End Sub

#End Region

#Region "書式関連ボタン"

    ''' <summary>
    ''' 書式を保存する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history></history>
    Private Sub btnSyoshikiSave2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyoshikiSave1.Click, btnSyoshikiSave2.Click

        pnlPreview1.ClearSelection()
        ' The preview's grid display setting is copied into the system record so it is saved with
        ' the format.
        G_System.SYSTEM.blnMasDisp = pnlPreview1.マス目表示

        G_System.SYSTEM.Gaki = G_Gaki
        ' Zoom is always stored as 0.5, whatever zoom the preview is currently showing.
        G_System.SYSTEM.Zoom = 0.5 '今のところ固定
        ' The single chkKakutei state is written to all six KakuteiFlg slots, indices 1 through 6.
        G_System.SYSTEM.KakuteiFlg(1) = chkKakutei.Checked
        G_System.SYSTEM.KakuteiFlg(2) = chkKakutei.Checked
        G_System.SYSTEM.KakuteiFlg(3) = chkKakutei.Checked
        G_System.SYSTEM.KakuteiFlg(4) = chkKakutei.Checked
        G_System.SYSTEM.KakuteiFlg(5) = chkKakutei.Checked
        G_System.SYSTEM.KakuteiFlg(6) = chkKakutei.Checked


        '新規作成の場合
        If 書式区分 = mdlDefine.EnumSyoshikiKbn.AddNew Then

            ' A new format always goes through F_SyoshikiSave, whichever of the two save buttons,
            ' or btnCancel, raised the event.
            Using frm As New F_SyoshikiSave
                frm.処理タイプ = F_SyoshikiSave.EnumLoadSave.保存

                '保存完了
                If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    '編集移行
                    書式区分 = mdlDefine.EnumSyoshikiKbn.Update
                    '書式名を表示
                    lblSyoshiki.Text = G_System.SYSTEM.TsutiName
                    ' After a successful first save, 書式区分 becomes Update, so later saves take the
                    ' overwrite or save-as paths below. If the dialog is cancelled, the format
                    ' stays AddNew.
                    btnSyoshikiSave1.Text = "別名保存"
                    '確定フラグをチェック''保存が完了した時だけセット

                    If chkKakutei.Checked = True Then _確定保存 = True

                End If

            End Using


        Else

            '　書式を保存する
            If (sender Is btnSyoshikiSave2) OrElse (sender Is btnCancel) Then
                ' The overwrite path runs for btnSyoshikiSave2 and for btnCancel, but only
                ' btnSyoshikiSave2 asks first. Only a No answer stops it; any other result
                ' continues to the save.
                If sender Is btnSyoshikiSave2 Then
                    Select Case ShowMessage(Me, メッセージID.上書き警告)
                        Case Windows.Forms.DialogResult.Yes
                        Case Windows.Forms.DialogResult.No
                            Exit Sub
                    End Select
                End If

                ' マウスカーソル　砂時計
                Me.Cursor = Cursors.WaitCursor

                'バックアップをとる 
                BackupSyoshiki(G_System.SYSTEM.TsutiName)

                'DBの書式情報をすべて削除する
                DeleteBackupData(G_System.SYSTEM.TsutiName)

                '書式テーブルに登録する SAVEを押された場合は、それからの復元はできない
                SaveSyoshiki(G_System.SYSTEM.TsutiName, True)

                '完了メッセージ
                ' マウスカーソル　戻す
                Me.Cursor = Cursors.Default

                ' The completion message appears only after BackupSyoshiki, DeleteBackupData and
                ' SaveSyoshiki have all returned, in that order, under the current TsutiName.
                ShowMessage(Me, メッセージID.情報_保存完了)

                ' _確定保存 is only ever set to True in this handler, never cleared.
                If chkKakutei.Checked = True Then _確定保存 = True

            Else
                ' btnSyoshikiSave1 on an existing format opens F_SyoshikiSave prefilled with 書式名.
                ' 書式区分 is left unchanged.
                Using frm As New F_SyoshikiSave
                    frm.書式名 = 書式名
                    frm.処理タイプ = F_SyoshikiSave.EnumLoadSave.保存
                    '保存完了

                    If frm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                        '書式名を表示
                        lblSyoshiki.Text = G_System.SYSTEM.TsutiName
                        '確定フラグをチェック'保存しないと確定できない
                        If chkKakutei.Checked = True Then _確定保存 = True
                    End If

                End Using

            End If

        End If

        ' The preview is redrawn on every path except the early exit after a No to the overwrite
        ' warning.
        pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))
    End Sub

#End Region


#End Region

#Region " 共有メソッド  "

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        Try

            pnlPreview1.ClearSelection()

            ' Answering No exits before the wait cursor is set; the Finally block still resets the
            ' cursor.
            If ShowMessage(Me, メッセージID.情報_初期配置に戻す) = DialogResult.No Then Exit Sub
            Cursor.Current = Cursors.WaitCursor


            ' Each rectangle at indices (i, 1) to (i, 4), for i from 1 to 6, clears its entities:
            ' 24 ClearEntity calls in all.
            For i As Integer = 1 To 6
                G_Rectangle(i, 1).CONTROL.ClearEntity(i, 1, False)
                G_Rectangle(i, 2).CONTROL.ClearEntity(i, 2, False)
                G_Rectangle(i, 3).CONTROL.ClearEntity(i, 3, False)
                G_Rectangle(i, 4).CONTROL.ClearEntity(i, 4, False)
            Next

            ' テンポラリフォルダ削除
            System.IO.Directory.Delete(G_TempDir, True)


            ' Retry tells the caller to reload, which distinguishes this exit from the OK returned
            ' by btnCancel_Click.
            Me.DialogResult = System.Windows.Forms.DialogResult.Retry
            Me.Close()

        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub btnSyoshikiCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSyoshikiCopy.Click

        Using frmCopy As New F_SyoshikiCopy

            ' The copy dialog's result is ignored, so all the resync work below runs even if the
            ' dialog was cancelled.
            frmCopy.ShowDialog(Me)

        End Using
        ' _LoadFlag stays True while radio buttons are enabled and checked and while SetGakiNenkan
        ' runs.
        _LoadFlag = True
        'ページ（見開き）一部変更を考慮する（全項目追加した場合、変更を反映）
        'ページ１（１ページでも同様の処理）：表紙_氏名、表紙_年組
        If G_Entities(G_Gakunen).ExistPageChangedItem(1) = True Then
            rdbHyoPatternA.Enabled = False
            rdbHyoPatternB.Enabled = False
            rdbHyoPatternC.Enabled = False
        Else
            rdbHyoPatternA.Enabled = True
            rdbHyoPatternB.Enabled = True
            rdbHyoPatternC.Enabled = True
        End If

        '******************************************************************
        'ページ（見開き）一部変更を考慮する
        'ページ４（１ページでも同様の処理）
        If G_Entities(G_Gakunen).ExistPageChangedItem(4) = True Then
            rdbSyuPatternA.Enabled = False
            rdbSyuPatternB.Enabled = False
            rdbSyuPatternC.Enabled = False
        Else
            rdbSyuPatternA.Enabled = True
            rdbSyuPatternB.Enabled = True
            rdbSyuPatternC.Enabled = True
        End If
        '******************************************************************

        If G_PageNo = 1 Then
            '表紙パターン決定
            Select Case G_Page(G_Gakunen).HYOSHI.Pattern - 1
                ' Pattern is stored 1-based: subtracting 1 maps 1 to A, 2 to B and 3 to C, and any
                ' other value leaves the radio buttons unchanged. Only the page matching G_PageNo
                ' (1 or 4) is resynced.
                Case 0
                    rdbHyoPatternA.Checked = True

                Case 1
                    rdbHyoPatternB.Checked = True

                Case 2
                    rdbHyoPatternC.Checked = True
            End Select
        ElseIf G_PageNo = 4 Then
            '終了式パターン決定
            Select Case G_Page(G_Gakunen).SYURYOSYO.Pattern - 1
                Case 0
                    rdbSyuPatternA.Checked = True

                Case 1
                    rdbSyuPatternB.Checked = True

                Case 2
                    rdbSyuPatternC.Checked = True
            End Select
        End If
        '学期決定
        SetGakiNenkan()
        ' _LoadFlag is cleared before SetGakusyuRetsuSu, whereas btnGakHensyu2_Click calls it
        ' while the flag is still True.
        _LoadFlag = False
        SetGakusyuRetsuSu()
        ' After the selection is cleared, InitializeSet runs and the frame is redrawn through
        ' G_Panel, not pnlPreview1.
        pnlPreview1.ClearSelection()

        ''プロパティ再設定　このタイミングでは無理〜'移行先のフレーム再生成時に着色処理''
        InitializeSet()

        'フレームデータを作成する
        G_Panel.DrawEntity(New System.Drawing.Point(0, 0))


    End Sub
#End Region

End Class
