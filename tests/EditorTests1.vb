Imports PRJ_TsutiSakusei

' Job 8: the section editors of the learning page (評価 in symbols or words, 評定, 外国語活動), of the
' certificate (average physique, body measurements) and of the school-life reading count, each
' opened by its edit button in the designer.
Public Class EditorTests1

    Private Function OpenDesigner(ByVal intTab As Integer) As F_TsutiSakusei
        ClearSteps()
        NewDataRoot()
        Dim f As New F_TsutiSakusei With {.用紙タイプ = EnumPaperType.A4_4, .学期制 = EnumGakisei.Gakki3, .書式区分 = EnumSyoshikiKbn.AddNew}
        f.Show()
        Application.DoEvents()
        f.tcrShoshiki.SelectedIndex = intTab - 1
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Moves down the designer's grade list with the arrow key (grades 1 and 2 have no 評定).</summary>
    Private Sub SelectGrade(ByVal f As F_TsutiSakusei, ByVal intNen As Integer)
        Dim m As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        While G_Gakunen < intNen
            m.Invoke(f.sprKakutei, {New KeyEventArgs(Keys.Down)})
        End While
    End Sub

    ''' <summary>The text the preview shows in the first cell of the entity whose value field is strField.</summary>
    Private Function Shown(ByVal strEntity As String, ByVal strField As String) As String
        Dim ENT As Entity = G_Entities(G_Gakunen).Find(strEntity)
        Dim cell As Entity.CellInfo = ENT.Cells.First(Function(x) x.ValueInfo IsNot Nothing AndAlso x.ValueInfo.Field = strField)
        Return G_Manager.Conversion(cell.Text, G_Gakunen, cell.ValueInfo, cell)
    End Function

    Private Function Texts(ByVal strEntity As String) As List(Of String)
        Return G_Entities(G_Gakunen).Find(strEntity).Cells.Select(Function(x) x.Text).ToList
    End Function

    <Fact>
    Public Sub Gak3SymbolShowsInPreview()
        Dim f As F_TsutiSakusei = OpenDesigner(2)
        f.rdbGakGakusyuHyoka1.Checked = True
        WhenShown(Of F_HensyuGak3)(Sub(d)
                                      d.txtGakKigo5.Text = "★"
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnGakHensyu2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("★", G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki(G_Gaki).HyokaKigo(5))
        Assert.Equal("★", Shown("学習_学習のようす", "評価"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Gak3EditsTheChosenTermAndTheDesignerKeepsItsTerm()
        Dim f As F_TsutiSakusei = OpenDesigner(2)
        f.rdbGakGakusyuHyoka1.Checked = True
        Dim strKigo1 As String = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki(1).HyokaKigo(5)
        Dim intGaki As Integer
        WhenShown(Of F_HensyuGak3)(Sub(d)
                                      d.cmbGakGakki.SelectedIndex = 1
                                      intGaki = G_Gaki
                                      d.txtGakKigo5.Text = "★"
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnGakHensyu2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(2, intGaki)
        Assert.Equal(1, G_Gaki)
        Assert.Equal("★", G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki(2).HyokaKigo(5))
        Assert.Equal(strKigo1, G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki(1).HyokaKigo(5))
        f.Close()
    End Sub

    <Fact>
    Public Sub Gak4ColumnWordShowsInPreview()
        Dim f As F_TsutiSakusei = OpenDesigner(2)
        f.rdbGakGakusyuHyoka3.Checked = True
        WhenShown(Of F_HensyuGak4)(Sub(d)
                                      d.cmbGakRetsuSu.SelectedIndex = 2
                                      d.txtGakText2.Text = "もう少し"
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnGakHensyu2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(4, G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(G_Gaki))
        Assert.Contains("もう少し", Texts("学習_学習のようす"))
        Assert.Contains("４列", f.rdbGakGakusyuHyoka3.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub Gak5GradeTextShowsInPreview()
        Dim f As F_TsutiSakusei = OpenDesigner(2)
        SelectGrade(f, 3)
        f.chkGakGakusyuHyotei.Checked = True
        WhenShown(Of F_HensyuGak5)(Sub(d)
                                      d.rdbGakHyoteiDankai3.Checked = True
                                      d.txtGakHyoteiKigo3.Text = "Ａ"
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnGakHensyu4.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(3, G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.HeaderKihon.HyoteiDankai)
        Assert.Equal("Ａ", Shown("学習_学習のようす", "評定"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Sei3ForeignLanguageSampleOnTheLearningPageHasItsLength()
        Dim f As F_TsutiSakusei = OpenDesigner(2)
        f.rdbGakGakusyuSyokenEng.Checked = True
        WhenShown(Of F_HensyuSei3)(Sub(d)
                                      d.rdbSeiKantenType1.Checked = True
                                      d.chkSeiHyojiUmu1.Checked = True
                                      d.txtSeiMojiSu1.Value = "20"
                                      GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d.txtSeiMojiSu1, {New ComponentModel.CancelEventArgs})
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnGakHensyu5.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(20, Shown("学習_学習所見", "知識・技能").Length)
        f.Close()
    End Sub

    <Fact>
    Public Sub Syu2ItemShowsInPreview()
        Dim f As F_TsutiSakusei = OpenDesigner(4)
        f.chkSyuHeikinTaii.Checked = True
        Dim blnZak As Boolean = G_Page(G_Gakunen).SYURYOSYO.HeikinTaiiValue.KomokuZakUmu
        Dim intCols As Integer = G_Entities(G_Gakunen).Find("修了証_小学校児童の平均体位").Cells.Cols
        WhenShown(Of F_HensyuSyu2)(Sub(d)
                                      d.chkSyuZak.Checked = Not d.chkSyuZak.Checked
                                      d.chkSyuOki.Checked = True
                                      d.txtSyuTDFK.Text = "沖縄県"
                                      d.ValidateChildren()
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnSyuHensyu3.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(Not blnZak, G_Page(G_Gakunen).SYURYOSYO.HeikinTaiiValue.KomokuZakUmu)
        Assert.Equal(intCols + If(blnZak, -2, 2), G_Entities(G_Gakunen).Find("修了証_小学校児童の平均体位").Cells.Cols)
        ' 入力した都道府県と全国の行に、平均体位のデータの数値が出る
        Assert.Contains("沖縄県", Texts("修了証_小学校児童の平均体位"))
        Assert.NotEqual(String.Empty, Shown("修了証_小学校児童の平均体位", "都道府県_身長_男").Trim())
        Assert.NotEqual(String.Empty, Shown("修了証_小学校児童の平均体位", "全国_体重_女").Trim())
        f.Close()
    End Sub

    <Fact>
    Public Sub Syu4ItemAndTermTitlesShowInPreview()
        Dim f As F_TsutiSakusei = OpenDesigner(4)
        f.chkSyuShintaiSokutei.Checked = True
        WhenShown(Of F_HensyuSyu4)(Sub(d)
                                      d.txtSyuTitle.Focus()
                                      d.txtSyuTitle.Text = "身体測定"
                                      For r As Integer = 1 To 2
                                          d.sprSettei_Sheet1.Cells(r, 0).Value = True
                                          d.sprSettei_Sheet1.Cells(r, 1).Value = {"", "身長", "体重"}(r)
                                          d.sprSettei_Sheet1.Cells(r, 2).Value = {"", "しんちょう", "たいじゅう"}(r)
                                      Next
                                      d.chkSyuHyoji1.Checked = True
                                      d.txtSyuTitle1.Focus()
                                      d.txtSyuTitle1.Text = "１回"
                                      d.btnClose.Focus()
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnSyuHensyu4.PerformClick()
        Assert.True(AllDone)
        Assert.Equal({"身体測定", "しんちょう", "たいじゅう", "１回"}, Texts("修了証_身体測定の記録").Where(Function(t) t <> ""))
        ' A layout saved with the item titles hidden and no term row shown: the title alone.
        G_Page(G_Gakunen).SYURYOSYO.ShintaiSokutei.KomokuHyoji = False
        G_Page(G_Gakunen).SYURYOSYO.ShintaiSokuteiGaki0.Hyoji = False
        UpdateEntity(False, G_Gakunen, False, 4, "修了証_身体測定の記録", True)
        Assert.Equal({"身体測定"}, Texts("修了証_身体測定の記録").Where(Function(t) t <> ""))
        f.Close()
    End Sub

    <Fact>
    Public Sub Sei1TermsDrawnOfAnotherGradeAreThatGrades()
        Dim f As F_TsutiSakusei = OpenDesigner(3)
        G_Page(1).SEIKATSU.Report = EnumReport.Nenkan
        G_Page(2).SEIKATSU.Report = EnumReport.Nenkan
        G_Page(1).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.全学期
        G_Page(2).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
        Dim shown As Boolean = False
        WhenShown(Of F_HensyuSei1)(Sub(d)
                                       d.cmbSeiNen.SelectedIndex = 1
                                       shown = d.rdbGakkiDraw2.Checked
                                       d.rdbGakkiDraw3.Checked = True
                                       d.btnClose.PerformClick()
                                   End Sub)
        f.btnSeiHensyu1.PerformClick()
        Assert.True(AllDone)
        Assert.True(shown)
        Assert.Equal(EnumGakkiDrawType.学期を１と２３に分ける, G_Page(2).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType)
        Assert.Equal(EnumGakkiDrawType.全学期, G_Page(1).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType)
        f.Close()
    End Sub

    <Fact>
    Public Sub Sei1UpAndDownOnTheHeaderRowMoveNothing()
        Dim f As F_TsutiSakusei = OpenDesigner(3)
        Dim was As String = String.Join("|", L_SEIKATSU_YOSU.FindListEx(1, 1).Select(Function(x) x.Komoku))
        Dim header As Object = Nothing
        WhenShown(Of F_HensyuSei1)(Sub(d)
                                       header = d.sprSeikatsu_Sheet1.Cells(0, 1).Value
                                       Try
                                           For Each b As Button In {d.btnUp, d.btnDown}
                                               d.sprSeikatsu_Sheet1.SetActiveCell(0, 1)
                                               b.PerformClick()
                                           Next
                                           header = If(Equals(header, d.sprSeikatsu_Sheet1.Cells(0, 1).Value), Nothing, "changed")
                                       Catch ex As Exception
                                           header = ex
                                       End Try
                                       d.btnClose.PerformClick()
                                   End Sub)
        f.btnSeiHensyu1.PerformClick()
        Assert.True(AllDone)
        Assert.Null(header)
        Assert.Equal(was, String.Join("|", L_SEIKATSU_YOSU.FindListEx(1, 1).Select(Function(x) x.Komoku)))
        f.Close()
    End Sub

    <Fact>
    Public Sub Gak1DownOnTheHeaderRowMovesNothing()
        Dim f As F_TsutiSakusei = OpenDesigner(2)
        Dim was As String = String.Join("|", G_GAKUSYU_YOSU.FindListEx(1, 1).Select(Function(x) x.Komoku & x.KantenSort))
        Dim failed As Exception = Nothing
        WhenShown(Of F_HensyuGak1)(Sub(d)
                                       Try
                                           d.sprGakusyu_Sheet1.SetActiveCell(0, 1)
                                           d.btnDown.PerformClick()
                                       Catch ex As Exception
                                           failed = ex
                                       End Try
                                       d.btnClose.PerformClick()
                                   End Sub)
        f.btnGakHensyu1.PerformClick()
        Assert.True(AllDone)
        Assert.Null(failed)
        Assert.Equal(was, String.Join("|", G_GAKUSYU_YOSU.FindListEx(1, 1).Select(Function(x) x.Komoku & x.KantenSort)))
        f.Close()
    End Sub

    <Fact>
    Public Sub Sei6TitleShowsInPreview()
        Dim f As F_TsutiSakusei = OpenDesigner(3)
        f.chkSeiDokusyoSatsusu.Checked = True
        WhenShown(Of F_HensyuSei6)(Sub(d)
                                      d.txtSeiTitle.Focus()
                                      d.txtSeiTitle.Text = "読んだ本"
                                      d.btnClose.Focus()
                                      d.btnClose.PerformClick()
                                  End Sub)
        f.btnSeiHensyu9.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("読んだ本", Texts("生活_読書冊数")(0))
        f.Close()
    End Sub

End Class
