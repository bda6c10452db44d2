''' <summary>
''' 追加の表の編集：表の作成、セルの文字・フォント・文字位置・罫線・結合、行列の挿入・削除・大きさ、リンク項目。
''' スプレッドの各セルのTagにセルの設定(Entity.CellInfo)を持ち、罫線はセルタイプ(TsuikaTextCell)に持つ。
''' </summary>
Partial Public Class F_Tsuika2

    ''' <summary>罫線の設定メニュー(罫線ボタンで開く)</summary>
    Friend cmsKeisen As ContextMenuStrip

#Region "初期設定"
    '四角形の数(縦・横)
    Private Sub SetRowColComboBox()
        For Each cmb As ComControl.ComClassicComboBox In {cmbWakuTate, cmbWakuYoko}
            cmb.Items.Clear()
            For i As Integer = 1 To 20
                cmb.Items.Add(i.ToString)
            Next
        Next
    End Sub

    '文字位置(横:左・中央・右、縦:上・中央・下)。引数は先頭に空白を付けるか
    Private Sub SetAlignmentCombo(ByVal blnHBlank As Boolean, ByVal blnVBlank As Boolean)
        cmbHAlign.Items.Clear() : cmbHAlign.Items.AddRange({"左", "中央", "右"}) : cmbHAlign.FirstBrank = blnHBlank
        cmbVAlign.Items.Clear() : cmbVAlign.Items.AddRange({"上", "中央", "下"}) : cmbVAlign.FirstBrank = blnVBlank
    End Sub

    ''' <summary>リンク項目のツリー(学期表示・年間表示 → 児童情報・予備項目・学習のようす → 項目)を作る</summary>
    Private Sub MakeTree()
        trvKomoku.Nodes.Clear()
        _TreeItem.Nodes.Clear()
        For Each lst As TsuikaDataInfo In {G_LinkItemGak(G_Gakunen), G_LinkItemNen(G_Gakunen)}
            Dim blnNen As Boolean = lst Is G_LinkItemNen(G_Gakunen)
            Dim nodRoot As TreeNode = trvKomoku.Nodes.Add(If(blnNen, "年間表示", "学期表示"))
            For Each vi As TsutiValueInfo In lst
                If blnNen AndAlso vi.Gaki = 0 Then Continue For
                Dim objItem As New TsuikaTreeItem With {.ValueInfo = vi}
                Dim lstPath As New List(Of String) From {If(vi.Name = "予備項目" OrElse vi.Name = "学習のようす", vi.Name, "児童情報")}
                If vi.Gaki > 0 Then lstPath.Add(GetGakiMei(vi.Gaki))
                If vi.Name = "学習のようす" Then lstPath.Add(L_GAKUSYU_YOSU_SUBJECT.FindData(G_Gakunen, 1, vi.SubjectCd).SubjectNm)
                Dim nodes As TreeNodeCollection = nodRoot.Nodes
                For Each strNode As String In lstPath
                    nodes = If(nodes.ContainsKey(strNode), nodes(strNode), nodes.Add(strNode, strNode)).Nodes
                Next
                Dim strText As String = objItem.ToString
                Dim nodItem As TreeNode = nodes.Add(If(lstPath.Count > 1, strText.Substring(strText.LastIndexOf("・"c) + 1), strText))
                nodItem.Tag = objItem
                _TreeItem.Nodes.Add(nodItem)
            Next
        Next
    End Sub

    ''' <summary>新規は表の作成(手順①)から、編集は図形の表をスプレッドに出して始める</summary>
    Private Sub InitializeControl()
        Dim blnEdit As Boolean = Entity IsNot Nothing
        _InitFlag = True
        grbWaku.Enabled = Not blnEdit
        pnlHensyu.Enabled = blnEdit : ToolStrip1.Enabled = blnEdit : grbPreview.Visible = blnEdit
        trvKomoku.Enabled = blnEdit : lstKomoku.Enabled = blnEdit
        grbText.Visible = True
        If blnEdit Then
            _Cells = Entity.Cells
            If Not _Cells.Calculated Then _Cells.CalculateCellSize(Entity.Size)
            cmbWakuTate.SelectedIndex = Math.Min(_Cells.Rows, cmbWakuTate.Items.Count) - 1
            cmbWakuYoko.SelectedIndex = Math.Min(_Cells.Cols, cmbWakuYoko.Items.Count) - 1
            InitializeSpread()
            '表で使っているリンク項目にチェックを付ける
            _LoadFlag = True
            For Each nod As TreeNode In _TreeItem.Nodes
                Dim strCode As String = CType(nod.Tag, TsuikaTreeItem).ValueInfo.DataCode
                If _Cells.Any(Function(c) c.ValueInfo IsNot Nothing AndAlso c.ValueInfo.DataCode = strCode) Then
                    nod.Checked = True
                    SetLinkItem(CType(nod.Tag, TsuikaTreeItem), True)
                End If
            Next
            _LoadFlag = False
        End If
        _InitFlag = False
        btnYobi.Visible = _TreeItem.CheckedYobi()
    End Sub

    ''' <summary>
    ''' チェックした項目をリンクする項目の一覧(手順③)に載せる(外す)。予備項目は表示にしたものだけ載せる。
    ''' 載せるとき、その項目をリンクしたセルの表示名も直す
    ''' </summary>
    Private Sub SetLinkItem(ByVal prmItem As TsuikaTreeItem, ByVal blnChecked As Boolean)
        If prmItem Is Nothing Then Exit Sub
        lstKomoku.Items.Remove(prmItem)
        If Not blnChecked OrElse (prmItem.YobiDetail IsNot Nothing AndAlso Not prmItem.YobiDetail.Hyoji) Then Exit Sub
        lstKomoku.Items.Add(prmItem)
        For r As Integer = 0 To sprSettei_Sheet1.RowCount - 1
            For c As Integer = 0 To sprSettei_Sheet1.ColumnCount - 1
                Dim vi As TsutiValueInfo = CellTag(r, c).ValueInfo
                If vi IsNot Nothing AndAlso vi.DataCode = prmItem.ValueInfo.DataCode Then SetSpreadCell(r, c)
            Next
        Next
        ShowCell()
    End Sub

    ''' <summary>表のセル(_Cells)をスプレッドに出す。大きさは保存時の縮尺(図形の半分)</summary>
    Private Sub InitializeSpread()
        With sprSettei_Sheet1
            .RowCount = 0 : .ColumnCount = 0
            .RowCount = _Cells.Rows : .ColumnCount = _Cells.Cols
            For r As Integer = 0 To _Cells.Rows - 1
                .Rows(r).Height = CSng(_Cells.DrawHeight(r) / 2)
            Next
            For c As Integer = 0 To _Cells.Cols - 1
                .Columns(c).Width = CSng(_Cells.DrawWidth(c) / 2)
            Next
            For r As Integer = 0 To _Cells.Rows - 1
                For c As Integer = 0 To _Cells.Cols - 1
                    Dim objCell As Entity.CellInfo = _Cells(r, c)
                    Dim inf As New Entity.CellInfo(_Cells)
                    CopyCell(objCell, inf)
                    .Cells(r, c).Tag = inf
                    .Cells(r, c).CellType = New TsuikaTextCell(sprSettei, r, c) With {.KeisenType = If(objCell.Keisen AndAlso objCell.KeisenType IsNot Nothing, New TsutiKeisenType(objCell.KeisenType), New TsutiKeisenType)}
                    SetSpreadCell(r, c)
                Next
            Next
            For Each objCell As Entity.CellInfo In _Cells
                If objCell.Merged OrElse (objCell.RowSpan = 1 AndAlso objCell.ColSpan = 1) Then Continue For
                .Cells(objCell.Row, objCell.Col).RowSpan = objCell.RowSpan
                .Cells(objCell.Row, objCell.Col).ColumnSpan = objCell.ColSpan
            Next
            .ClearSelection()
            .SetActiveCell(0, 0)
        End With
        ShowCell()
    End Sub
