' Drives the SYURYOSYO page settings, the learning-section column toggle, the 確定 lock, the preview
' panel sizing and the report-type radio buttons of this form. Every handler reads and writes page
' data through G_Page(G_Gakunen), so all work applies to the grade selected at that moment.
' _LoadFlag is raised while code sets controls itself, and the Changed handlers exit early when it
' is set, so syncing the UI from data does not write back into data. Handlers that change page
' data finish by rebuilding or updating entities and then redrawing pnlPreview1, with its
' selection cleared first.
Option Strict On
Option Explicit On

Imports ComControl
Imports ComShare.GL
Imports FarPoint.Win.Spread
Imports PRJ_TsutiSakusei.mdlGlobals


Partial Public Class F_TsutiSakusei
    Inherits PRJ_TsutiSakusei.TsutiMainForm

#Region " クラス内変数 "

#End Region


#Region "修了所パターンA 計算対象学年"
    ''' <summary>
    ''' Handles all three pattern radio buttons. After the user confirms, it reloads the SYURYOSYO
    ''' template for the new pattern, then copies the user's texts and settings back from a snapshot
    ''' taken before the reload.
    ''' </summary>
    Private Sub rdbSyuPattern_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbSyuPatternA.CheckedChanged, rdbSyuPatternB.CheckedChanged, rdbSyuPatternC.CheckedChanged

        ' Set when code checks a radio button itself, such as the rollback below, so those changes
        ' do not prompt again.
        If _LoadFlag Then Exit Sub
        Dim obj As System.Windows.Forms.RadioButton = CType(sender, System.Windows.Forms.RadioButton)

        ' CheckedChanged fires for the button being unchecked as well as for the one being
        ' checked, so only the newly checked one goes on and the switch runs once.
        If obj.Checked = False Then Exit Sub

        'メッセージを表示
        If ComShare.MS.clsMsg.ShowMessage(Me, CType(135, ComShare.MS.clsMsg.メッセージID)) = Windows.Forms.DialogResult.No Then

            ' On No, the radio that matches the stored Pattern is checked again under _LoadFlag,
            ' which puts the UI back without re-entering this handler.
            _LoadFlag = True
            Select Case G_Page(G_Gakunen).SYURYOSYO.Pattern
                Case EnumPattern.A
                    rdbSyuPatternA.Checked = True
                Case EnumPattern.B
                    rdbSyuPatternB.Checked = True
                Case EnumPattern.C
                    rdbSyuPatternC.Checked = True
            End Select
            _LoadFlag = False
            Exit Sub

        End If

        ' Snapshot of the current SYURYOSYO. It must be taken before ClearEntity and LoadXML
        ' replace the data, because every copy-back below reads from it.
        Dim ソース As New TsutiSyuryosyo

        ソース.CopyProperty(G_Page(G_Gakunen).SYURYOSYO, True)

        G_Rectangle(G_Gakunen, 4).CONTROL.ClearEntity(G_Gakunen, 4, True)

        ' Pattern must be assigned before GetXmlFileName, because the template path is chosen from
        ' the paper type and this new pattern.
        If sender Is rdbSyuPatternA Then
            G_Page(G_Gakunen).SYURYOSYO.Pattern = EnumPattern.A
        ElseIf sender Is rdbSyuPatternB Then
            G_Page(G_Gakunen).SYURYOSYO.Pattern = EnumPattern.B
        Else
            G_Page(G_Gakunen).SYURYOSYO.Pattern = EnumPattern.C
        End If

        Dim パス As String = TsutiXml.GetXmlFileName(True, String.Empty, G_System.SYSTEM.PaperType, G_Page(G_Gakunen).SYURYOSYO.Pattern)

        '内容を読込
        TsutiXml.LoadXML(パス, G_Page, Nothing, G_Rectangle, Nothing, Nothing, New String() {"PAGE", "RECTANGLE"}, New String() {"SYURYOSYO"}, G_Gakunen)
        ' The same file is loaded a second time into G_Base, PAGE only. G_Page and G_Rectangle
        ' were filled above, both restricted to the SYURYOSYO section of the current grade.
        TsutiXml.LoadXML(パス, G_Base, Nothing, Nothing, Nothing, Nothing, New String() {"PAGE"}, New String() {"SYURYOSYO"}, G_Gakunen)

        G_Page.ConvertSyuryoSyo(G_Gakunen)

        ' Resets the Syukketsu ranges on HYOSHI, SEIKATSU and SYURYOSYO after the load.
        G_Page(G_Gakunen).HYOSHI.Syukketsu.InitializeHani()
        G_Page(G_Gakunen).SEIKATSU.Syukketsu.InitializeHani()
        G_Page(G_Gakunen).SYURYOSYO.Syukketsu.InitializeHani()

        '修了所の表記
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.SyuryoYMD = "令和 2 年 3 月 31 日"

        '平均体格点の表記
        G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title = G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv(29.ToString, VbStrConv.Wide, 0), StrConv((clsGlobal.G_Nendo - 1988 - 1).ToString, VbStrConv.Wide, 0))
        G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title = G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv(29.ToString, VbStrConv.Narrow, 0), StrConv((clsGlobal.G_Nendo - 1988 - 1).ToString, VbStrConv.Narrow, 0))
        G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title = G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv(2017.ToString, VbStrConv.Wide, 0), StrConv((clsGlobal.G_Nendo - 1).ToString, VbStrConv.Wide, 0))
        G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title = G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv(2017.ToString, VbStrConv.Narrow, 0), StrConv((clsGlobal.G_Nendo - 1).ToString, VbStrConv.Narrow, 0))


        If G_Page(G_Gakunen).SYURYOSYO.Pattern = EnumPattern.C Then
            If G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then
                G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.WakuLine = 2
            End If
        End If

        ' A3_1 layout tweaks: patterns A and C get a Mikata font size of 10, and pattern C ends
        ' with WakuLine 1 because this block runs after the one above.
        If G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then
            If G_Page(G_Gakunen).SYURYOSYO.Pattern = EnumPattern.A OrElse G_Page(G_Gakunen).SYURYOSYO.Pattern = EnumPattern.C Then
                G_Page(G_Gakunen).SYURYOSYO.Mikata.FontSize = 10
            End If
            If G_Page(G_Gakunen).SYURYOSYO.Pattern = EnumPattern.C Then
                G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.WakuLine = 1
            End If
        End If

        '文章
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.Title = ソース.SyuBunsyo.Title
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.SyuryoYMD = ソース.SyuBunsyo.SyuryoYMD
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.Bunsyo1 = ソース.SyuBunsyo.Bunsyo1
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.Bunsyo2 = ソース.SyuBunsyo.Bunsyo2
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.Bunsyo3 = ソース.SyuBunsyo.Bunsyo3
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.Bunsyo4 = ソース.SyuBunsyo.Bunsyo4
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.JidoTitle = ソース.SyuBunsyo.JidoTitle
        G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.KochoTitle = ソース.SyuBunsyo.KochoTitle

        'ひとことおたより        
        G_Page(G_Gakunen).SYURYOSYO.Mikata.Title = ソース.Mikata.Title
        G_Page(G_Gakunen).SYURYOSYO.Mikata.Text = ソース.Mikata.Text

        '平均体格点
        G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.Title = ソース.HeikinTaii.Title
        G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.TDFK = ソース.HeikinTaii.TDFK

        '学力の定着問題
        G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei.Title = ソース.ShintaiSokutei.Title
        ' The loop bounds are the new template's list counts, and the snapshot is read at the same
        ' indexes, so it must hold at least as many entries.
        For i As Integer = 0 To G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Komoku.Count - 1
            G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Komoku(i).CopyProperty(ソース.ShintaiSokutei_Detail_Komoku(i))
        Next

        For i As Integer = 0 To G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki.Count - 1
            G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei_Detail_Gakki(i).CopyProperty(ソース.ShintaiSokutei_Detail_Gakki(i))
        Next


        '出欠の記録
        G_Page(G_Gakunen).SYURYOSYO.Syukketsu.CopyProperty(ソース.Syukketsu, False)
        For i As Integer = 0 To G_Page(G_Gakunen).SYURYOSYO.Syukketsu_Detail.Count - 1
            G_Page(G_Gakunen).SYURYOSYO.Syukketsu_Detail(i).CopyProperty(ソース.Syukketsu_Detail(i))
        Next

        ' Seal settings are taken in priority order: HYOSHI if its MitomeinUmu is set, otherwise
        ' SEIKATSU, otherwise the snapshot. This branch is taken when any of those three has the
        ' flag set.
        If (G_Page(G_Gakunen).HYOSHI.MitomeinUmu = True OrElse G_Page(G_Gakunen).SEIKATSU.MitomeinUmu = True) OrElse (ソース.MitomeinUmu = True) Then

            If G_Page(G_Gakunen).HYOSHI.MitomeinUmu Then
                G_Page(G_Gakunen).SYURYOSYO.Mitomein.CopyProperty(G_Page(G_Gakunen).HYOSHI.Mitomein, False)
            ElseIf G_Page(G_Gakunen).SEIKATSU.MitomeinUmu Then
                G_Page(G_Gakunen).SYURYOSYO.Mitomein.CopyProperty(G_Page(G_Gakunen).SEIKATSU.Mitomein, False)
            Else
                G_Page(G_Gakunen).SYURYOSYO.Mitomein.CopyProperty(ソース.Mitomein, False)
            End If

            ''保護者　あり　担任　あり　校長あり
        Else
            ' No section had the flag set, so only the detail settings come from the snapshot. If
            ' the loaded template turns MitomeinUmu on, the result is pushed to HYOSHI and
            ' SEIKATSU so all three pages match.
            G_Page(G_Gakunen).SYURYOSYO.Mitomein.CopyDetailProperty(ソース.Mitomein)

            If G_Page(G_Gakunen).SYURYOSYO.MitomeinUmu Then
                G_Page(G_Gakunen).HYOSHI.Mitomein.CopyProperty(G_Page(G_Gakunen).SYURYOSYO.Mitomein, False)
                G_Page(G_Gakunen).SEIKATSU.Mitomein.CopyProperty(G_Page(G_Gakunen).SYURYOSYO.Mitomein, False)
            End If

        End If

        G_Page(G_Gakunen).SYURYOSYO.KateiRenraku.Title = ソース.KateiRenraku.Title
        G_Page(G_Gakunen).SYURYOSYO.MitomeinUmuKocho = ソース.MitomeinUmuKocho
        G_Page(G_Gakunen).SYURYOSYO.MitomeinUmuTannin = ソース.MitomeinUmuTannin
        G_Page(G_Gakunen).SYURYOSYO.MitomeinUmuHogosya = ソース.MitomeinUmuHogosya

        G_Page(G_Gakunen).SYURYOSYO.GakkimeiInfo.Kakko1 = ソース.GakkimeiInfo.Kakko1
        G_Page(G_Gakunen).SYURYOSYO.GakkimeiInfo.Kakko2 = ソース.GakkimeiInfo.Kakko2

        ' Entities are rebuilt only after every copy-back, so the rebuilt rectangle-4 entities
        ' reflect the restored values.
        G_Rectangle.Conversion(0)
        MakeupEntities(True, -1, False, 4, True)

        ' The report radio and InitializeSet run under _LoadFlag, so their own change handlers do
        ' not act on this refresh.
        _LoadFlag = True
        If G_Page(G_Gakunen).SYURYOSYO.Report = EnumReport.Gakki Then
            rdbSyuReportGakki.Checked = True
        Else
            rdbSyuReportNenkan.Checked = True
        End If
        InitializeSet()
        _LoadFlag = False

        pnlPreview1.ClearSelection()

        pnlPreview1.DrawEntity(New Point(0, 0))

    End Sub
#End Region


#Region " 学習のようす表示列数 "


    ''' <summary>
    ''' [Edit]2012/05/14 表示列数切り替え制御追加
    ''' </summary>
    Private Sub rdbGakGakusyuHyoka1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbGakGakusyuHyoka1.CheckedChanged

        ' Handles both checking and unchecking. Choosing another column option unchecks this
        ' button and also lands here.
        If _LoadFlag Then Exit Sub

        If Me.rdbGakGakusyuHyoka1.Checked = True Then

            ' Saves the current column counts for gaki 1, 2, 3 and 9 before forcing them to 1, so
            ' switching back can restore them.
            For Each gaki In New Integer() {1, 2, 3, 9}
                G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSuSave(gaki) = _
                 G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(gaki)

                G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(gaki) = 1
            Next

        Else

            ' Restores the saved counts. A saved value of 1 or less falls back to 3. For example,
            ' saved 2 restores 2, and saved 1 gives 3.
            For Each gaki In New Integer() {1, 2, 3, 9}
                If G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSuSave(gaki) <= 1 Then
                    G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(gaki) = 3
                Else
                    G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(gaki) = _
                     G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSuSave(gaki)
                End If
            Next
        End If

        pnlPreview1.ClearSelection()

        ' Updates only the two named learning entities on rectangle 2 for the current grade
        ' instead of rebuilding the whole page.
        UpdateEntity(False, G_Gakunen, False, 2, "学習_学習のようす,学習_学習のようす評価", False)
        pnlPreview1.DrawEntity(New Point(0, 0))

    End Sub


