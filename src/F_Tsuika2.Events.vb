' Handles the events of a form that adds a new item, or edits a user-made one when Entity is set,
' and lays it out on a grid of cells. Load positions and titles the form, fills the combo boxes
' and builds the item tree, and OnShown then fills in the initial control values. While _InitFlag
' is clear, edits to the text, font or alignment controls re-run btnTekiyo_Click with the matching
' apply button. _LoadFlag suppresses the tree's AfterCheck handling during load and while the code
' changes check states itself. btnMake creates the cell grid, and btnYobi opens F_Tsuika3.
Option Explicit On

Imports ComShare

Partial Public Class F_Tsuika2
	Inherits ComControl.ComForm

	'================================================================================
	'　プロパティ
	'================================================================================

	'================================================================================
	'　各種イベント
	'================================================================================
	Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

		' Aligns this form's bottom edge with the owner's bottom edge; for example, an owner at Y
		' 100 and 600 high with this form 200 high gives Y 500.
		Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

		If Me.Entity Is Nothing Then
			Me.Text = "項目の追加"
		Else
			Me.Text = "自作の項目編集"
		End If

		'--- 定型項目集を構築 --------------------------
		SetRowColComboBox()				'コンボボックスに値設定

		'--- コントロールの設定 ----------
		'フォント
		cmbFont.SetComboBox()
		SetAlignmentCombo(False, False) 'コンボボックス設定
		MakeTree()

		' AfterCheck handling stays suppressed until now, so building the tree in MakeTree does
		' not run it.
		_LoadFlag = False
	End Sub

	Protected Overrides Sub OnShown(e As EventArgs)
		MyBase.OnShown(e)
		'初期値設定
		InitializeControl()
	End Sub

	'文字列
	Private Sub txtText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtText.TextChanged
		' While _InitFlag is set, changes made by code do not re-apply; only user edits call the
		' apply handler.
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoText, e)
	End Sub

	'フォント
	Private Sub txtFontSize_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFontSize.TextChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoFont, e)
	End Sub
	Private Sub chkFontBold_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFontBold.CheckedChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoFont, e)
	End Sub
	Private Sub chkFontItalic_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFontItalic.CheckedChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoFont, e)
	End Sub
	Private Sub chkFontUnderline_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFontUnderline.CheckedChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoFont, e)
	End Sub
	Private Sub chkTextHoko_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTextHoko.CheckedChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoFont, e)
	End Sub
	Private Sub cmbFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFont.SelectedIndexChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoFont, e)
	End Sub

	'文字位置
	Private Sub cmbHAlign_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbHAlign.SelectedIndexChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoAlign, e)
	End Sub
	Private Sub cmbVAlign_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVAlign.SelectedIndexChanged
		If _InitFlag Then Exit Sub
		btnTekiyo_Click(btnTekiyoAlign, e)
	End Sub

	'--- 定型項目より引用時 --------------------------------

	''' <summary> 
	''' 追加するテキスト文字列のチェック
	''' </summary>
	Private Sub txtTsuika_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtText.Validating
		Dim txtTsuika As ComControl.ComEdit = CType(sender, ComControl.ComEdit)
	End Sub

	Private Sub numTsuika_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFontSize.Validating
		Dim numTsuika As ComControl.ComNumber = CType(sender, ComControl.ComNumber)
	End Sub

	'ツリートップのチェック
	Private Sub trvKomoku_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvKomoku.AfterCheck
		' _LoadFlag is also set around check changes made by code below, so those changes do not
		' re-enter this handler.
		If _LoadFlag Then
			Exit Sub
		End If

		Dim bolChecked As Boolean
		Me.Cursor = Cursors.WaitCursor
		' If every sibling, this node included, now shares its state, the parent takes that state
		' too; for example, checking the last unchecked child of three checks the parent. Because
		' that change runs with the guard set, grandparents are not updated.
		If e.Node.Parent IsNot Nothing Then
			'兄弟のすべてと同じ状態ならば、親もそこに合わせる
			bolChecked = True
			For Each nodSeb As TreeNode In e.Node.Parent.Nodes
				If nodSeb.Checked <> e.Node.Checked Then
					bolChecked = False
					Exit For
				End If
			Next
			If bolChecked Then
				_LoadFlag = True
				e.Node.Parent.Checked = e.Node.Checked
				_LoadFlag = False
			End If
		End If
		' Suspends lstKomoku's redraw until EndUpdate, after the link updates below.
		lstKomoku.BeginUpdate()
		'子供ノードの動作
		If e.Node.Nodes.Count = 0 Then
			'子供がいないとき
			SetLinkItem(CType(e.Node.Tag, TsuikaTreeItem), e.Node.Checked)
		Else
			'子供がいる
			_LoadFlag = True
			' The guard stops each child's check change from running this handler, so
			' UpdateChildNode calls SetLinkItem for the leaves itself.
			UpdateChildNode(e.Node)
			_LoadFlag = False
		End If
		lstKomoku.EndUpdate()
		' btnYobi is shown only while _TreeItem reports CheckedYobi.
		btnYobi.Visible = _TreeItem.CheckedYobi()
		Me.Cursor = Cursors.Default
	End Sub

	''' <summary>
	''' Copies prmNode's check state depth-first to every descendant, passing each leaf's item and
	''' new state to SetLinkItem.
	''' </summary>
	Private Sub UpdateChildNode(prmNode As TreeNode)
		Dim myItem As TsuikaTreeItem
		For Each myNode As TreeNode In prmNode.Nodes
			myItem = CType(myNode.Tag, TsuikaTreeItem)
			myNode.Checked = prmNode.Checked
			If myNode.Nodes.Count = 0 Then
				SetLinkItem(myItem, myNode.Checked)
			End If
			If myNode.Nodes.Count > 0 Then
				UpdateChildNode(myNode)
			End If
		Next
	End Sub
	Private Sub btnMake_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMake.Click
		' Both counts are required; an index of -1 means nothing is selected, and both cases show
		' the same message.
		If cmbWakuTate.SelectedIndex = -1 Then
			MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.E_入力必須, "四角形の数")
			cmbWakuTate.Focus()
			Exit Sub
		End If
		If cmbWakuYoko.SelectedIndex = -1 Then
			MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.E_入力必須, "四角形の数")
			cmbWakuYoko.Focus()
			Exit Sub
		End If
		' On the first press only, the frame settings are locked and the editing controls are
		' enabled. Later presses replace _Cells with a new grid.
		If ToolStrip1.Enabled = False Then
			'枠作成前なら
			grbWaku.Enabled = False

			pnlHensyu.Enabled = True
			ToolStrip1.Enabled = True
			grbPreview.Visible = True
			trvKomoku.Enabled = True
			lstKomoku.Enabled = True

		End If
		'枠オブジェクトの初期化
		_Cells = New Entity.EntityCells(Nothing)
		_Cells.ArrangeType = Entity.EntityCells.EnumArrageType.右_下優先
		_Cells.UseCellKeisen = True
		' Combo indexes are zero-based, so an index of 2 gives 3.
		_Cells.Initialize(cmbWakuTate.SelectedIndex + 1, cmbWakuYoko.SelectedIndex + 1)

		'列・行の高さをセットする
		Dim intRowH As Integer = CInt(Math.Floor((lblSpreadArea.Size.Height * 2) / _Cells.Rows))
		' Each row and column gets an equal share of twice the lblSpreadArea size, rounded down;
		' for example, a height of 150 with 4 rows gives Floor(300 / 4) = 75.
		Dim intColW As Integer = CInt(Math.Floor((lblSpreadArea.Size.Width * 2) / _Cells.Cols))
		For intRow As Integer = 0 To _Cells.Rows - 1
			_Cells.RowHeight(intRow) = intRowH
			_Cells.RowResize(intRow) = New Entity.ResizeInfo(String.Empty, 1)
		Next

		For intCol As Integer = 0 To _Cells.Cols - 1
			_Cells.ColWidth(intCol) = intColW
			_Cells.ColResize(intCol) = New Entity.ResizeInfo(String.Empty, 1)
		Next

		' Cell sizes are calculated against the same doubled area used for the shares above.
		_Cells.CalculateCellSize(New Size(lblSpreadArea.Size.Width * 2, lblSpreadArea.Size.Height * 2))

		' Every cell starts with the system font, size 11 and top-left alignment.
		For intRow As Integer = 0 To _Cells.Rows - 1
			For intCol As Integer = 0 To _Cells.Cols - 1
				_Cells.Item(intRow, intCol).FontName = G_System.SYSTEM.FontName
				_Cells.Item(intRow, intCol).FontSize = 11
				_Cells.Item(intRow, intCol).Alignment = ContentAlignment.TopLeft
			Next
		Next
		InitializeSpread()
		sprSettei.Focus()
	End Sub

	Private Sub btnYobi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnYobi.Click
		Using f As New F_Tsuika3
			f.StartPosition = FormStartPosition.Manual
			f.Size = New Size(840, 520)
			' Centres the 840×520 dialog over this form; for example, a form 1000 wide places it
			' 80 to the right of this form's left edge.
			f.Location = New Point(CInt(Me.Location.X + (Me.Width - f.Width) / 2), CInt(Me.Location.Y + (Me.Height - f.Height) / 2))
			f.ShowDialog(Me)
			For Each m As TreeNode In _TreeItem.GetYobiNode()
				' Each node passes through unchecked and ends checked, so the AfterCheck handling
				' runs again for it.
				m.Checked = False
				m.Checked = True		'これで追加セルのOnFocusが動く
			Next
		End Using
	End Sub

End Class
