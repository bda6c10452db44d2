Imports PRJ_TsutiSakusei

' Job 2: a new layout opens the designer from the base layouts DEF\デフォルトＡ/Ｄ/Ｇ.xml.
Public Class StartupTests

    <Fact>
    Public Sub NewA4x4LayoutOpensTheDesignerThroughTheWizard()
        NewDataRoot()
        Dim paper As Integer = -1, ayumi As String = Nothing, shown As New List(Of String)
        ' The next step's dialog opens from the form's own message loop, so the driver goes on.
        WhenShown(Of F_WizardStep2)(Sub(f) f.BeginInvoke(New Action(AddressOf f.btnNext.PerformClick)))
        WhenShown(Of F_WizardStep3)(Sub(f)
                                         f.rdbPaper1.Checked = True
                                         f.BeginInvoke(New Action(AddressOf f.btnNext.PerformClick))
                                     End Sub)
        WhenShown(Of F_TsutiSakusei)(Sub(f)
                                         paper = G_System.SYSTEM.PaperType
                                         ayumi = G_Page(1).HYOSHI.Ayumi.Text
                                         If G_Panel Is f.pnlPreview1 Then shown.AddRange(From e In G_Entities(G_Gakunen)(G_PageNo).Buffer Where e.Visible Select e.Name)
                                         f.Close()
                                     End Sub)
        Dim s1 As New F_WizardStep1
        s1.Show()
        Application.DoEvents()
        s1.btnExec1.PerformClick()
        Assert.True(AllDone)
        Assert.Equal(CInt(EnumPaperType.A4_4), paper)
        Assert.Equal("あゆみ", ayumi)
        Assert.Contains("表紙_通知表名_内容", shown)
        Assert.Contains("表紙_児童名", shown)
    End Sub

    ''' <summary>Every grade shows items of all four pages, inside the paper of the preview.</summary>
    <Theory>
    <InlineData(EnumPaperType.A4_4)>
    <InlineData(EnumPaperType.A4_3)>
    <InlineData(EnumPaperType.A3_1)>
    Public Sub BaseLayoutBuildsEveryGrade(ByVal paper As EnumPaperType)
        NewDataRoot()
        Dim f As New F_TsutiSakusei With {.用紙タイプ = paper, .学期制 = EnumGakisei.Gakki3, .書式区分 = EnumSyoshikiKbn.AddNew}
        f.Show()
        Application.DoEvents()
        Dim size As Size = If(paper = EnumPaperType.A3_1, C_用紙サイズA3, C_用紙サイズA4)
        For n As Integer = 1 To 6
            Dim visible As List(Of Entity) = (From p In G_Entities(n) From e In p.Buffer Where e.EntityPage Is p AndAlso e.Visible AndAlso e.Size.Width > 0 Select e).ToList
            For pno As Integer = 1 To 4
                Assert.Contains(visible, Function(e) e.OriginalPage = pno)
            Next
            Assert.All(visible, Sub(e) Assert.True(e.Location.X + e.Size.Width <= size.Width * 2 AndAlso e.Location.Y + e.Size.Height <= size.Height * 2, e.Name))
        Next
        f.Close()
    End Sub

End Class
