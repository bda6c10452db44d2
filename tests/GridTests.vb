Imports PRJ_TsutiSakusei

' The school-life item editor (F_HensyuSei1) opened from the designer: its grid shows the
' program's items, and a check-box change by the user is saved.
Public Class GridTests

    ' The item numbers in the preview's school-life table.
    Private Function Drawn() As String
        Return String.Join(",", G_Entities(1)(3).Find("生活_学校生活のようす").Cells.Where(Function(c) c.ValueInfo IsNot Nothing).Select(Function(c) c.ValueInfo.RenNo).Distinct)
    End Function

    <Fact>
    Public Sub CheckBoxChangeIsSaved()
        NewDataRoot()
        Dim shown As New List(Of String), before As String = Nothing, after As String = Nothing
        InDesigner(Sub(d)
                       d.tcrShoshiki.SelectedTab = d.TabPage3
                       before = Drawn()
                       d.btnSeiHensyu1.PerformClick()
                       after = Drawn()
                   End Sub,
                   Sub() WhenShown(Of F_HensyuSei1)(
                       Sub(f)
                           Dim s = f.sprSeikatsu_Sheet1
                           For r = 1 To s.RowCount - 1
                               shown.Add(CStr(s.Cells(r, 3).Value) & "|" & CStr(s.Cells(r, 4).Value) & "|" & CStr(s.Cells(r, 1).Value))
                           Next
                           s.SetActiveCell(1, 1)
                           f.sprSeikatsu.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.sprSeikatsu, {New KeyEventArgs(Keys.Space)})
                           f.btnClose.PerformClick()
                       End Sub))
        Assert.True(AllDone)
        Dim items = L_SEIKATSU_YOSU.FindListEx(1, 1)
        Assert.NotEmpty(items)
        Assert.Equal(items.Select(Function(x) x.Komoku & "|" & x.Yosu & "|True"), shown) ' the seed shows every item
        Assert.Equal(0, items(0).HyojiFlg)
        Assert.Equal(1, items(1).HyojiFlg)
        Assert.Equal("1,2,3,4,5,6,7,8,9,10", before)
        Assert.Equal("2,3,4,5,6,7,8,9,10", after)
    End Sub

End Class