#End Region


#Region "確定"
    Private Sub chkKakutei_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKakutei.CheckedChanged

        ' The panel lock and the red or black colouring of column 0 run before the _LoadFlag
        ' check, so they also apply when the state is set during loading.
        pnlHyo.Enabled = Not chkKakutei.Checked
        pnlGak.Enabled = Not chkKakutei.Checked
        pnlSei.Enabled = Not chkKakutei.Checked
        pnlSyu.Enabled = Not chkKakutei.Checked

        For i As Integer = 0 To sprKakutei_Sheet1.RowCount - 1
            If chkKakutei.Checked = True Then
                sprKakutei_Sheet1.Cells(i, 0).ForeColor = System.Drawing.Color.Red
            Else
                sprKakutei_Sheet1.Cells(i, 0).ForeColor = System.Drawing.Color.Black
            End If
        Next

        If _LoadFlag Then Exit Sub

        ' Only a user toggle reaches this point. It clears _確定保存 and writes the state into
        ' KakuteiFlg entries 1 to 6.
        _確定保存 = False

        For i As Integer = 1 To 6
            G_System.SYSTEM.KakuteiFlg(i) = chkKakutei.Checked
        Next

        pnlPreview1.ClearSelection()

    End Sub
#End Region

    ''' <summary>
    ''' Key presses are forwarded to the preview panel, and each one disables undo.
    ''' </summary>
    Private Sub lblDummy_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lblDummy.KeyDown
        pnlPreview1.KeyDownProc(e)
        btnUndo.Enabled = False

    End Sub

    ''' <summary>
    ''' Sizes the background and margin panels from paper type, zoom and _拡張. On A4_4 or A4_3 paper
    ''' in 縮小 mode, scrolling is off because the page fits. Example: with _拡張 set, the background is
    ''' 928 wide and the 412-wide margin sits at (928-412)/2 = 258.
    ''' </summary>
    Public Sub SetPanelSize()
        If G_System.SYSTEM.PaperType = EnumPaperType.A4_4 OrElse G_System.SYSTEM.PaperType = EnumPaperType.A4_3 Then
            If pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.縮小 Then
                If _拡張 Then
                    pnlBackGround.Width = 928
                    pnlBackGround.Height = 624
                    pnlMargin.Width = 412
                    pnlMargin.Height = 584
                    pnlMargin.Left = 258
                    pnlMargin.Top = 12
                Else
                    pnlBackGround.Width = 436
                    pnlBackGround.Height = 624
                    pnlMargin.Width = 412
                    pnlMargin.Height = 584
                    pnlMargin.Left = 9
                    pnlMargin.Top = 12
                End If

                pnlMain.AutoScroll = False
            Else
                If _拡張 Then
                    pnlBackGround.Width = 908
                    pnlBackGround.Height = 1194
                    pnlMargin.Height = 1168
                    pnlMargin.Width = 824
                    pnlMargin.Left = 40
                    pnlMargin.Top = 12
                Else
                    pnlBackGround.Width = 848
                    pnlBackGround.Height = 1194
                    pnlMargin.Height = 1168
                    pnlMargin.Width = 824
                    pnlMargin.Left = 9
                    pnlMargin.Top = 12
                End If

                pnlMain.AutoScroll = True
            End If
        Else
            If pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.縮小 Then
                If _拡張 Then
                    pnlBackGround.Width = 928
                    pnlBackGround.Height = 600
                    pnlMargin.Width = 824
                    pnlMargin.Height = 584
                    pnlMargin.Left = 53
                    pnlMargin.Top = 12
                Else
                    pnlBackGround.Width = 843
                    pnlBackGround.Height = 592
                    pnlMargin.Width = 824
                    pnlMargin.Height = 584
                    pnlMargin.Left = 9
                    pnlMargin.Top = 4
                End If
            Else
                ' For paper other than A4_4 or A4_3 at full zoom, _拡張 has no effect and the size
                ' is fixed.
                pnlBackGround.Width = 1666
                pnlBackGround.Height = 1192
                pnlMargin.Width = 1648
                pnlMargin.Height = 1168
                pnlMargin.Left = 9
                pnlMargin.Top = 12
            End If
            pnlMain.AutoScroll = True
        End If
    End Sub

    ''' <summary>
    ''' Also shows or hides the annual-report options for GAKUSYU and SEIKATSU. Any Report value
    ''' other than Gakki is shown as Nenkan. _LoadFlag is not set here, so the radio handlers run
    ''' unless the caller has set it.
    ''' </summary>
    Private Sub SetReportType()

        If G_Page(G_Gakunen).HYOSHI.Report = EnumReport.Gakki Then
            rdbHyoReportGakki.Checked = True
        Else
            rdbHyoReportNenkan.Checked = True
        End If

        If G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Gakki Then
            rdbGakReportGakki.Checked = True
            chkGakGakusyuNenkan.Visible = False
            rdbGakGakusyuAll.Visible = False
            rdbGakGakusyu.Visible = False
        Else
            rdbGakReportNenkan.Checked = True
            chkGakGakusyuNenkan.Visible = True
            rdbGakGakusyuAll.Visible = True
            rdbGakGakusyu.Visible = True
        End If

        If G_Page(G_Gakunen).SEIKATSU.Report = EnumReport.Gakki Then
            rdbSeiReportGakki.Checked = True
            chkSeiSeikatsuNenkan.Visible = False
            rdbSeiSeikatsuAll.Visible = False
            rdbSeiSeikatsu.Visible = False
        Else
            rdbSeiReportNenkan.Checked = True
            chkSeiSeikatsuNenkan.Visible = True
            rdbSeiSeikatsuAll.Visible = True
            rdbSeiSeikatsu.Visible = True
        End If

        If G_Page(G_Gakunen).SYURYOSYO.Report = EnumReport.Gakki Then
            rdbSyuReportGakki.Checked = True
        Else
            rdbSyuReportNenkan.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only checks the radios. A Report value that is neither Gakki nor Nenkan leaves that
    ''' section's radios as they are.
    ''' </summary>
    Private Sub SetGakiNenkan()
        Select Case G_Page(G_Gakunen).HYOSHI.Report
            Case EnumReport.Gakki
                rdbHyoReportGakki.Checked = True
            Case EnumReport.Nenkan
                rdbHyoReportNenkan.Checked = True
        End Select

        Select Case G_Page(G_Gakunen).GAKUSYU.Report
            Case EnumReport.Gakki
                rdbGakReportGakki.Checked = True
            Case EnumReport.Nenkan
                rdbGakReportNenkan.Checked = True
        End Select

        Select Case G_Page(G_Gakunen).SEIKATSU.Report
            Case EnumReport.Gakki
                rdbSeiReportGakki.Checked = True
            Case EnumReport.Nenkan
                rdbSeiReportNenkan.Checked = True
        End Select

        Select Case G_Page(G_Gakunen).SYURYOSYO.Report
            Case EnumReport.Gakki
                rdbSyuReportGakki.Checked = True
            Case EnumReport.Nenkan
                rdbSyuReportNenkan.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Refreshes every entity on every grade ("*" with -1), then InitializeSet reloads the
    ''' controls.
    ''' </summary>
    Public Sub ChangedCommonInfo()
        UpdateEntity(True, -1, True, -1, "*", True)
        InitializeSet()
    End Sub

    ''' <summary>
    ''' Shows the current gaki column count in the radio buttons, with the count in full-width
    ''' digits in the label. With RetsuSu 1 and a saved value of 4, Hyoka1 is checked and the Hyoka3
    ''' label shows the saved 4. With RetsuSu 3, Hyoka3 is checked and shows 3.
    ''' </summary>
    Private Sub SetGakusyuRetsuSu()
        If G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(G_Gaki) <= 1 Then
            ' Checking Hyoka1 fires its CheckedChanged handler unless the caller has _LoadFlag
            ' set.
            Me.rdbGakGakusyuHyoka1.Checked = True
            If G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSuSave(G_Gaki) <= 1 Then
                Me.rdbGakGakusyuHyoka3.Text = "ことばで表示(３列表示)"
            Else
                Me.rdbGakGakusyuHyoka3.Text = "ことばで表示(" & StrConv(CStr(G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSuSave(G_Gaki)), VbStrConv.Wide) & "列表示)"
            End If
        Else
            Me.rdbGakGakusyuHyoka3.Checked = True
            Me.rdbGakGakusyuHyoka3.Text = "ことばで表示(" & StrConv(CStr(G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(G_Gaki)), VbStrConv.Wide) & "列表示)"
        End If
    End Sub

End Class
