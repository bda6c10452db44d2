Imports PRJ_TsutiSakusei

' Job 10: the item lists of the learning and school-life editors put back from the defaults DB,
' cleared, and copied from the previous term (grade 1 of a new three-term layout).
Public Class ItemListTests

    ' In the designer: setup, then the editor that click opens runs its button (posted) and closes.
    Private Shared Sub InEditor(Of T As TsutiSubForm)(ByVal setup As Action(Of F_TsutiSakusei), ByVal click As Func(Of F_TsutiSakusei, Button),
                                                       ByVal button As Func(Of T, Button), ByVal closeButton As Func(Of T, Button))
        ClearSteps()
        InDesigner(Sub(d)
                       setup(d)
                       click(d).PerformClick()
                   End Sub,
                   Sub()
                       WhenShown(Of T)(Sub(f) f.BeginInvoke(Sub()
                                                                button(f).PerformClick()
                                                                closeButton(f).PerformClick()
                                                            End Sub))
                       Answer(DialogResult.Yes)
                   End Sub)
        Assert.True(AllDone)
    End Sub

    Private Shared Function Learning(ByVal nen As Integer, ByVal gaki As Integer) As IEnumerable(Of String)
        Return G_GAKUSYU_YOSU.FindListEx(nen, gaki).Select(Function(x) x.Komoku)
    End Function

    Private Shared Function SchoolLife(ByVal gaki As Integer) As IEnumerable(Of String)
        Return L_SEIKATSU_YOSU.FindListEx(1, gaki).Select(Function(x) x.Komoku & "|" & x.Yosu)
    End Function

    ' A yearly learning page: every term of the grade comes back from the DB, other grades keep theirs.
    <Fact>
    Public Sub LearningDefaultReadsTheDefaultsDB()
        NewDataRoot()
        InEditor(Of F_HensyuGak1)(Sub(d)
                                      G_GAKUSYU_YOSU.FindListEx(1, 2)(0).Komoku = "変えた項目"
                                      G_GAKUSYU_YOSU.FindListEx(2, 1)(0).Komoku = "二年の項目"
                                      d.tcrShoshiki.SelectedTab = d.TabPage2
                                  End Sub, Function(d) d.btnGakHensyu1, Function(f) f.btnDefault, Function(f) f.btnClose)
        Assert.Equal(DataTests.Query("SELECT Komoku FROM TC_GAKUSYU_YOSU_SAVE WHERE Nen=1 AND Gaki=2 ORDER BY KyokaSort, KantenSort"), Learning(1, 2))
        Assert.Equal("二年の項目", Learning(2, 1).First)
        Assert.Equal(G_GAKUSYU_YOSU.FindListEx(1, 1)(0).FontSize, G_Page(1).GAKUSYU.GakusyuYosu.DetailKihon.KomokuFontSize)
        Assert.Equal("１年の項目を初期化します。よろしいですか？", Messages(0))
    End Sub

    ' A school-life page of terms (the learning page yearly): only the term shown comes back.
    <Fact>
    Public Sub SchoolLifeDefaultTakesTheSchoolLifePagesTerm()
        NewDataRoot()
        InEditor(Of F_HensyuSei1)(Sub(d)
                                      d.rdbSeiReportGakki.Checked = True
                                      d.cmbTGaki.SelectedIndex = 1
                                      L_SEIKATSU_YOSU.FindListEx(1, 1)(0).Komoku = "一学期の項目"
                                      L_SEIKATSU_YOSU.FindListEx(1, 2)(0).Komoku = "二学期の項目"
                                      d.tcrShoshiki.SelectedTab = d.TabPage3
                                  End Sub, Function(d) d.btnSeiHensyu1, Function(f) f.btnDefault, Function(f) f.btnClose)
        Assert.Equal(DataTests.Query("SELECT Komoku || '|' || Yosu FROM TC_SEIKATSU_YOSU_SAVE WHERE Nen=1 AND Gaki=2 ORDER BY Sort"), SchoolLife(2))
        Assert.Equal("一学期の項目", SchoolLife(1).First.Split("|"c)(0))
    End Sub

    ' 消去 empties the item texts of the term shown and names that term of the school-life page.
    <Fact>
    Public Sub SchoolLifeClearEmptiesTheTermShown()
        NewDataRoot()
        InEditor(Of F_HensyuSei1)(Sub(d)
                                      d.rdbSeiReportGakki.Checked = True
                                      d.cmbTGaki.SelectedIndex = 1
                                      d.tcrShoshiki.SelectedTab = d.TabPage3
                                  End Sub, Function(d) d.btnSeiHensyu1, Function(f) f.btnSeiDefault, Function(f) f.btnClose)
        Assert.All(L_SEIKATSU_YOSU.FindListEx(1, 2), Sub(x) Assert.Equal("", x.Yosu))
        Assert.NotEmpty(L_SEIKATSU_YOSU.FindListEx(1, 2).First.Komoku)
        Assert.DoesNotContain("", L_SEIKATSU_YOSU.FindListEx(1, 1).Select(Function(x) x.Yosu))
        Assert.Equal("１年/２学期の項目を消去します。よろしいですか？", Messages(0))
    End Sub

    ' 前学期を貼り付け: term 2 of a learning page of terms becomes a copy of term 1.
    <Fact>
    Public Sub LearningCopiesThePreviousTerm()
        NewDataRoot()
        InEditor(Of F_HensyuGak1)(Sub(d)
                                      d.rdbGakReportGakki.Checked = True
                                      d.cmbTGaki.SelectedIndex = 1
                                      G_GAKUSYU_YOSU.FindListEx(1, 1)(0).Komoku = "一学期の項目"
                                      d.tcrShoshiki.SelectedTab = d.TabPage2
                                  End Sub, Function(d) d.btnGakHensyu1, Function(f) f.btnGakZengaki, Function(f) f.btnClose)
        Assert.Equal(Learning(1, 1), Learning(1, 2))
        Assert.Equal("一学期の項目", Learning(1, 2).First)
        Assert.All(G_GAKUSYU_YOSU.FindListEx(1, 2), Sub(x) Assert.Equal(2, x.Gaki))
    End Sub

    ' Learning items to Excel on a first/second-half layout: a sheet per grade, 前期 and 後期 blocks of five
    ' columns (the third block removed), shown items only, subject names from the subject list.
    <Fact>
    Public Sub LearningExportOfAFirstSecondHalfLayout()
        NewDataRoot()
        Dim path As String = IO.Path.Combine(ComShare.GL.Path.P_TemporaryPath, "学習.xlsx")
        WhenShown(Of F_TsutiSakusei)(Sub(d) d.BeginInvoke(Sub()
                                                               G_GAKUSYU_YOSU.FindListEx(2, 1)(0).HyojiFlg = 0
                                                               d.tcrShoshiki.SelectedTab = d.TabPage2
                                                               d.btnGakHensyu1.PerformClick()
                                                               d.Close()
                                                           End Sub))
        WhenShown(Of F_HensyuGak1)(Sub(f) f.BeginInvoke(Sub()
                                                             f.btnGakExSave.PerformClick()
                                                             f.btnClose.PerformClick()
                                                         End Sub))
        WhenFileDialog(path)
        Answer(DialogResult.OK)
        Using d As New F_TsutiSakusei With {.書式区分 = EnumSyoshikiKbn.AddNew, .用紙タイプ = EnumPaperType.A4_4, .学期制 = EnumGakisei.Gakki2_FS}
            d.ShowDialog()
        End Using
        Assert.True(AllDone)
        Using fs As IO.Stream = IO.File.OpenRead(path)
            Dim sh = NPOI.SS.UserModel.WorkbookFactory.Create(fs).GetSheetAt(1)
            For gaki As Integer = 1 To 2
                Dim x = G_GAKUSYU_YOSU.FindListEx(2, gaki).Where(Function(r) r.HyojiFlg = 1).First
                Dim row = sh.GetRow(2).Cells.Skip(gaki * 5 - 5).Select(Function(c) c.StringCellValue)
                Assert.Equal({If(gaki = 1, "前期", "後期"), L_GAKUSYU_YOSU_SUBJECT.FindData(2, gaki, x.SubjectCd).SubjectNmDef, x.KantenNmStd, x.KantenNm, x.Komoku}, row.Take(5))
            Next
            Assert.Equal(10, sh.GetRow(2).LastCellNum)
        End Using
    End Sub

End Class
