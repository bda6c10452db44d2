Imports PRJ_TsutiSakusei

' The layout model read from a base layout, written back by its WriteXML chain, and the
' preview items built from it.
Public Class ModelTests

    ' The layout read into fresh globals, as the designer reads it.
    Friend Shared Function Load(ByVal file As String) As Boolean
        InitializeGlobals()
        Dim ok As Boolean = TsutiXml.LoadXML(file, G_Page, G_Tsuika, G_Rectangle, G_Yobi, G_System, Nothing, Nothing, -1)
        G_Entities.UpdatePage()
        If G_System.SYSTEM.Zoom = 0.5 Then G_Rectangle.Conversion(0)
        Return ok
    End Function

    ' The layout saved as the designer saves it, and the saved file's text.
    Private Shared Function Write(ByVal strName As String) As String
        SaveSyoshiki(strName, True)
        Return IO.File.ReadAllText(TsutiXml.GetXmlFileName(False, strName))
    End Function

    <Fact>
    Public Sub BaseLayoutRoundTrips()
        NewDataRoot()
        Assert.True(Load(TsutiXml.GetXmlFileName(True, String.Empty)))
        MakeupEntities(True, -1, True, -1, True)
        Dim rect As TsutiRectangle = G_Rectangle(1, 1).CONTROL.First(Function(r) r.Name = "表紙_通知表名_内容")
        Dim first As String = Write("書式")
        Assert.True(Load(TsutiXml.GetXmlFileName(False, "書式")))
        MakeupEntities(True, -1, True, -1, True)
        Assert.Equal(first, Write("書式"))
        Assert.Equal("あゆみ", G_Page(1).HYOSHI.Ayumi.Text)
        Assert.Equal(40.0F, G_Page(1).HYOSHI.Ayumi.FontSize)
        Assert.Equal("ＭＳ 明朝", G_System.SYSTEM.FontName)
        Dim back As TsutiRectangle = G_Rectangle(1, 1).CONTROL.First(Function(r) r.Name = "表紙_通知表名_内容")
        Assert.Equal({rect.Left, rect.Top, rect.Width, rect.Height}, {back.Left, back.Top, back.Width, back.Height})
    End Sub

    <Fact>
    Public Sub PreviewItemsOfAGrade()
        NewDataRoot()
        Load(TsutiXml.GetXmlFileName(True, String.Empty))
        MakeupEntities(False, 3, True, -1, True)
        Dim ents = G_Entities(3)
        Assert.Equal("学校名", ents(1).Find("表紙_学校名").ValueInfo.Name)
        Assert.Equal(G_Page(3).GAKUSYU.GakusyuYosu.HeaderKihon.Title, ents(2).Find("学習_学習のようすタイトル").Text)
        Dim subjects = ents(2).Find("学習_学習のようす").Cells.Where(Function(c) c.ValueInfo IsNot Nothing AndAlso c.ValueInfo.Field = "教科名").Select(Function(c) c.ValueInfo.SubjectCd).Distinct
        Assert.Equal(L_GAKUSYU_YOSU_SUBJECT.FindListEx(3, 1).Select(Function(x) x.SubjectCd), subjects)
        Dim life = ents(3).Find("生活_学校生活のようす").Cells.Where(Function(c) c.ValueInfo IsNot Nothing AndAlso c.ValueInfo.RenNo = 4).Select(Function(c) c.ValueInfo.Field & c.ValueInfo.Gaki)
        Assert.Equal({"観点0", "項目0", "評価1", "評価2", "評価3"}, life)
        Assert.Empty(G_Entities(4)(1).Buffer)
    End Sub

End Class
