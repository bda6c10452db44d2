Imports PRJ_TsutiSakusei

' Layout files (save, backup, import) and the rebuild of a preview item (mdlCommon).
Public Class CommonTests

    Private Shared Sub LoadBaseLayout()
        NewDataRoot()
        ModelTests.Load(TsutiXml.GetXmlFileName(True, String.Empty))
        MakeupEntities(True, -1, True, -1, True)
    End Sub

    <Fact>
    Public Sub SavedLayoutLoadsBack()
        LoadBaseLayout()
        G_Page(2).HYOSHI.Gako.Text = "青空小学校"
        SaveSyoshiki("保存書式", False)
        Dim file As String = IO.Path.Combine(Path.P_XmlPass, "保存書式.xml")
        ' Empty values written the short way, <X />, as other XML tools write them.
        IO.File.WriteAllText(file, Text.RegularExpressions.Regex.Replace(IO.File.ReadAllText(file), "<(\w+)( index=""\d+"")?>\s*</\1>", "<$1$2 />"))
        Assert.True(ModelTests.Load(file))
        Assert.Equal("保存書式", G_System.SYSTEM.TsutiName)
        Assert.Equal("青空小学校", G_Page(2).HYOSHI.Gako.Text)
        Assert.Equal("○○市立○○小学校", G_Page(1).HYOSHI.Gako.Text)
        Assert.Contains(G_Rectangle(2, 1).CONTROL, Function(r) r.Name = "表紙_学校名")
    End Sub

    <Fact>
    Public Sub BackupCopiesTheLayoutAndItsImages()
        LoadBaseLayout()
        IO.File.WriteAllText(GetImageFileName("校章.png"), "png")
        G_Page(1).HYOSHI.Image.Image1FileName = "校章.png"
        SaveSyoshiki("書式B", True)
        BackupSyoshiki("書式B")
        Dim dir As String = IO.Directory.GetDirectories(IO.Path.Combine(Path.P_BackupPass, "通知表書式バックアップ")).Single
        Assert.Matches("書式B\d{14}$", dir)
        Assert.Equal(IO.File.ReadAllText(IO.Path.Combine(Path.P_XmlPass, "書式B.xml")), IO.File.ReadAllText(IO.Path.Combine(dir, "書式B.xml")))
        Assert.True(IO.File.Exists(IO.Path.Combine(dir, "校章.png")))
    End Sub

    <Fact>
    Public Sub WizardImportsABackupAndOpensIt()
        NewDataRoot()
        Dim dir As String = IO.Path.Combine(Path.P_BackupPass, "通知表書式バックアップ", "取込書式20250301120000")
        IO.Directory.CreateDirectory(dir)
        IO.File.WriteAllText(IO.Path.Combine(dir, "取込書式.xml"), IO.File.ReadAllText(TsutiXml.GetXmlFileName(True, String.Empty)).Replace("<TsutiName>デフォルト</TsutiName>", "<TsutiName>取込書式</TsutiName>").Replace("○○市立○○小学校", "取込小学校"))
        Dim opened As String = Nothing, school As String = Nothing
        WhenFileDialog(dir)
        WhenShown(Of F_TsutiSakusei)(Sub(d)
                                         opened = d.書式名
                                         school = G_Page(1).HYOSHI.Gako.Text
                                         d.BeginInvoke(Sub() d.btnCancel.PerformClick())
                                     End Sub)
        Answer(DialogResult.No)
        Dim f As New F_WizardStep1
        f.Show()
        Application.DoEvents()
        f.btnExec3.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("取込書式", opened)
        Assert.Equal("取込小学校", school)
        Assert.True(IO.File.Exists(IO.Path.Combine(Path.P_XmlPass, "取込書式.xml")))
    End Sub

    <Fact>
    Public Sub UpdateEntityRedrawsAnItemAfterItsSettingChanged()
        LoadBaseLayout()
        G_Page(1).HYOSHI.SyussekiNo.Title = "番号"
        G_Page(2).HYOSHI.SyussekiNo.Title = "番号"
        UpdateEntity(False, 1, False, 1, "{P}_出席番号タイトル")
        Assert.Equal("番号", G_Entities(1)(1).Find("表紙_出席番号タイトル").Text)
        Assert.Equal("出席番号", G_Entities(2)(1).Find("表紙_出席番号タイトル").Text)
    End Sub

End Class