#End Region

#Region "セルの設定"
    Private Function CellTag(ByVal r As Integer, ByVal c As Integer) As Entity.CellInfo
        Return CType(sprSettei_Sheet1.Cells(r, c).Tag, Entity.CellInfo)
    End Function

    Private Shared Sub CopyCell(ByVal s As Entity.CellInfo, ByVal d As Entity.CellInfo)
        d.Text = s.Text : d.Alignment = s.Alignment : d.FontName = s.FontName : d.FontSize = s.FontSize : d.Vertical = s.Vertical
        d.Bold = s.Bold : d.Italic = s.Italic : d.UnderLine = s.UnderLine
        d.ValueInfo = If(s.ValueInfo Is Nothing, Nothing, New TsutiValueInfo(s.ValueInfo))
    End Sub

    ''' <summary>文字位置の番号(横 0:左 1:中央 2:右 ＋ 縦 0:上 1:中央 2:下 ×4)</summary>
    Friend Shared Function AlignNo(ByVal prmAlign As ContentAlignment) As Integer
        Return CInt(Math.Log(Math.Max(1, CInt(prmAlign)), 2))
    End Function

    'セルの表示文字(リンクは《項目名》)
    Private Function CellText(ByVal inf As Entity.CellInfo) As String
        Return If(inf.ValueInfo Is Nothing, inf.Text, "《" & New TsuikaTreeItem With {.ValueInfo = inf.ValueInfo}.ToString & "》")
    End Function

    ''' <summary>セルの設定(Tag)をスプレッドのセルの表示に反映する</summary>
    Private Sub SetSpreadCell(ByVal r As Integer, ByVal c As Integer)
        Dim cel As Cell = sprSettei_Sheet1.Cells(r, c)
        Dim inf As Entity.CellInfo = CellTag(r, c)
        Dim objType As TsuikaTextCell = If(inf.Vertical, New VerticalTextCell(sprSettei, r, c), New TsuikaTextCell(sprSettei, r, c))
        objType.KeisenType = CType(cel.CellType, TsuikaTextCell).KeisenType
        objType.OriginalSize = inf.FontSize
        cel.CellType = objType
        cel.Font = Global.PRJ_TsutiSakusei.Entity.CreateFont(If(String.IsNullOrEmpty(inf.FontName), Font.Name, inf.FontName), Math.Max(1, inf.FontSize / 2), inf.Bold, inf.Italic, inf.UnderLine, False)
        cel.HorizontalAlignment = CType(AlignNo(inf.Alignment) Mod 4 + 1, CellHorizontalAlignment)
        cel.VerticalAlignment = CType(AlignNo(inf.Alignment) \ 4 + 1, CellVerticalAlignment)
        cel.Value = CellText(inf)
    End Sub

    '入力された文字をセルの設定に写す(リンクは解除)
    Private Sub SyncCell(ByVal r As Integer, ByVal c As Integer)
        Dim inf As Entity.CellInfo = CellTag(r, c)
        Dim strValue As String = CStr(sprSettei_Sheet1.Cells(r, c).Value)
        If inf Is Nothing OrElse strValue = CellText(inf) Then Exit Sub
        inf.Text = strValue : inf.ValueInfo = Nothing
    End Sub

    ''' <summary>アクティブセルの設定を編集欄に出す</summary>
    Private Sub ShowCell()
        Dim cel As Cell = sprSettei_Sheet1.ActiveCell
        If cel Is Nothing OrElse cel.Tag Is Nothing Then Exit Sub
        Dim inf As Entity.CellInfo = CType(cel.Tag, Entity.CellInfo)
        Dim blnInit As Boolean = _InitFlag
        _InitFlag = True
        txtText.Text = CellText(inf)
        txtFontSize.Value = CDec(inf.FontSize)
        cmbFont.Text = inf.FontName
        chkFontBold.Checked = inf.Bold : chkFontItalic.Checked = inf.Italic : chkFontUnderline.Checked = inf.UnderLine
        chkTextHoko.Checked = inf.Vertical
        cmbHAlign.SelectedIndex = AlignNo(inf.Alignment) Mod 4
        cmbVAlign.SelectedIndex = AlignNo(inf.Alignment) \ 4
        _InitFlag = blnInit
    End Sub

    ''' <summary>選択範囲(列,行,幅,高さ)。結合したセルに掛かるときはそのセル全体まで広げる</summary>
    Private Function SelRect() As Rectangle
        Dim rng As Model.CellRange = sprSettei_Sheet1.GetSelection(0)
        If rng Is Nothing Then Return Rectangle.Empty
        Dim rc As New Rectangle(rng.Column, rng.Row, rng.ColumnCount, rng.RowCount), rcOld As Rectangle
        Do
            rcOld = rc
            For r As Integer = 0 To sprSettei_Sheet1.RowCount - 1
                For c As Integer = 0 To sprSettei_Sheet1.ColumnCount - 1
                    Dim rcCell As New Rectangle(c, r, sprSettei_Sheet1.Cells(r, c).ColumnSpan, sprSettei_Sheet1.Cells(r, c).RowSpan)
                    If rcCell.IntersectsWith(rc) Then rc = Rectangle.Union(rc, rcCell)
                Next
            Next
        Loop Until rc = rcOld
        Return rc
    End Function

    ''' <summary>選択範囲のセル(結合で隠れたセルを除く)の位置(X:列、Y:行)</summary>
    Private Function SelectedCells() As List(Of Point)
        Dim rc As Rectangle = SelRect()
        Dim lst As New List(Of Point)
        For r As Integer = rc.Top To rc.Bottom - 1
            For c As Integer = rc.Left To rc.Right - 1
                lst.Add(New Point(c, r))
            Next
        Next
        For Each p As Point In lst.ToList
            Dim rcCell As New Rectangle(p.X, p.Y, sprSettei_Sheet1.Cells(p.Y, p.X).ColumnSpan, sprSettei_Sheet1.Cells(p.Y, p.X).RowSpan)
            lst.RemoveAll(Function(q) q <> p AndAlso rcCell.Contains(q))
        Next
        Return lst
    End Function

    '適用：文字(リンクは解除)・フォント・文字位置を選択したセルに設定する
    Private Sub btnTekiyo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTekiyoText.Click, btnTekiyoFont.Click, btnTekiyoAlign.Click
        Dim decSize As Decimal
        If _LoadFlag Then Exit Sub
        For Each p As Point In SelectedCells()
            Dim inf As Entity.CellInfo = CellTag(p.Y, p.X)
            If sender Is btnTekiyoText Then
                inf.Text = txtText.Text : inf.ValueInfo = Nothing
            ElseIf sender Is btnTekiyoFont Then
                If cmbFont.SelectedIndex >= 0 Then inf.FontName = cmbFont.Text
                If Decimal.TryParse(txtFontSize.Text, decSize) AndAlso decSize > 0 Then inf.FontSize = decSize
                inf.Bold = chkFontBold.Checked : inf.Italic = chkFontItalic.Checked : inf.UnderLine = chkFontUnderline.Checked
                inf.Vertical = chkTextHoko.Checked
            Else
                Dim n As Integer = AlignNo(inf.Alignment)
                inf.Alignment = CType(1 << (If(cmbHAlign.SelectedIndex < 0, n Mod 4, cmbHAlign.SelectedIndex) + 4 * If(cmbVAlign.SelectedIndex < 0, n \ 4, cmbVAlign.SelectedIndex)), ContentAlignment)
            End If
            SetSpreadCell(p.Y, p.X)
        Next
    End Sub

    'クリア：選択したセルの文字とリンクを消す
    Private Sub btnClearText_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearText.Click
        For Each p As Point In SelectedCells()
            CellTag(p.Y, p.X).Text = String.Empty
            CellTag(p.Y, p.X).ValueInfo = Nothing
            SetSpreadCell(p.Y, p.X)
        Next
        ShowCell()
    End Sub

    'テキスト・文字位置・フォントの編集欄を出す
    Private Sub mnuText_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuText.Click, mnuMojiIchi.Click, mnuFontHenko.Click
        grbText.Visible = sender Is mnuText
        grbAlign.Visible = sender Is mnuMojiIchi
        grbFont.Visible = sender Is mnuFontHenko
        ShowCell()
    End Sub

    'セルの結合
    Private Sub mnuCellKetsu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCellKetsu.Click
        Dim rc As Rectangle = SelRect()
        If rc.Width * rc.Height <= 1 Then Exit Sub
        For Each p As Point In SelectedCells()
            sprSettei_Sheet1.Cells(p.Y, p.X).RowSpan = 1 : sprSettei_Sheet1.Cells(p.Y, p.X).ColumnSpan = 1
        Next
        sprSettei_Sheet1.Cells(rc.Y, rc.X).RowSpan = rc.Height
        sprSettei_Sheet1.Cells(rc.Y, rc.X).ColumnSpan = rc.Width
        sprSettei_Sheet1.SetActiveCell(rc.Y, rc.X)
        ShowCell()
    End Sub

    'セルの結合解除
    Private Sub mnuCellKai_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCellKai.Click
        For Each p As Point In SelectedCells()
            sprSettei_Sheet1.Cells(p.Y, p.X).RowSpan = 1 : sprSettei_Sheet1.Cells(p.Y, p.X).ColumnSpan = 1
        Next
    End Sub

    '罫線：どこに(格子・外枠・上下左右・斜線)、どの線を引くかのメニューを出す
    Private Sub mnuKeisen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuKeisen.Click
        If cmsKeisen Is Nothing Then
            cmsKeisen = New ContextMenuStrip(components)
            Dim strSide() As String = {"格子", "外枠", "上罫線", "下罫線", "左罫線", "右罫線", "斜線（／）", "斜線（＼）"}
            For intSide As Integer = 0 To strSide.Length - 1
                Dim mnu As New ToolStripMenuItem(strSide(intSide))
                For Each strLine As String In {"実線", "太線", "点線", "二重線", "破線", "極細線", "太細線", "細太線", "なし"}
                    Dim w As EnumLineWeight = If(strLine = "なし", EnumLineWeight.None, CType([Enum].Parse(GetType(EnumLineWeight), strLine), EnumLineWeight))
                    Dim i As Integer = intSide
                    mnu.DropDownItems.Add(strLine, Nothing, Sub() SetKeisen(i, w))
                Next
                cmsKeisen.Items.Add(mnu)
            Next
        End If
        cmsKeisen.Show(ToolStrip1, New Point(mnuKeisen.Bounds.Left, mnuKeisen.Bounds.Bottom))
    End Sub

    ''' <summary>選択範囲に罫線を引く(intSide 0:格子 1:外枠 2:上 3:下 4:左 5:右 6:斜線／ 7:斜線＼)</summary>
    Private Sub SetKeisen(ByVal intSide As Integer, ByVal w As EnumLineWeight)
        Dim rc As Rectangle = SelRect()
        For Each p As Point In SelectedCells()
            Dim rcCell As New Rectangle(p.X, p.Y, sprSettei_Sheet1.Cells(p.Y, p.X).ColumnSpan, sprSettei_Sheet1.Cells(p.Y, p.X).RowSpan)
            If intSide = 0 OrElse (intSide = 1 OrElse intSide = 2) AndAlso rcCell.Top = rc.Top Then sprSettei.SetKeisenTop(p.Y, p.X, w)
            If intSide = 0 OrElse (intSide = 1 OrElse intSide = 3) AndAlso rcCell.Bottom = rc.Bottom Then sprSettei.SetKeisenBottom(p.Y, p.X, w)
            If intSide = 0 OrElse (intSide = 1 OrElse intSide = 4) AndAlso rcCell.Left = rc.Left Then sprSettei.SetKeisenLeft(p.Y, p.X, w)
            If intSide = 0 OrElse (intSide = 1 OrElse intSide = 5) AndAlso rcCell.Right = rc.Right Then sprSettei.SetKeisenRight(p.Y, p.X, w)
            If intSide = 6 Then sprSettei.SetKeisenLBRT(p.Y, p.X, w)
            If intSide = 7 Then sprSettei.SetKeisenLTRB(p.Y, p.X, w)
        Next
        sprSettei.Invalidate()
    End Sub

    'リセット：表を作成し直す(手順①から)
    Private Sub mnuReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuReset.Click
        If MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.Kakunin, "リセット") <> DialogResult.Yes Then Exit Sub
        sprSettei_Sheet1.RowCount = 0 : sprSettei_Sheet1.ColumnCount = 0
        grbWaku.Enabled = True
        pnlHensyu.Enabled = False : ToolStrip1.Enabled = False : grbPreview.Visible = False
        cmbWakuTate.Focus()
    End Sub

    Private Sub mnuHelpHyoji_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHelpHyoji.Click
        MessageBox.Show(Me, G_System.SYSTEM.Help, mnuHelpHyoji.Text)
    End Sub
