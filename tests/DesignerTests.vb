Imports PRJ_TsutiSakusei

' Jobs 9, 13–19, 23 and the designer's zoom, grid, expand and undo buttons, each through its control.
Public Class DesignerTests

    ' The designer on a new A4×4 layout of three terms (or on the saved layout strName), shown modeless.
    Private Function Open(Optional ByVal strName As String = Nothing) As F_TsutiSakusei
        Dim d As New F_TsutiSakusei With {.書式区分 = If(strName Is Nothing, EnumSyoshikiKbn.AddNew, EnumSyoshikiKbn.Update), .書式名 = If(strName, ""),
                                          .用紙タイプ = EnumPaperType.A4_4, .学期制 = EnumGakisei.Gakki3}
        d.Show()
        Application.DoEvents()
        Return d
    End Function

    Private Shared Sub Raise(ByVal c As Object, ByVal method As String, ByVal e As EventArgs)
        Dim t As Type = c.GetType
        While t.GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly) Is Nothing
            t = t.BaseType
        End While
        t.GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly).Invoke(c, {e})
    End Sub

    ' The mouse on the preview at a point of the layout (the preview shows it at half size).
    Private Shared Sub Mouse(ByVal d As F_TsutiSakusei, ByVal method As String, ByVal p As Point, Optional ByVal b As MouseButtons = MouseButtons.Left)
        Raise(d.pnlPreview1, method, New MouseEventArgs(b, 1, p.X \ 2, p.Y \ 2, 0))
    End Sub

    Private Shared Function Center(ByVal e As Entity) As Point
        Return New Point(e.Location.X + e.Size.Width \ 2, e.Location.Y + e.Size.Height \ 2)
    End Function

    ' Right-click on the item, then the menu entry (raised on the menu: Mono's PerformClick raises no ItemClicked).
    Private Shared Sub Menu(ByVal d As F_TsutiSakusei, ByVal p As Point, ByVal text As String)
        Mouse(d, "OnMouseDown", p, MouseButtons.Right)
        Mouse(d, "OnMouseUp", p, MouseButtons.Right)
        Dim m As ContextMenuStrip = d.pnlPreview1.ContextMenuStrip
        Raise(m, "OnItemClicked", New ToolStripItemClickedEventArgs(m.Items.Cast(Of ToolStripItem).First(Function(i) i.Text = text)))
    End Sub

    <Fact>
    Public Sub DragMovesAnItemAndUndoPutsItBack()
        NewDataRoot()
        Dim d = Open()
        Dim e = G_Entities(1).Find("表紙_学校名")
        Dim was = e.Location
        Dim p = Center(e)
        Mouse(d, "OnMouseDown", p)
        Mouse(d, "OnMouseMove", p + New Size(20, 30))
        Mouse(d, "OnMouseMove", p + New Size(40, 62))
        Mouse(d, "OnMouseUp", p + New Size(40, 62))
        Assert.Equal(was + New Size(40, 64), e.Location)
        Assert.True(d.btnUndo.Enabled)
        d.btnUndo.PerformClick()
        Assert.Equal(was, e.Location)
        Assert.False(d.btnUndo.Enabled)
        d.Close()
    End Sub

    <Fact>
    Public Sub MenuOrdersHidesAndMoves()
        NewDataRoot()
        Dim d = Open()
        Dim page = G_Entities(1)(1)
        Dim e = page.Find("表紙_学校名")
        Menu(d, Center(e), "最背面へ移動")
        Assert.Same(e, page.Buffer(0))
        Menu(d, Center(e), "最前面へ移動")
        Assert.Same(e, page.Buffer.Last)
        Dim t = e.Transparent
        Menu(d, Center(e), If(t, "不透過", "透過"))
        Assert.Equal(Not t, e.Transparent)
        WhenShown(Of F_PointSet)(Sub(f)
                                     f.txtPointX_N.Value = 5
                                     f.txtPointY_N.Value = 10
                                     f.btnOK.Select()
                                     f.btnOK.PerformClick()
                                 End Sub)
        Menu(d, Center(e), "位置")
        Assert.True(AllDone)
        Assert.Equal(New Point(48, 88), e.Location)
        Menu(d, Center(e), "非表示")
        Assert.False(G_Page(1).HYOSHI.GakoUmu)
        Assert.False(e.Visible)
        Assert.False(d.chkHyoGako.Checked)
        d.Close()
    End Sub

    <Fact>
    Public Sub ArrowKeysMoveTheSelection()
        NewDataRoot()
        Dim d = Open()
        Dim e = G_Entities(1).Find("表紙_学校名")
        Dim was = e.Location
        Mouse(d, "OnMouseDown", Center(e))
        Mouse(d, "OnMouseUp", Center(e))
        Raise(d.lblDummy, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Raise(d.lblDummy, "OnKeyDown", New KeyEventArgs(Keys.Left))
        Assert.Equal(was + New Size(-8, 8), e.Location)
        Mouse(d, "OnMouseDown", Center(e))
        Mouse(d, "OnMouseMove", Center(e) + New Size(40, 0))
        Mouse(d, "OnMouseUp", Center(e) + New Size(40, 0))
        Assert.Equal(was + New Size(32, 8), e.Location)
        d.Close()
    End Sub

    <Fact>
    Public Sub RightEdgeDragResizesAnItem()
        NewDataRoot()
        Dim d = Open()
        Dim e = G_Entities(1).Find("表紙_学校名")
        Dim was = e.Size
        Dim p As New Point(e.Location.X + e.Size.Width - 2, Center(e).Y)
        Mouse(d, "OnMouseDown", Center(e))
        Mouse(d, "OnMouseUp", Center(e))
        Mouse(d, "OnMouseDown", p)
        Mouse(d, "OnMouseMove", p + New Size(-16, 0))
        Mouse(d, "OnMouseUp", p + New Size(-16, 0))
        Assert.Equal(was - New Size(16, 0), e.Size)
        d.Close()
    End Sub

    ' A text item added on the cover through 項目の追加.
    Private Function AddText(ByVal d As F_TsutiSakusei) As TsutiTsuikaDetail
        WhenShown(Of F_Tsuika1)(Sub(f)
                                    f.txtText.Text = "連絡"
                                    f.btnOK.PerformClick()
                                End Sub)
        d.btnKomokuAdd1.PerformClick()
        Return G_Tsuika(1).TsuikaDetail.Single
    End Function

    <Fact>
    Public Sub CopyPasteAndDeleteAnAddedItem()
        NewDataRoot()
        Dim d = Open()
        Dim t = AddText(d)
        Menu(d, Center(t.ENT), "コピー")
        Menu(d, New Point(100, 1040), "貼り付け")
        Assert.Equal(2, G_Tsuika(1).TsuikaDetail.Count)
        Dim c = G_Tsuika(1).TsuikaDetail(1)
        Assert.Equal("連絡", c.ENT.Text)
        Assert.Equal(New Point(96, 988), c.ENT.Location)
        Answer(DialogResult.Yes)
        Menu(d, Center(c.ENT), "削除")
        Assert.True(AllDone)
        Assert.False(c.ENT.Visible)
        d.Close()
    End Sub

    <Fact>
    Public Sub CoverCheckBoxAndTextRedrawThePreview()
        NewDataRoot()
        Dim d = Open()
        d.chkHyoNendo.Checked = False
        Assert.False(G_Page(1).HYOSHI.NendoUmu)
        Assert.False(G_Entities(1).Find("表紙_年度").Visible)
        d.txtHyoGako.Text = "青空小学校"
        Raise(d.txtHyoGako, "OnValidating", New ComponentModel.CancelEventArgs)
        Assert.Equal("青空小学校", G_Page(1).HYOSHI.Gako.Text)
        d.TsutiCheckBox2.Checked = True
        Dim kana = G_Entities(1).Find("表紙_児童ふりがな")
        Assert.True(kana.Visible)
        Assert.True(kana.Location.Y + kana.Size.Height <= G_Entities(1).Find("表紙_児童名").Location.Y) ' above the name, not on it
        d.Close()
    End Sub

    <Fact>
    Public Sub CoverImageIsReadThenCleared()
        Dim png As String = IO.Path.Combine(NewDataRoot(), "校章.png")
        Using b As New Bitmap(20, 10) : b.Save(png) : End Using
        Dim d = Open()
        d.chkHyoImage1.Checked = True
        WhenFileDialog(png)
        d.btnHyoImageRead1.PerformClick()
        Dim e = G_Entities(1).Find("表紙_画像1")
        Assert.Equal(png, e.ImageFile)
        Assert.Equal("設定済", d.lblHyoImageKakunin1.Text)
        SaveSyoshiki("書式Ａ", False)
        d.Close()
        d = Open("書式Ａ")
        e = G_Entities(1).Find("表紙_画像1")
        Assert.True(IO.File.Exists(e.ImageFile))
        Answer(DialogResult.Yes)
        d.btnHyoImageClear1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("", e.ImageFile)
        Assert.Equal(2, G_Page(1).HYOSHI.Image.Setting1)
        Assert.Equal("未設定", d.lblHyoImageKakunin1.Text)
        d.Close()
    End Sub

    <Fact>
    Public Sub GradeTabTermAndReportSwitchThePreview()
        NewDataRoot()
        Dim d = Open()
        G_Page(3).GAKUSYU.Report = EnumReport.Nenkan
        Raise(d.sprKakutei, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Raise(d.sprKakutei, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Assert.Equal(3, G_Gakunen)
        d.tcrShoshiki.SelectedIndex = 1
        Assert.Equal(2, G_PageNo)
        Assert.True(d.rdbGakReportNenkan.Checked)
        d.cmbTGaki.SelectedIndex = 1
        Assert.Equal(2, G_Gaki)
        d.rdbGakReportGakki.Checked = True
        Assert.Equal(EnumReport.Gakki, G_Page(3).GAKUSYU.Report)
        Assert.Equal(EnumReport.Nenkan, G_Page(1).GAKUSYU.Report)
        Dim heads = G_Entities(3).Find("学習_学習のようす").Cells.Cast(Of Entity.CellInfo).Select(Function(c) c.Text)
        Assert.Contains("２学期", heads)
        Assert.DoesNotContain("１学期", heads)
        d.rdbGakGakusyuHyoka3.Checked = True
        Assert.Equal(3, G_Page(3).GAKUSYU.GakusyuRetsuSu(2))
        d.rdbGakGakusyuHyoka1.Checked = True
        Assert.Equal(1, G_Page(3).GAKUSYU.GakusyuRetsuSu(2))
        d.Close()
    End Sub

    <Fact>
    Public Sub CoverPatternBDropsTheTargets()
        NewDataRoot()
        Dim d = Open()
        Answer(DialogResult.Yes)
        d.rdbHyoPatternB.Checked = True
        Assert.True(AllDone)
        Assert.Equal(EnumPattern.B, G_Page(1).HYOSHI.Pattern)
        Assert.False(G_Entities(1).Find("表紙_目標").Visible)
        Answer(DialogResult.Yes)
        d.tcrShoshiki.SelectedIndex = 3
        d.rdbSyuPatternC.Checked = True
        Assert.Equal(EnumPattern.C, G_Page(1).SYURYOSYO.Pattern)
        d.Close()
    End Sub

    <Fact>
    Public Sub FontOfTheLayoutAndOfAddedItems()
        NewDataRoot()
        Dim d = Open()
        Dim t = AddText(d)
        Dim font As String = d.cmbFont.Items.Cast(Of String).First(Function(f) f <> G_System.SYSTEM.FontName)
        d.cmbFont.SelectedItem = font
        Assert.Equal(font, G_System.SYSTEM.FontName)
        Assert.Equal(font, G_Entities(2).Find("表紙_学校名").FontName)
        Answer(DialogResult.Yes)
        d.btnApplyTsuika.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(font, t.FontName)
        Assert.Equal(font, t.ENT.FontName)
        d.Close()
    End Sub

    <Fact>
    Public Sub FinalizeLocksThePanelsAndThePreview()
        NewDataRoot()
        Dim d = Open()
        d.chkKakutei.Checked = True
        Assert.False(d.pnlHyo.Enabled)
        Assert.False(d.pnlSyu.Enabled)
        Assert.True(G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.JidoKojinTab))
        Dim e = G_Entities(1).Find("表紙_学校名")
        Dim was = e.Location
        Mouse(d, "OnMouseDown", Center(e))
        Mouse(d, "OnMouseMove", Center(e) + New Size(40, 40))
        Mouse(d, "OnMouseUp", Center(e) + New Size(40, 40))
        Assert.Null(d.pnlPreview1.選択図形)
        Assert.Equal(was, e.Location)
        d.chkKakutei.Checked = False
        Assert.True(d.pnlHyo.Enabled)
        Assert.False(G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.Basic))
        d.Close()
    End Sub

    ' 書式のコピー from grade 1 to grade 2, the cover only, by the button that click picks.
    Private Sub CopyCover(ByVal d As F_TsutiSakusei, ByVal click As Func(Of F_SyoshikiCopy, Button), Optional ByVal learning As Boolean = False)
        WhenShown(Of F_SyoshikiCopy)(Sub(f)
                                         f.chkHyoshi.Checked = True
                                         f.chkGakusyu.Checked = learning
                                         f.BeginInvoke(New Action(AddressOf click(f).PerformClick))
                                     End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        d.btnSyoshikiCopy.PerformClick()
        Assert.True(AllDone)
    End Sub

    <Fact>
    Public Sub CopyAllCopiesTheCoverToTheNextGrade()
        NewDataRoot()
        Dim d = Open()
        d.txtHyoGako.Text = "青空小学校"
        Raise(d.txtHyoGako, "OnValidating", New ComponentModel.CancelEventArgs)
        G_Entities(1).Find("表紙_学校名").Location = New Point(64, 400)
        G_Page(1).GAKUSYU.GakusyuYosu.DetailGakki(1).HyokaSetsumei = "Ａ：よくできる"
        CopyCover(d, Function(f) f.btnOK, True)
        Assert.Equal("青空小学校", G_Page(2).HYOSHI.Gako.Text)
        Assert.Equal(New Point(64, 400), G_Entities(2).Find("表紙_学校名").Location)
        Assert.Equal("Ａ：よくできる", G_Page(2).GAKUSYU.GakusyuYosu.DetailGakki(1).HyokaSetsumei)
        Assert.NotEqual("青空小学校", G_Page(3).HYOSHI.Gako.Text)
        d.Close()
    End Sub

    <Fact>
    Public Sub CopyAddedItemsOnlyLeavesTheBasicItems()
        NewDataRoot()
        Dim d = Open()
        AddText(d)
        G_Page(1).HYOSHI.Gako.Text = "青空小学校"
        CopyCover(d, Function(f) f.btnTsuikaOnly)
        Assert.Equal("連絡", G_Tsuika(2).TsuikaDetail.Single.ENT.Text)
        Assert.Same(G_Entities(2)(1), G_Tsuika(2).TsuikaDetail.Single.ENT.EntityPage)
        Assert.NotEqual("青空小学校", G_Page(2).HYOSHI.Gako.Text)
        d.Close()
    End Sub

    <Fact>
    Public Sub CopyOtherPageItemsMovesThemInTheTargetGrade()
        NewDataRoot()
        Dim d = Open()
        Dim e = G_Entities(1).Find("生活_出欠の記録")
        G_Entities(1).ChangePage(e, 3, 1)
        e.Location = New Point(64, 800)
        G_Page(1).HYOSHI.Gako.Text = "青空小学校"
        CopyCover(d, Function(f) f.btnBetsuOnly)
        Dim e2 = G_Entities(2).Find("生活_出欠の記録")
        Assert.Same(G_Entities(2)(1), e2.EntityPage)
        Assert.Equal(New Point(64, 800), e2.Location)
        Assert.NotEqual("青空小学校", G_Page(2).HYOSHI.Gako.Text)
        d.Close()
    End Sub

    <Fact>
    Public Sub CopyRefusesWhenTheLayoutIsFinalized()
        NewDataRoot()
        Dim d = Open()
        d.chkKakutei.Checked = True
        G_Page(1).HYOSHI.Gako.Text = "青空小学校"
        Dim stillOpen As Boolean
        WhenShown(Of F_SyoshikiCopy)(Sub(f)
                                         f.chkHyoshi.Checked = True
                                         f.BeginInvoke(Sub()
                                                           f.btnOK.PerformClick()
                                                           stillOpen = f.Visible
                                                           f.btnClose.PerformClick()
                                                       End Sub)
                                     End Sub)
        Answer(DialogResult.OK)
        d.btnSyoshikiCopy.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("コピー先の学年は確定済みです。", Messages.Last)
        Assert.True(stillOpen)
        Assert.NotEqual("青空小学校", G_Page(2).HYOSHI.Gako.Text)
        d.Close()
    End Sub

    ' A layout saved under the name from a designer of its own.
    Private Sub Saved(ByVal strName As String)
        Dim d = Open()
        SaveSyoshiki(strName, False)
        d.Close()
    End Sub

    Private Function Backups() As String()
        Dim dir As String = IO.Path.Combine(Path.P_BackupPass, "通知表書式バックアップ")
        Return If(IO.Directory.Exists(dir), IO.Directory.GetDirectories(dir), {})
    End Function

    <Fact>
    Public Sub OverwriteSaveKeepsABackupOfTheOldFile()
        NewDataRoot()
        Saved("書式Ａ")
        Dim d = Open("書式Ａ")
        Assert.Equal("書式Ａ", d.lblSyoshiki.Text)
        G_Page(1).HYOSHI.Gako.Text = "青空小学校"
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        d.btnSyoshikiSave2.PerformClick()
        Assert.True(AllDone)
        Assert.Contains("青空小学校", IO.File.ReadAllText(IO.Path.Combine(Path.P_XmlPass, "書式Ａ.xml")))
        Assert.DoesNotContain("青空小学校", IO.File.ReadAllText(IO.Path.Combine(Backups.Single, "書式Ａ.xml")))
        d.Close()
    End Sub

    <Fact>
    Public Sub OverwriteDeclinedWritesNothing()
        NewDataRoot()
        Saved("書式Ａ")
        Dim d = Open("書式Ａ")
        G_Page(1).HYOSHI.Gako.Text = "青空小学校"
        Answer(DialogResult.No)
        d.btnSyoshikiSave2.PerformClick()
        Assert.True(AllDone)
        Assert.DoesNotContain("青空小学校", IO.File.ReadAllText(IO.Path.Combine(Path.P_XmlPass, "書式Ａ.xml")))
        Assert.Empty(Backups)
        d.Close()
    End Sub

    <Fact>
    Public Sub SaveAsWritesANewLayoutAndKeepsTheOld()
        NewDataRoot()
        Saved("書式Ａ")
        Dim d = Open("書式Ａ")
        G_Page(1).HYOSHI.Gako.Text = "青空小学校"
        Dim given As String = Nothing
        WhenShown(Of F_SyoshikiSave)(Sub(f)
                                         given = f.書式名
                                         f.txtSyoshiki.Text = "書式Ｂ"
                                         f.BeginInvoke(New Action(AddressOf f.btnOK.PerformClick))
                                     End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        d.btnSyoshikiSave1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("書式Ａ", given)
        Assert.Equal("書式Ｂ", d.lblSyoshiki.Text)
        Assert.Equal("書式Ｂ", G_System.SYSTEM.TsutiName)
        Assert.Contains("青空小学校", IO.File.ReadAllText(IO.Path.Combine(Path.P_XmlPass, "書式Ｂ.xml")))
        Assert.DoesNotContain("青空小学校", IO.File.ReadAllText(IO.Path.Combine(Path.P_XmlPass, "書式Ａ.xml")))
        d.Close()
    End Sub

    <Fact>
    Public Sub ZoomGridAndExpandButtons()
        NewDataRoot()
        Dim d = Open()
        Dim small As Size = d.pnlPreview1.Size
        d.btnZoom.PerformClick()
        Assert.Equal(TsutiPreviewPanel.ZoomType.等倍, d.pnlPreview1.ズーム)
        Assert.Equal(small + small, d.pnlPreview1.Size)
        d.btnZoom.PerformClick()
        Assert.Equal(small, d.pnlPreview1.Size)
        d.btnMasDisp.PerformClick()
        Assert.False(d.pnlPreview1.マス目表示)
        d.btnEnhanc.PerformClick()
        Assert.Equal(New Rectangle(0, d.pnlMain.Top, 932, d.pnlMain.Height), d.pnlMain.Bounds)
        d.btnEnhanc.PerformClick()
        Assert.Equal(New Rectangle(502, d.pnlMain.Top, 436, d.pnlMain.Height), d.pnlMain.Bounds)
        d.Close()
    End Sub

    <Fact>
    Public Sub PatternChangeDeclinedKeepsThePattern()
        NewDataRoot()
        Dim d = Open()
        Answer(DialogResult.No)
        d.rdbHyoPatternC.Checked = True
        Assert.True(AllDone)
        Assert.Equal(EnumPattern.A, G_Page(1).HYOSHI.Pattern)
        Assert.True(d.rdbHyoPatternA.Checked)
        d.Close()
    End Sub

    <Fact>
    Public Sub PasteWithNothingCopiedSaysSo()
        NewDataRoot()
        Dim d = Open()
        Answer(DialogResult.OK)
        Menu(d, New Point(100, 1040), "貼り付け")
        Assert.True(AllDone)
        Assert.Equal("貼り付ける項目がありません。", Messages.Last)
        Assert.Empty(G_Tsuika(1).TsuikaDetail)
        d.Close()
    End Sub

    <Fact>
    Public Sub CancelOfTheClosePromptKeepsTheDesignerOpen()
        NewDataRoot()
        Dim open As Boolean
        InDesigner(Sub(d)
                       d.btnCancel.PerformClick()
                       open = d.Visible
                   End Sub, Sub() Answer(DialogResult.Cancel))
        Assert.True(AllDone)
        Assert.True(open)
    End Sub

    <Fact>
    Public Sub CloseWithSaveAsksANameThenCloses()
        NewDataRoot()
        Dim result As DialogResult, n As Integer = Messages.Count
        WhenShown(Of F_TsutiSakusei)(Sub(d) d.BeginInvoke(New Action(AddressOf d.btnCancel.PerformClick)))
        Answer(DialogResult.Yes)
        Answer(DialogResult.Yes)
        WhenShown(Of F_SyoshikiSave)(Sub(f)
                                         f.txtSyoshiki.Text = "書式Ａ"
                                         f.BeginInvoke(New Action(AddressOf f.btnOK.PerformClick))
                                     End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        Using d = New F_TsutiSakusei With {.書式区分 = EnumSyoshikiKbn.AddNew, .用紙タイプ = EnumPaperType.A4_4, .学期制 = EnumGakisei.Gakki3}
            result = d.ShowDialog()
        End Using
        Assert.True(AllDone)
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal("書式が確定されていません。このまま保存しますか？", Messages(n + 1))
        Assert.True(IO.File.Exists(IO.Path.Combine(Path.P_XmlPass, "書式Ａ.xml")))
        Assert.False(IO.Directory.Exists(G_TempDir))
    End Sub

    <Fact>
    Public Sub BackReturnsToThePaperStepAndCloseQuits()
        NewDataRoot()
        Dim steps3 As Integer
        WhenShown(Of F_WizardStep2)(Sub(f) f.BeginInvoke(New Action(AddressOf f.btnNext.PerformClick)))
        WhenShown(Of F_WizardStep3)(Sub(f)
                                         steps3 += 1
                                         f.BeginInvoke(New Action(AddressOf f.btnNext.PerformClick))
                                     End Sub)
        WhenShown(Of F_TsutiSakusei)(Sub(d) d.BeginInvoke(New Action(AddressOf d.btnBack.PerformClick)))
        Answer(DialogResult.Yes)
        WhenShown(Of F_WizardStep3)(Sub(f)
                                         steps3 += 1
                                         f.BeginInvoke(New Action(AddressOf f.btnBack.PerformClick))
                                     End Sub)
        WhenShown(Of F_WizardStep2)(Sub(f) f.BeginInvoke(New Action(AddressOf f.btnBack.PerformClick)))
        Dim w As New F_WizardStep1
        w.Show()
        Application.DoEvents()
        w.btnExec1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(2, steps3)
        Assert.False(IO.Directory.Exists(G_TempDir))
        Assert.True(w.Visible)
        w.btnClose.PerformClick()
        Assert.True(w.IsDisposed)
    End Sub

    <Fact>
    Public Sub WindowSelectsSeveralItemsThatMoveTogether()
        NewDataRoot()
        Dim d = Open()
        Dim a = G_Entities(1).Find("表紙_年度"), b = G_Entities(1).Find("表紙_学校名")
        Dim la = a.Location, lb = b.Location
        Mouse(d, "OnMouseDown", New Point(16, la.Y - 4))
        Mouse(d, "OnMouseMove", New Point(740, lb.Y + b.Size.Height + 4))
        Mouse(d, "OnMouseUp", New Point(740, lb.Y + b.Size.Height + 4))
        Assert.Contains(a, d.pnlPreview1.選択図形)
        Assert.Contains(b, d.pnlPreview1.選択図形)
        Mouse(d, "OnMouseMove", Center(d.pnlPreview1.選択図形.Last), MouseButtons.None)
        Assert.Equal(Cursors.SizeAll, d.pnlPreview1.Cursor)
        Mouse(d, "OnMouseDown", Center(b))
        Mouse(d, "OnMouseMove", Center(b) + New Size(0, 40))
        Mouse(d, "OnMouseUp", Center(b) + New Size(0, 40))
        Assert.Equal(la + New Size(0, 40), a.Location)
        Assert.Equal(lb + New Size(0, 40), b.Location)
        d.Close()
    End Sub

End Class
