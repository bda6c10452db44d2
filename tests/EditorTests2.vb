Imports PRJ_TsutiSakusei

' The attendance record editor F_HensyuCom2, the style editor F_HensyuCom1, the
' certificate text templates F_HensyuCom6 and the home-contact editor F_HensyuCom5, each opened
' from the designer with a new A4 layout; and what the base layouts give F_HensyuCom3/Com4/Gak3, and
' the editors of the elements that A4×3 and A3×1 share with other pages.
Public Class EditorTests2

    Private Function OpenDesigner(Optional ByVal paper As EnumPaperType = EnumPaperType.A4_4) As F_TsutiSakusei
        NewDataRoot()
        Dim f As New F_TsutiSakusei With {.書式区分 = EnumSyoshikiKbn.AddNew, .用紙タイプ = paper, .学期制 = EnumGakisei.Gakki3}
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Com2RowTitleGoesToEveryPageAndThePreview()
        Dim f As F_TsutiSakusei = OpenDesigner()
        f.chkHyoSyukketsu.Checked = True
        WhenShown(Of F_HensyuCom2)(Sub(d)
                                       d.sprSettei_Sheet1.Cells(3, 2).Value = "欠席"
                                       d.btnClose.PerformClick()
                                   End Sub)
        f.btnHyoHensyu2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("欠席", G_Page(G_Gakunen).HYOSHI.Syukketsu_Detail(2).Title)
        Assert.Equal("欠席", G_Page(G_Gakunen).SYURYOSYO.Syukketsu_Detail(2).Title)
        Dim ENT As Entity = G_Entities(G_Gakunen).Find("表紙_出欠の記録")
        Assert.Contains(ENT.Cells.Cast(Of Entity.CellInfo), Function(c) c.Text = "欠席")
        f.Close()
    End Sub

    <Fact>
    Public Sub Com2RangeOfTheTermSumsTheChosenMonths()
        Dim f As F_TsutiSakusei = OpenDesigner()
        f.chkHyoSyukketsu.Checked = True
        WhenShown(Of F_HensyuCom2)(Sub(d)
                                       d.rdbComSyukeiType1.Checked = True
                                       d.cmbComHanniGakki.SelectedIndex = 1
                                       d.cmbComHanniSyukketsu2.SelectedIndex = 11
                                       d.btnClose.PerformClick()
                                   End Sub)
        f.btnHyoHensyu2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(12, G_Page(G_Gakunen).SEIKATSU.Syukketsu.HaniTuki(1).HanniSyukketsu2)
        Assert.Equal(5, G_Page(G_Gakunen).HYOSHI.Syukketsu.HaniTuki(1).HanniSyukketsu1)
        f.Close()
    End Sub

    <Fact>
    Public Sub Com2DefaultPutsBackTheBaseRows()
        Dim f As F_TsutiSakusei = OpenDesigner()
        f.chkHyoSyukketsu.Checked = True
        G_Page(G_Gakunen).HYOSHI.Syukketsu_Detail(0).Hyoji = False
        WhenShown(Of F_HensyuCom2)(Sub(d) d.BeginInvoke(Sub()
                                                             d.btnDefault.PerformClick()
                                                             d.btnClose.PerformClick()
                                                         End Sub))
        Answer(DialogResult.Yes)
        f.btnHyoHensyu2.PerformClick()
        Assert.True(AllDone)
        Assert.True(G_Page(G_Gakunen).HYOSHI.Syukketsu_Detail(0).Hyoji)
        Assert.Equal(G_Base(G_Gakunen).HYOSHI.Syukketsu_Detail(0).Title, G_Page(G_Gakunen).SEIKATSU.Syukketsu_Detail(0).Title)
        f.Close()
    End Sub

    ''' <summary>Queues: the cover editor checks 学校名's 罫線 and clicks its style button, then the action on the style editor.</summary>
    Private Sub OpenGakoStyle(ByVal action As Action(Of F_HensyuCom1))
        WhenShown(Of F_HensyuHyo1)(Sub(h)
                                       h.chkHyoGakoKeisen.Checked = True
                                       h.BeginInvoke(Sub()
                                                         h.btnHyoGakoStyle.PerformClick()
                                                         h.btnClose.PerformClick()
                                                     End Sub)
                                   End Sub)
        WhenShown(Of F_HensyuCom1)(action)
    End Sub

    <Fact>
    Public Sub Hyo1TargetLineOfTheSecondGradeGoesToThatGrade()
        Dim f As F_TsutiSakusei = OpenDesigner()
        Dim line As Boolean = G_Page(1).HYOSHI.YearTarget.Keisen
        WhenShown(Of F_HensyuHyo1)(Sub(h)
                                       h.chkHyoYearTargetKeisen2.Checked = Not line
                                       h.btnClose.PerformClick()
                                   End Sub)
        f.btnHyoHensyu1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(Not line, G_Page(2).HYOSHI.YearTarget.Keisen)
        Assert.Equal(line, G_Page(1).HYOSHI.YearTarget.Keisen)
        f.Close()
    End Sub

    <Fact>
    Public Sub Com1BottomLineGoesToThePageAndThePreview()
        Dim f As F_TsutiSakusei = OpenDesigner()
        OpenGakoStyle(Sub(d)
                          d.cmbBottom.SelectedIndex = EnumLineWeight.BoldLine
                          d.btnOK.PerformClick()
                      End Sub)
        f.btnHyoHensyu1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(EnumLineWeight.BoldLine, G_Page(G_Gakunen).HYOSHI.Gako.KeisenType.Bottom)
        Dim ENT As Entity = G_Entities(G_Gakunen).Find("表紙_学校名")
        Assert.True(ENT.Keisen)
        Assert.Equal(EnumLineWeight.BoldLine, ENT.KeisenType.Bottom)
        f.Close()
    End Sub

    <Fact>
    Public Sub Com1CancelKeepsTheStyle()
        Dim f As F_TsutiSakusei = OpenDesigner()
        OpenGakoStyle(Sub(d)
                          d.cmbBottom.SelectedIndex = EnumLineWeight.BoldLine
                          d.btnCancel.PerformClick()
                      End Sub)
        Dim before As EnumLineWeight = G_Page(G_Gakunen).HYOSHI.Gako.KeisenType.Bottom
        f.btnHyoHensyu1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(before, G_Page(G_Gakunen).HYOSHI.Gako.KeisenType.Bottom)
        f.Close()
    End Sub

    <Fact>
    Public Sub Com6TemplateSetsTheTextAndThePreview()
        Dim f As F_TsutiSakusei = OpenDesigner()
        Dim strShown As String = Nothing
        WhenShown(Of F_HensyuSyu1)(Sub(h) h.BeginInvoke(Sub()
                                                             h.btnSyuTemplate.PerformClick()
                                                             strShown = h.txtSyuBunsyo2.Text
                                                             h.btnClose.PerformClick()
                                                         End Sub))
        WhenShown(Of F_HensyuCom6)(Sub(d)
                                       d.lstTemplate.SelectedIndex = 2
                                       d.btnOK.PerformClick()
                                   End Sub)
        f.tcrShoshiki.SelectedIndex = 3
        f.btnSyuHensyu1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("学年の課程を修了しました", strShown)
        Assert.Equal("これを証します", G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo.Bunsyo4)
        Assert.True(G_Entities(G_Gakunen).Find("修了証_文章4").Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub Com5TitleShowsOnTheCertificate()
        Dim f As F_TsutiSakusei = OpenDesigner()
        f.tcrShoshiki.SelectedIndex = 3
        f.chkSyuKateiRenraku.Checked = True
        WhenShown(Of F_HensyuCom5)(Sub(d)
                                       d.txtComTitle.Focus()
                                       d.txtComTitle.Text = "おうちから"
                                       d.btnClose.Focus()
                                       d.btnClose.PerformClick()
                                   End Sub)
        f.btnSyuHensyu6.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("おうちから", G_Entities(G_Gakunen).Find("修了証_家庭からの連絡").Cells.First.Text)
        f.Close()
    End Sub

    ''' <summary>Values the editors read from a new layout's base layout: the certificate's seals, the pupil table's column shares, the blank mark.</summary>
    <Fact>
    Public Sub BaseLayoutGivesSealsColumnSharesAndBlankMark()
        Dim f As F_TsutiSakusei = OpenDesigner()
        f.tcrShoshiki.SelectedIndex = 3
        f.chkSyuMitomein.Checked = True
        Assert.Equal({"校長印", "担任印", "保護者印"}, G_Entities(G_Gakunen).Find("修了証_認印").Cells.Select(Function(c) c.Text).Where(Function(t) t <> ""))
        f.tcrShoshiki.SelectedIndex = 1
        f.rdbGakGakusyuHyoka1.Checked = True
        Dim blnChosen As Boolean
        WhenShown(Of F_HensyuCom4)(Sub(d)
                                       d.chkComJidoInfoSyussekiNo.Checked = False
                                       d.btnClose.PerformClick()
                                   End Sub)
        WhenShown(Of F_HensyuGak3)(Sub(d)
                                       blnChosen = d.rdbGakBlankHyoki1.Checked OrElse d.rdbGakBlankHyoki2.Checked OrElse d.rdbGakBlankHyoki3.Checked
                                       d.btnClose.PerformClick()
                                   End Sub)
        f.btnGakHensyu7.PerformClick()
        f.btnGakHensyu2.PerformClick()
        Assert.True(AllDone)
        ' Without 出席番号, 年組 and 氏名 share the table's whole width.
        Dim ENT As Entity = G_Entities(G_Gakunen).Find("学習_児童情報")
        ENT.Cells.CalculateCellSize(ENT.Size)
        Assert.Equal(ENT.Size.Width, ENT.Cells.TableSize(False).Width)
        Assert.True(blnChosen)
        f.Close()
    End Sub

    ' The A4×3 and A3×1 base layouts hold the elements that their pages share or leave hidden, so their
    ' editors open: 生活 年組 and 読書冊数, 修了証 出欠, 認印 and 年組.
    <Theory>
    <InlineData(EnumPaperType.A4_3)>
    <InlineData(EnumPaperType.A3_1)>
    Public Sub SharedElementEditorsOpenOnOtherPapers(ByVal paper As EnumPaperType)
        Dim f As F_TsutiSakusei = OpenDesigner(paper)
        Dim lstShown As New List(Of String)
        For Each t In {Tuple.Create(f.chkSeiJidoInfo, f.btnSeiHensyu10), Tuple.Create(f.chkSeiDokusyoSatsusu, f.btnSeiHensyu9),
                       Tuple.Create(f.chkSyuSyukketsu, f.btnSyuHensyu5), Tuple.Create(f.chkSyuMitomein, f.btnSyuHensyu7), Tuple.Create(f.chkSyuJidoInfo, f.btnSyuHensyu8)}
            f.tcrShoshiki.SelectedIndex = If(t.Item1.Name.StartsWith("chkSei"), 2, 3)
            t.Item1.Checked = True
            WhenShown(Of TsutiSubForm)(Sub(d)
                                           lstShown.Add(d.GetType.Name)
                                           d.Close()
                                       End Sub)
            t.Item2.PerformClick()
        Next
        Assert.True(AllDone)
        Assert.Equal({"F_HensyuCom4", "F_HensyuSei6", "F_HensyuCom2", "F_HensyuCom3", "F_HensyuCom4"}, lstShown)
        f.Close()
    End Sub

End Class