#End Region

#Region "スプレッド"
    Private Sub sprSettei_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles sprSettei.Enter, sprSettei.SelectionChanged
        ShowCell()
    End Sub

    Private Sub sprSettei_LeaveCell(ByVal sender As Object, ByVal e As LeaveCellEventArgs) Handles sprSettei.LeaveCell
        SyncCell(e.Row, e.Column)
    End Sub

    'Deleteキーで選択したセルの文字を消す
    Private Sub sprSettei_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles sprSettei.KeyDown
        If e.KeyCode = Keys.Delete Then btnClearText_Click(btnClearText, e)
    End Sub

    '右クリックで行・列のメニュー、ダブルクリックで一覧(手順③)で選んだ項目をセルにリンクする(手順④)
    Private Sub sprSettei_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles sprSettei.MouseDown
        If e.Button = MouseButtons.Right Then
            cmsMenuCells.Show(sprSettei, e.Location)
            Exit Sub
        End If
        Dim objItem As TsuikaTreeItem = TryCast(lstKomoku.SelectedItem, TsuikaTreeItem)
        Dim rng As Model.CellRange = sprSettei.GetCellFromPixel(0, 0, e.X, e.Y)
        If e.Button <> MouseButtons.Left OrElse e.Clicks < 2 OrElse objItem Is Nothing OrElse rng.Row < 0 Then Exit Sub
        CellTag(rng.Row, rng.Column).ValueInfo = New TsutiValueInfo(objItem.ValueInfo)
        CellTag(rng.Row, rng.Column).Text = String.Empty
        SetSpreadCell(rng.Row, rng.Column)
        ShowCell()
    End Sub

    '行・列の挿入(選択範囲の前)・追加(選択範囲の後)・削除(選択範囲)
    Private Sub tsmRowCol_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmRowIns.Click, tsmRowAdd.Click, tsmRowDel.Click, tsmColIns.Click, tsmColAdd.Click, tsmColDel.Click
        Dim rc As Rectangle = SelRect()
        If rc.IsEmpty Then Exit Sub
        Dim blnRow As Boolean = sender Is tsmRowIns OrElse sender Is tsmRowAdd OrElse sender Is tsmRowDel
        Dim intFrom As Integer = If(blnRow, rc.Top, rc.Left), intTo As Integer = If(blnRow, rc.Bottom, rc.Right)
        If sender Is tsmRowDel OrElse sender Is tsmColDel Then
            For i As Integer = intTo - 1 To intFrom Step -1
                ChangeRowCol(blnRow, i, True)
            Next
        Else
            ChangeRowCol(blnRow, If(sender Is tsmRowIns OrElse sender Is tsmColIns, intFrom, intTo), False)
        End If
    End Sub

    '選択した行の高さ・列の幅
    Private Sub tsmRowHeight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmRowHeight.Click, tsmColWidth.Click
        Dim rc As Rectangle = SelRect()
        If rc.IsEmpty Then Exit Sub
        Dim blnRow As Boolean = sender Is tsmRowHeight
        Dim sngSize As Single
        Dim strSize As String = InputBox(CType(sender, ToolStripItem).Text, Text, CStr(If(blnRow, sprSettei_Sheet1.Rows(rc.Top).Height, sprSettei_Sheet1.Columns(rc.Left).Width)))
        If Not Single.TryParse(strSize, sngSize) OrElse sngSize <= 0 Then Exit Sub
        For i As Integer = If(blnRow, rc.Top, rc.Left) To If(blnRow, rc.Bottom, rc.Right) - 1
            If blnRow Then sprSettei_Sheet1.Rows(i).Height = sngSize Else sprSettei_Sheet1.Columns(i).Width = sngSize
        Next
    End Sub

    ''' <summary>スプレッドの内容から表のセルを作る(大きさは図形の縮尺)</summary>
    Private Function GetCells() As Entity.EntityCells
        Dim objCells As New Entity.EntityCells(Entity) With {.UseCellKeisen = True}
        With sprSettei_Sheet1
            objCells.Initialize(.RowCount, .ColumnCount)
            For r As Integer = 0 To .RowCount - 1
                objCells.RowHeight(r) = CInt(.Rows(r).Height * 2)
            Next
            For c As Integer = 0 To .ColumnCount - 1
                objCells.ColWidth(c) = CInt(.Columns(c).Width * 2)
            Next
            For r As Integer = 0 To .RowCount - 1
                For c As Integer = 0 To .ColumnCount - 1
                    SyncCell(r, c)
                    CopyCell(CellTag(r, c), objCells(r, c))
                    objCells(r, c).KeisenType = New TsutiKeisenType(CType(.Cells(r, c).CellType, TsuikaTextCell).KeisenType)
                Next
            Next
            For r As Integer = 0 To .RowCount - 1
                For c As Integer = 0 To .ColumnCount - 1
                    If .Cells(r, c).RowSpan > 1 Then objCells(r, c).RowSpan = .Cells(r, c).RowSpan
                    If .Cells(r, c).ColumnSpan > 1 Then objCells(r, c).ColSpan = .Cells(r, c).ColumnSpan
                Next
            Next
        End With
        objCells.CalculateCellSize(New Size(objCells.ColWidth.Sum, objCells.RowHeight.Sum))
        Return objCells
    End Function

    ''' <summary>行(列)をintIndexの前に挿入する(書式は前の行列から)、またはintIndexを削除して表を作り直す</summary>
    Private Sub ChangeRowCol(ByVal blnRow As Boolean, ByVal intIndex As Integer, ByVal blnDelete As Boolean)
        Dim src As Entity.EntityCells = GetCells()
        Dim n As Integer = If(blnRow, src.Rows, src.Cols), d As Integer = If(blnDelete, -1, 1)
        If blnDelete AndAlso n = 1 Then Exit Sub
        Dim intRef As Integer = Math.Min(Math.Max(0, intIndex - 1), n - 1)
        '元の番号→新しい番号(削除した行列は-1)
        Dim fnMap As Func(Of Integer, Integer) = Function(i) If(i < intIndex, i, If(blnDelete AndAlso i = intIndex, -1, i + d))
        Dim fnRow As Func(Of Integer, Integer) = If(blnRow, fnMap, Function(i) i)
        Dim fnCol As Func(Of Integer, Integer) = If(blnRow, Function(i) i, fnMap)
        _Cells = New Entity.EntityCells(Entity) With {.UseCellKeisen = True}
        _Cells.Initialize(src.Rows + If(blnRow, d, 0), src.Cols + If(blnRow, 0, d))
        For i As Integer = 0 To src.Rows - 1
            If fnRow(i) >= 0 Then _Cells.RowHeight(fnRow(i)) = src.RowHeight(i)
        Next
        For i As Integer = 0 To src.Cols - 1
            If fnCol(i) >= 0 Then _Cells.ColWidth(fnCol(i)) = src.ColWidth(i)
        Next
        '挿入した行列は前の行列の大きさ・書式で空にする
        If Not blnDelete Then
            If blnRow Then _Cells.RowHeight(intIndex) = src.RowHeight(intRef) Else _Cells.ColWidth(intIndex) = src.ColWidth(intRef)
            For i As Integer = 0 To If(blnRow, _Cells.Cols, _Cells.Rows) - 1
                Dim objSrc As Entity.CellInfo = If(blnRow, src(intRef, i), src(i, intRef)), objDst As Entity.CellInfo = If(blnRow, _Cells(intIndex, i), _Cells(i, intIndex))
                CopyCell(objSrc, objDst)
                objDst.Text = String.Empty : objDst.ValueInfo = Nothing
                objDst.KeisenType = New TsutiKeisenType(objSrc.KeisenType)
            Next
        End If
        For Each objSrc As Entity.CellInfo In src
            If fnRow(objSrc.Row) < 0 OrElse fnCol(objSrc.Col) < 0 Then Continue For
            CopyCell(objSrc, _Cells(fnRow(objSrc.Row), fnCol(objSrc.Col)))
            _Cells(fnRow(objSrc.Row), fnCol(objSrc.Col)).KeisenType = New TsutiKeisenType(objSrc.KeisenType)
        Next
        '結合は残る行列の範囲に直す(範囲の中に挿入した行列は含める)
        For Each objSrc As Entity.CellInfo In src
            If objSrc.Merged OrElse (objSrc.RowSpan = 1 AndAlso objSrc.ColSpan = 1) Then Continue For
            Dim lstR As List(Of Integer) = Enumerable.Range(objSrc.Row, objSrc.RowSpan).Select(fnRow).Where(Function(i) i >= 0).ToList
            Dim lstC As List(Of Integer) = Enumerable.Range(objSrc.Col, objSrc.ColSpan).Select(fnCol).Where(Function(i) i >= 0).ToList
            If lstR.Count = 0 OrElse lstC.Count = 0 Then Continue For
            Dim objDst As Entity.CellInfo = _Cells(lstR.Min, lstC.Min)
            CopyCell(objSrc, objDst)
            objDst.RowSpan = lstR.Max - lstR.Min + 1
            objDst.ColSpan = lstC.Max - lstC.Min + 1
        Next
        _Cells.CalculateCellSize(New Size(_Cells.ColWidth.Sum, _Cells.RowHeight.Sum))
        InitializeSpread()
    End Sub
#End Region

#Region "OK・キャンセル"
    ''' <summary>表を図形と追加項目(G_Tsuika)に書き戻す。新規はこの学年・ページに追加する</summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If Not ToolStrip1.Enabled Then
            MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.E_入力必須, "四角形の数")
            cmbWakuTate.Focus()
            Exit Sub
        End If
        Dim objCells As Entity.EntityCells = GetCells()
        Dim objDetail As TsutiTsuikaDetail
        If Entity Is Nothing Then
            objDetail = F_Tsuika1.AddDetail(EnumTsuikaType.Table, Size.Empty)
            Entity = objDetail.ENT
        Else
            objDetail = G_Tsuika(G_Gakunen).TsuikaDetail.Find(Entity.Name)
        End If
        objCells.Entity = Entity
        Entity.Cells = objCells
        If objDetail IsNot Nothing Then objDetail.UpdateEntity()
        Entity.Size = objCells.TableSize(False)
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        DialogResult = DialogResult.Cancel
    End Sub
#End Region

End Class
