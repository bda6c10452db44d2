Imports PRJ_TsutiSakusei

' A ComHimaSubFormA dialog of the program (F_InsatsuBlank) driven through its OK and Close.
Public Class DialogTests

    <Fact>
    Public Sub OkSavesTheTicks()
        NewDataRoot()
        WhenShown(Of F_InsatsuBlank)(Sub(f)
                                         f.chkBlankPrintUmu1.Checked = True
                                         f.chkBlankPrintUmu10.Checked = True
                                         f.btnOK.PerformClick()
                                     End Sub)
        Dim result As DialogResult = New F_InsatsuBlank().ShowDialog()
        Assert.Equal(DialogResult.OK, result)
        Assert.True(G_Manager.ブランク印刷フラグ(0))
        Assert.True(G_Manager.ブランク印刷フラグ(1))
        Assert.False(G_Manager.ブランク印刷フラグ(9))
    End Sub

    <Fact>
    Public Sub CloseDropsTheTicks()
        NewDataRoot()
        G_Manager.ブランク印刷フラグ(2) = True
        WhenShown(Of F_InsatsuBlank)(Sub(f)
                                         f.chkBlankPrintUmu2.Checked = False
                                         f.chkBlankPrintUmu3.Checked = True
                                         f.btnClose.PerformClick()
                                     End Sub)
        Dim result As DialogResult = New F_InsatsuBlank().ShowDialog()
        Assert.NotEqual(DialogResult.OK, result)
        Assert.True(G_Manager.ブランク印刷フラグ(2))
        Assert.False(G_Manager.ブランク印刷フラグ(3))
    End Sub

End Class
