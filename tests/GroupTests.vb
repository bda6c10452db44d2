Imports PRJ_TsutiSakusei

' Job 6: group management (F_GroupManagement → F_GroupEdit for 新規/変更; 解除).
Public Class GroupTests

    ' Three saved layouts; UpdatePage gives the empty pages the buffers that SaveSyoshiki writes.
    Private Sub NewRootWithLayouts()
        NewDataRoot()
        G_Entities.UpdatePage()
        For Each s In {"書式Ａ", "書式Ｂ", "書式Ｃ"}
            SaveSyoshiki(s, False)
        Next
    End Sub

    Private Function Sys(ByVal name As String) As TsutiSystem
        Dim X As New TsutiSystemMain
        TsutiXml.LoadXML(TsutiXml.GetXmlFileName(False, name), Nothing, Nothing, Nothing, Nothing, X, {"SYSTEM"})
        Return X.SYSTEM
    End Function

    Private Function ShowWizard() As F_WizardStep1
        Dim w As New F_WizardStep1
        w.Show()
        Application.DoEvents()
        Return w
    End Function

    Private Function ShowManagement(ByVal rdb As Func(Of F_GroupManagement, RadioButton)) As F_GroupManagement
        Dim f As New F_GroupManagement
        f.Show()
        Application.DoEvents()
        rdb(f).Checked = True
        Return f
    End Function

    Private Sub Check(ByVal g As F_GroupEdit, ByVal ParamArray names() As String)
        For i As Integer = 0 To g.chkSyoshiki.Items.Count - 1
            g.chkSyoshiki.SetItemChecked(i, names.Contains(g.chkSyoshiki.Items(i).ToString))
        Next
    End Sub

    ' Wizard → lnkGroup → 新規 → F_GroupEdit: グループ１ of 書式Ａ and 書式Ｂ; the wizard shows again.
    Private Sub CreateGroup1()
        WhenShown(Of F_GroupManagement)(Sub(m) m.BeginInvoke(New Action(AddressOf m.btnEdit.PerformClick)))
        WhenShown(Of F_GroupEdit)(Sub(g)
                                      g.txtGroup.Text = "グループ１"
                                      Check(g, "書式Ａ", "書式Ｂ")
                                      g.BeginInvoke(New Action(AddressOf g.btnOK.PerformClick))
                                  End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        Dim w = ShowWizard()
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.lnkGroup, {New LinkLabelLinkClickedEventArgs(w.lnkGroup.Links(0))})
        Assert.True(w.Visible)
        w.Close()
    End Sub

    <Fact>
    Public Sub CreateThenRelease()
        NewRootWithLayouts()
        CreateGroup1()
        Assert.True(AllDone)
        Assert.Equal(1, Sys("グループ１").IsGroup)
        Assert.Equal({"書式Ａ", "書式Ｂ"}, Sys("グループ１").Children.Split(ControlChars.Tab).OrderBy(Function(s) s))
        Assert.Equal("グループ１", Sys("書式Ａ").GroupName)
        Assert.Equal("グループ１", Sys("書式Ｂ").GroupName)
        Assert.Equal("", Sys("書式Ｃ").GroupName)

        Dim f = ShowManagement(Function(m) m.rdbType3)
        f.lstSyoshiki.SelectedIndex = 0
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        f.btnEdit.PerformClick()
        Assert.True(AllDone)
        Assert.False(IO.File.Exists(TsutiXml.GetXmlFileName(False, "グループ１")))
        Assert.Equal("", Sys("書式Ａ").GroupName)
        Assert.Equal("", Sys("書式Ｂ").GroupName)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangeMovesTheGroupNameToTheNewMembers()
        NewRootWithLayouts()
        CreateGroup1()
        Dim was As String() = Nothing
        WhenShown(Of F_GroupEdit)(Sub(g)
                                      was = g.chkSyoshiki.CheckedItems.Cast(Of String).ToArray
                                      Check(g, "書式Ａ", "書式Ｃ")
                                      g.BeginInvoke(New Action(AddressOf g.btnOK.PerformClick))
                                  End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        Dim f = ShowManagement(Function(m) m.rdbType2)
        f.lstSyoshiki.SelectedIndex = 0
        f.btnEdit.PerformClick()
        Assert.True(AllDone)
        Assert.Equal({"書式Ａ", "書式Ｂ"}, was.OrderBy(Function(s) s))
        Assert.Equal({"書式Ａ", "書式Ｃ"}, Sys("グループ１").Children.Split(ControlChars.Tab).OrderBy(Function(s) s))
        Assert.Equal("グループ１", Sys("書式Ａ").GroupName)
        Assert.Equal("", Sys("書式Ｂ").GroupName)
        Assert.Equal("グループ１", Sys("書式Ｃ").GroupName)
    End Sub

    ' A new group lists only layouts in no group, and may not take a layout's name.
    <Fact>
    Public Sub NewGroupListsFreeLayoutsOnlyAndRefusesATakenName()
        NewRootWithLayouts()
        CreateGroup1()
        Dim listed As String() = Nothing
        WhenShown(Of F_GroupEdit)(Sub(g)
                                      listed = g.chkSyoshiki.Items.Cast(Of String).ToArray
                                      g.txtGroup.Text = "書式Ｃ"
                                      Check(g, "書式Ｃ")
                                      g.BeginInvoke(Sub()
                                                        g.btnOK.PerformClick()
                                                        g.btnBack.PerformClick()
                                                    End Sub)
                                  End Sub)
        Answer(DialogResult.OK)
        Dim f = ShowManagement(Function(m) m.rdbType1)
        f.btnEdit.PerformClick()
        Assert.True(AllDone)
        Assert.Equal({"書式Ｃ"}, listed)
        Assert.Contains("「書式Ｃ」は使用できません", Messages.Last)
        Assert.Equal(0, Sys("書式Ｃ").IsGroup)
        Assert.True(f.Visible)
        f.Close()
    End Sub

    ' The wizard's list (F_SyoshikiSave 選択) hides the group file and will not delete a member.
    <Fact>
    Public Sub WizardListHidesTheGroupAndKeepsItsMembers()
        NewRootWithLayouts()
        CreateGroup1()
        Dim listed As String() = Nothing
        WhenShown(Of F_SyoshikiSave)(Sub(f)
                                         listed = Enumerable.Range(0, f.lstSyoshiki.Items.Count).Select(Function(i) f.lstSyoshiki.Items(i).ToString).ToArray
                                         f.lstSyoshiki.SelectedIndex = Array.IndexOf(listed, "書式Ａ")
                                         f.BeginInvoke(Sub()
                                                           f.btnDelete.PerformClick()
                                                           f.btnBack.PerformClick()
                                                       End Sub)
                                     End Sub)
        Answer(DialogResult.OK)
        Dim w = ShowWizard()
        w.btnExec2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal({"書式Ａ", "書式Ｂ", "書式Ｃ"}, listed.OrderBy(Function(s) s))
        Assert.Contains("グループ１で使用中", Messages.Last)
        Assert.True(IO.File.Exists(TsutiXml.GetXmlFileName(False, "書式Ａ")))
        Assert.True(w.Visible)
        w.Close()
    End Sub

End Class
