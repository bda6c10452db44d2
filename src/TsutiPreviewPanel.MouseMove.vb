Partial Public Class TsutiPreviewPanel

    ''' <summary>
    ''' 左ボタンを押したままの移動：選択中の図形をドラッグ（移動・サイズ変更）し、
    ''' 選択がなければ範囲選択の枠を描く。ボタンを押していないときは、つかむ位置に合わせたカーソルにする
    ''' </summary>
    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If G_System.SYSTEM.KakuteiFlg(1) Then Exit Sub
        Dim p As Point = e.Location
        If _ZoomType = ZoomType.縮小 Then p = New Point(e.X * 2, e.Y * 2)

        If e.Button <> MouseButtons.Left Then
            Dim pos As Entity.MousePosition.マウス位置 = Entity.MousePosition.マウス位置.外側
            If _SelectedList IsNot Nothing AndAlso _SelectedList.HitTest(p) Then pos = _SelectedList.GetMousePosition(p).Position
            Select Case pos
                Case Entity.MousePosition.マウス位置.上辺, Entity.MousePosition.マウス位置.下辺, Entity.MousePosition.マウス位置.セル上辺, Entity.MousePosition.マウス位置.セル下辺
                    Cursor = Cursors.SizeNS
                Case Entity.MousePosition.マウス位置.左辺, Entity.MousePosition.マウス位置.右辺, Entity.MousePosition.マウス位置.セル左辺, Entity.MousePosition.マウス位置.セル右辺
                    Cursor = Cursors.SizeWE
                Case Entity.MousePosition.マウス位置.左上, Entity.MousePosition.マウス位置.右下
                    Cursor = Cursors.SizeNWSE
                Case Entity.MousePosition.マウス位置.右上, Entity.MousePosition.マウス位置.左下
                    Cursor = Cursors.SizeNESW
                Case Entity.MousePosition.マウス位置.内側
                    Cursor = Cursors.SizeAll
                Case Else
                    Cursor = Cursors.Default
            End Select
            Exit Sub
        End If

        If _SelectedList Is Nothing Then
            _SelectWinFlag = True
            _SelectWinRect = Rectangle.FromLTRB(Math.Min(_Down.X, p.X), Math.Min(_Down.Y, p.Y), Math.Max(_Down.X, p.X), Math.Max(_Down.Y, p.Y))
        Else
            If Not _SelectedList.Dragging Then _SelectedList.ForEach(Sub(si) si.UpdateEntityLocation())
            _SelectedList.Drag(p)
        End If
        CreateDisplayImage()
        Refresh()
    End Sub

End Class
