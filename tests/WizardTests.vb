Imports PRJ_TsutiSakusei

' Jobs 3, 4, 5 (last year's layout) and 7: the wizard opens, deletes, converts and imports saved layouts,
' and shows the backup notes.
Public Class WizardTests

    ' A layout saved from the base layout after setup has changed it.
    Private Shared Sub SaveLayout(ByVal name As String, Optional ByVal setup As Action = Nothing)
        ModelTests.Load(TsutiXml.GetXmlFileName(True, String.Empty))
        MakeupEntities(True, -1, True, -1, True)
        If setup IsNot Nothing Then setup()
        SaveSyoshiki(name, True)
    End Sub

    ' The wizard as the program starts it: no layout open.
    Private Shared Function ShowWizard() As F_WizardStep1
        InitializeGlobals()
        G_Panel = Nothing
        Dim w As New F_WizardStep1
        w.Show()
        Application.DoEvents()
        Return w
    End Function

    ' Queues: the wizard's list (選択) selects name, then act runs posted.
    Private Shared Sub PickInList(ByVal name As String, ByVal act As Action(Of F_SyoshikiSave))
        WhenShown(Of F_SyoshikiSave)(Sub(f)
                                         For i As Integer = 0 To f.lstSyoshiki.Items.Count - 1
                                             If f.lstSyoshiki.Items(i).ToString = name Then f.lstSyoshiki.SelectedIndex = i
                                         Next
                                         f.BeginInvoke(Sub() act(f))
                                     End Sub)
    End Sub

    ' 学期制の変更 (a link label that handles Click).
    Private Shared Sub ClickGakisei(ByVal f As F_SyoshikiSave)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.lblGakisei, {EventArgs.Empty})
    End Sub

    ' Queues: the designer runs look, then leaves without saving.
    Private Shared Sub InDesigner(ByVal look As Action(Of F_TsutiSakusei))
        WhenShown(Of F_TsutiSakusei)(Sub(d)
                                         look(d)
                                         d.BeginInvoke(Sub() d.btnCancel.PerformClick())
                                     End Sub)
        Answer(DialogResult.No)
    End Sub

    Private Shared Function Xml(ByVal name As String) As String
        Return TsutiXml.GetXmlFileName(False, name)
    End Function

    <Fact>
    Public Sub OpensASavedLayoutFromTheList()
        NewDataRoot()
        SaveLayout("青空", Sub() G_Page(1).HYOSHI.Gako.Text = "青空小学校")
        SaveLayout("白雲")
        Dim school As String = Nothing, shown As String = Nothing
        PickInList("青空", Sub(f) f.btnNext.PerformClick())
        InDesigner(Sub(d)
                       school = G_Page(1).HYOSHI.Gako.Text
                       shown = d.lblSyoshiki.Text
                   End Sub)
        ShowWizard().btnExec2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("青空小学校", school)
        Assert.Equal("青空", shown)
    End Sub

    ' The delete keeps the images that another layout still uses.
    <Fact>
    Public Sub DeleteRemovesTheLayoutAndTheImagesOnlyItUses()
        NewDataRoot()
        For Each s In {"校章.png", "学校.png"}
            IO.File.WriteAllText(GetImageFileName(s), "png")
        Next
        SaveLayout("書式Ａ", Sub()
                               G_Page(1).HYOSHI.Image.Image1FileName = "校章.png"
                               G_Page(1).HYOSHI.Image.Image2FileName = "学校.png"
                           End Sub)
        SaveLayout("書式Ｂ", Sub() G_Page(2).HYOSHI.Image.Image1FileName = "学校.png")
        Dim left As String = Nothing
        PickInList("書式Ａ", Sub(f)
                               f.btnDelete.PerformClick()
                               left = f.lstSyoshiki.Items.Count & f.lstSyoshiki.Text & "/" & f.txtSyoshiki.Text
                               f.btnBack.PerformClick()
                           End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        Dim w = ShowWizard()
        w.btnExec2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("1書式Ｂ/書式Ｂ", left)
        Assert.False(IO.File.Exists(Xml("書式Ａ")))
        Assert.False(IO.File.Exists(GetImageFileName("校章.png")))
        Assert.True(IO.File.Exists(GetImageFileName("学校.png")))
        Assert.True(w.Visible)
        w.Close()
    End Sub

    ' 学期制の変更: the saved three-term layout opens as first/second half; the finalize flags go.
    <Fact>
    Public Sub TermSystemChangeConvertsTheLayout()
        NewDataRoot()
        SaveLayout("三学期", Sub()
                              G_System.SYSTEM.Gaki = 3
                              G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.Basic) = True
                          End Sub)
        Dim was As Boolean, gakisei As EnumGakisei = -1, gaki, months, terms As Integer, kakutei As Boolean = True
        PickInList("三学期", AddressOf ClickGakisei)
        WhenShown(Of F_WizardStep2)(Sub(s)
                                        was = s.rdbGakisei1.Checked
                                        s.rdbGakisei2.Checked = True
                                        s.BeginInvoke(New Action(AddressOf s.btnNext.PerformClick))
                                    End Sub)
        InDesigner(Sub(d)
                       gakisei = G_System.SYSTEM.Gakisei
                       gaki = G_Gaki
                       kakutei = d.chkKakutei.Checked
                       months = G_Page(4).SEIKATSU.Syukketsu.HaniTuki(0).HanniSyukketsu2
                       terms = d.cmbTGaki.Items.Count
                   End Sub)
        ShowWizard().btnExec2.PerformClick()
        Assert.True(AllDone)
        Assert.True(was)
        Assert.Equal(EnumGakisei.Gakki2_FS, gakisei)
        Assert.Equal(2, gaki)
        Assert.False(kakutei)
        Assert.Equal(6, months)
        Assert.Equal(2, terms)
    End Sub

    ' An added table of the cover keeps its term-1 link; its term-3 link goes with the third term.
    <Fact>
    Public Sub TermSystemChangeDropsTheThirdTermLinks()
        NewDataRoot()
        SaveLayout("三学期", Sub()
                              Dim t = G_Tsuika(1).TsuikaDetail(0)
                              t.Type = EnumTsuikaType.Table : t.Page = 1 : t.SetName(1)
                              t.RowCount = 1 : t.ColumnCount = 2
                              t.Row(0).Height = 20 : t.Column(0).Width = 50 : t.Column(1).Width = 50
                              For c As Integer = 0 To 1
                                  t.Cells.Add(New TsutiTableCell With {.Column = c, .LinkFlg = True, .Field = "予備項目||" & (c * 2 + 1) & "|0|0|1"})
                              Next
                              t.ENT = G_Entities(1)(1).AddNew(t.Name, New Point(20, 20), New Size(200, 40))
                              t.UpdateEntity()
                          End Sub)
        Dim links As String = Nothing
        PickInList("三学期", AddressOf ClickGakisei)
        WhenShown(Of F_WizardStep2)(Sub(s)
                                        s.rdbGakisei3.Checked = True
                                        s.BeginInvoke(New Action(AddressOf s.btnNext.PerformClick))
                                    End Sub)
        InDesigner(Sub(d) links = String.Join(",", From c As Entity.CellInfo In G_Tsuika(1).TsuikaDetail(0).ENT.Cells Select If(c.ValueInfo Is Nothing, "-", CStr(c.ValueInfo.Gaki))))
        ShowWizard().btnExec2.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("1,-", links)
    End Sub

    ' Last year's layout 昨年度の書式 written in a folder of its own (setup changes it first); its file.
    Private Shared Function LastYearFile(Optional ByVal setup As Action = Nothing) As String
        Dim dir As String = IO.Path.Combine(Path.P_TemporaryPath, "昨年度")
        IO.Directory.CreateDirectory(dir)
        SaveLayout("昨年度の書式", setup)
        Dim year As String = "<Nendo>" & clsGlobal.G_Nendo & "</Nendo>"
        Dim file As String = IO.Path.Combine(dir, "昨年度の書式.xml")
        IO.File.WriteAllText(file, IO.File.ReadAllText(Xml("昨年度の書式")).Replace(year, "<Nendo>" & clsGlobal.G_Nendo - 1 & "</Nendo>"))
        IO.File.Delete(Xml("昨年度の書式"))
        Return file
    End Function

    ' Copied in with its image, stamped with this year and saved back.
    <Fact>
    Public Sub ImportsLastYearsLayout()
        NewDataRoot()
        Dim file As String = LastYearFile(Sub()
                                               G_Page(3).HYOSHI.Image.Image1FileName = "校章.png"
                                               G_Page(3).SEIKATSU.Gaikokugo.Detail1.Title = "旧観点"
                                           End Sub)
        IO.File.WriteAllText(IO.Path.Combine(IO.Path.GetDirectoryName(file), "校章.png"), "png")
        Dim title As String = Nothing, shown As String = Nothing
        WhenFileDialog(file)
        InDesigner(Sub(d)
                       title = G_Page(3).SEIKATSU.Gaikokugo.Detail1.Title
                       shown = d.lblSyoshiki.Text
                   End Sub)
        ShowWizard().btnExec4.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("知識・技能", title)
        Assert.Equal("昨年度の書式", shown)
        Assert.True(IO.File.Exists(GetImageFileName("校章.png")))
        Assert.True(ModelTests.Load(Xml("昨年度の書式")))
        Assert.Equal(CStr(clsGlobal.G_Nendo), G_System.SYSTEM.Nendo)
        Assert.Equal("知識・技能", G_Page(3).SEIKATSU.Gaikokugo.Detail1.Title)
    End Sub

    ' A layout of that name is kept when the user answers No, and a group file opens no designer.
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ImportOpensNothingForAKeptLayoutOrAGroup(ByVal group As Boolean)
        NewDataRoot()
        Dim file As String = LastYearFile(Sub() G_System.SYSTEM.IsGroup = If(group, 1, 0))
        If Not group Then SaveLayout("昨年度の書式", Sub() G_Page(1).HYOSHI.Gako.Text = "今年の学校")
        Dim opened As Boolean
        WhenFileDialog(file)
        If Not group Then Answer(DialogResult.No)
        InDesigner(Sub(d) opened = True)
        Dim w = ShowWizard()
        w.btnExec4.PerformClick()
        ClearSteps()
        Assert.False(opened)
        Assert.True(w.Visible)
        Assert.Equal(Not group, IO.File.ReadAllText(Xml("昨年度の書式")).Contains("今年の学校"))
        w.Close()
    End Sub

    <Fact>
    Public Sub BackupNotesNameTheBackupFolder()
        NewDataRoot()
        Dim text As String = Nothing
        WhenShown(Of F_WizardBackImage)(Sub(f)
                                            text = f.lblHead.Text & f.lblBackup.Text
                                            f.btnClose.PerformClick()
                                        End Sub)
        Dim w = ShowWizard()
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w.lnkBackImage, {New LinkLabelLinkClickedEventArgs(w.lnkBackImage.Links(0))})
        Assert.True(AllDone)
        Assert.Contains(clsGlobal.G_Nendo & " ", text)
        Assert.Contains("『" & IO.Path.Combine(Path.P_BackupPass, "通知表書式バックアップ") & "』", text)
        Assert.True(w.Visible)
        w.Close()
    End Sub

End Class
