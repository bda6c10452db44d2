Imports PRJ_TsutiSakusei

' Job 12: custom items added from the designer's 項目の追加 (F_Tsuika1; tables in F_Tsuika2), saved and loaded again.
Public Class TsuikaTests

    ' Opens the designer (a new A4×4 layout, or the saved layout strName), runs the steps posted, leaves without saving.
    Private Sub InDesigner(ByVal steps As Action(Of F_TsutiSakusei), Optional ByVal inner As Action = Nothing, Optional ByVal strName As String = Nothing)
        WhenShown(Of F_TsutiSakusei)(Sub(d) d.BeginInvoke(Sub()
                                                               steps(d)
                                                               d.btnCancel.PerformClick()
                                                           End Sub))
        If inner IsNot Nothing Then inner()
        Answer(DialogResult.No)
        Using d As New F_TsutiSakusei With {.書式区分 = If(strName Is Nothing, EnumSyoshikiKbn.AddNew, EnumSyoshikiKbn.Update), .書式名 = If(strName, ""),
                                            .用紙タイプ = EnumPaperType.A4_4, .学期制 = EnumGakisei.Gakki3}
            d.ShowDialog()
        End Using
    End Sub

    ' 項目の追加 on the cover page with the dialog steps that inner queues; the added item.
    Private Function AddItem(ByVal inner As Action) As TsutiTsuikaDetail
        Dim d As TsutiTsuikaDetail = Nothing
        InDesigner(Sub(f)
                       f.btnKomokuAdd1.PerformClick()
                       d = G_Tsuika(1).TsuikaDetail.Single
                   End Sub, inner)
        Assert.True(AllDone)
        Assert.Same(d.ENT, G_Entities(1)(1).Find(d.Name))
        Return d
    End Function

    Private _Misplaced As String()

    ' F_Tsuika2: a 2×3 table, 氏名 in (0,0), (0,1)-(0,2) merged with a bold outline, 児童名 linked into (1,0) by
    ' double-click, then a row added under row 0.
    Private Sub EditTable(ByVal f As F_Tsuika2)
        ' The toolbar buttons that the toolbar does not find under the mouse where it draws them (フォント drawn over 罫線).
        _Misplaced = (From b In f.ToolStrip1.Items.OfType(Of ToolStripButton)() Where b.Available AndAlso
                      f.ToolStrip1.GetItemAt(b.Bounds.X + b.Width \ 2, b.Bounds.Y + b.Height \ 2) IsNot b Select b.Text).ToArray()
        f.cmbWakuTate.SelectedIndex = 1
        f.cmbWakuYoko.SelectedIndex = 2
        f.btnMake.PerformClick()
        Dim s = f.sprSettei_Sheet1
        f.txtText.Text = "氏名"
        s.AddSelection(0, 1, 1, 2)
        f.mnuCellKetsu.PerformClick()
        f.mnuKeisen.PerformClick()
        CType(f.cmsKeisen.Items(1), ToolStripMenuItem).DropDownItems(1).PerformClick()
        f.trvKomoku.Nodes(0).Nodes("児童情報").Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "児童名").Checked = True
        f.lstKomoku.SelectedIndex = 0
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(
            f.sprSettei, {New MouseEventArgs(MouseButtons.Left, 2, 45, 26 + CInt(s.Rows(0).Height), 0)})
        s.AddSelection(0, 0, 1, 1)
        f.tsmRowAdd.PerformClick()
        f.btnOK.PerformClick()
    End Sub

    Private Sub AssertTable(ByVal c As Entity.EntityCells)
        Assert.Equal({3, 3}, {c.Rows, c.Cols})
        Assert.Equal("氏名", c(0, 0).Text)
        Assert.Equal(2, c(0, 1).ColSpan)
        Assert.Equal(EnumLineWeight.BoldLine, c(0, 1).KeisenType.Top)
        Assert.Equal(EnumLineWeight.BoldLine, c(0, 2).KeisenType.Right)
        Assert.Equal("", c(1, 0).Text)
        Assert.Equal("児童名", c(2, 0).ValueInfo.Name)
        Assert.Null(c(1, 0).ValueInfo)
    End Sub

    Private Sub QueueTable()
        WhenShown(Of F_Tsuika1)(Sub(f)
                                    f.rdbTable.Checked = True
                                    f.BeginInvoke(New Action(AddressOf f.btnOK.PerformClick))
                                End Sub)
        WhenShown(Of F_Tsuika2)(AddressOf EditTable)
    End Sub

    <Fact>
    Public Sub TextItem()
        NewDataRoot()
        Dim d = AddItem(Sub() WhenShown(Of F_Tsuika1)(Sub(f)
                                                          f.txtText.Text = "家庭から"
                                                          f.chkKeisen.Checked = True
                                                          f.chkTextHoko.Checked = True
                                                          f.cmbHAlign.SelectedIndex = 1
                                                          f.btnOK.PerformClick()
                                                      End Sub))
        Assert.Equal(EnumTsuikaType.Text, d.Type)
        Assert.Equal(Entity.図形タイプ.ラベル, d.ENT.EntityType)
        Assert.Equal("家庭から", d.ENT.Text)
        Assert.Equal(ContentAlignment.TopCenter, d.ENT.Alignment)
        Assert.True(d.ENT.Keisen)
        ' 縦書き: drawn as the preview draws it, the text lies inside the item's frame and nothing outside it.
        Dim r As Rectangle = d.ENT.GetRectangle(Point.Empty, 1)
        Using b As New Bitmap(r.Right + r.Width, r.Bottom + r.Height), g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.White)
            d.ENT.Draw(g, Point.Empty, 1)
            Dim ink = From x In Enumerable.Range(0, b.Width) From y In Enumerable.Range(0, b.Height) Where b.GetPixel(x, y).R < 128 Select New Point(x, y)
            Assert.Empty(ink.Where(Function(p) Not r.Contains(p)))
            Assert.Contains(ink, Function(p) Rectangle.Inflate(r, -2, -2).Contains(p))
        End Using
    End Sub

    <Fact>
    Public Sub ImageItem()
        Dim png As String = IO.Path.Combine(NewDataRoot(), "a.png")
        Using b As New Bitmap(20, 10) : b.Save(png) : End Using
        Dim d = AddItem(Sub() WhenShown(Of F_Tsuika1)(Sub(f)
                                                          f.rdbImage.Checked = True
                                                          f.txtFileName.Text = png
                                                          f.btnOK.PerformClick()
                                                      End Sub))
        Assert.Equal(Entity.図形タイプ.イメージ, d.ENT.EntityType)
        Assert.Equal(png, d.ENT.ImageFile)
    End Sub

    <Fact>
    Public Sub SavedTableLoadsAgain()
        NewDataRoot()
        InDesigner(Sub(d)
                       d.btnKomokuAdd1.PerformClick()
                       SaveSyoshiki("追加の書式", False)
                   End Sub, AddressOf QueueTable)
        Dim c As Entity.EntityCells = Nothing
        InDesigner(Sub(d) c = G_Tsuika(1).TsuikaDetail.Single.ENT.Cells, Nothing, "追加の書式")
        Assert.True(AllDone)
        Assert.Empty(_Misplaced)
        AssertTable(c)
    End Sub

End Class
