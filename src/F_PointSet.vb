' Dialog for moving an Entity on a preview panel in character cells, where one cell is 8 dots.
' Load works out the allowed column and row range from パネルサイズ and the entity size. It then puts
' the current position into the two NumericUpDown fields and remembers the starting location. Each
' mouse-down or validation in those fields writes the converted dot position back to Entity and
' redraws Preview, so the entity moves as the user edits. OK keeps that position, while Cancel
' first restores the remembered one.
Option Strict Off
Option Explicit On

Imports ExcelCreator.Shared
Imports FarPoint.Win.Spread
Imports ComControl
Imports System.ComponentModel

Public Class F_PointSet

  '----------------------------------------------------------------------
  '   プロパティ定義
  '----------------------------------------------------------------------
  Public Property Entity As Entity
  Public Property パネルサイズ As Drawing.Size
  Public Property Preview As TsutiPreviewPanel

  ''' <summary>
  ''' Location at load time, put back by Cancel because MoveEntity changes Entity.Location while the
  ''' user edits.
  ''' </summary>
  Private _Location As Point

  '====================================================================
  '   制御
  '   　機能：制御を行う
  '   　備考：
  '====================================================================
  Private Sub F_CLASS_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    ' Places the dialog against the owner's right edge, level with its top.
    Me.Location = New Point(Me.Owner.Location.X + Me.Owner.Width - Me.Width, Me.Owner.Location.Y)

    '1文字は8ドット
    '(パネルサイズ(ドットで指定) - 1 )は、0始まりのため(8文字分の縦横の大きさ-1)÷８ = 縦横の文字数　（必ず整数で返す ClsUtil.ToRoundDown(~~~0)）
    '1を引いているのは縦横の指定位置が0始まりのため
    txtPointX_N.Maximum = CDec((((ComShare.clsUtil.ToRoundDown(CDbl(パネルサイズ.Width - 1) / 8, 0)) * 8) - Entity.Size.Width) / 8 - 1)
    ' With a panel width of 321 and an entity 80 dots wide, the maximum above is 320 - 80 = 240
    ' dots, 240 / 8 = 30, minus 1 gives 29.
    txtPointX_N.Minimum = 0
    ' Same rule for rows, using the panel and entity heights.
    txtPointY_N.Maximum = CDec((((ComShare.clsUtil.ToRoundDown(CDbl(パネルサイズ.Height - 1) / 8, 0)) * 8) - Entity.Size.Height) / 8 - 1)
    txtPointY_N.Minimum = 0

    'shapeの座標(ドットで指定)
    '1文字は8ドット (親クラスで取得したポイントは8以上の数字のため -1は必要ない)
    txtPointX_N.Text = Entity.Location.X / 8 - 1
    'ドット単位で保持
    txtPointY_N.Text = Entity.Location.Y / 8 - 1

    'ラベル設定
    lblPointXMsg.Text = "(0～" & txtPointX_N.Maximum.ToString & "の範囲で指定してください)"
    lblPointYMsg.Text = "(0～" & txtPointY_N.Maximum.ToString & "の範囲で指定してください)"

    ' A maximum of 0 or less leaves no room to move on that axis, so the field is disabled.
    txtPointX_N.Enabled = txtPointX_N.Maximum > 0
    txtPointY_N.Enabled = txtPointY_N.Maximum > 0

    '初期表示時の座標を保持
    _Location = Entity.Location

  End Sub

  '====================================================================
  '   マウスダウンイベント
  '   　機能：座標指定をしている
  '   　備考：
  '====================================================================
  Private Sub txtPoint_N_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles txtPointY_N.MouseDown, txtPointX_N.MouseDown
    Dim txtBox As NumericUpDown = CType(sender, NumericUpDown)
    ' An empty field is reset to 0 before MoveEntity reads its Value.
    If String.IsNullOrEmpty(txtBox.Text) Then txtBox.Text = "0"
    Call MoveEntity()
  End Sub

  '====================================================================
  '   Validetingイベント
  '   　機能：座標指定をしている
  '   　備考：
  '====================================================================
  Private Sub txtPoint_N_Validating(sender As Object, e As CancelEventArgs) Handles txtPointY_N.Validating, txtPointX_N.Validating
    Dim txtBox As NumericUpDown = CType(sender, NumericUpDown)
    If String.IsNullOrEmpty(txtBox.Text) Then txtBox.Text = "0"
    Call MoveEntity()
  End Sub

  '====================================================================
  '   OKクリック
  '   　機能：座標指定をしてフォームを閉じる
  '   　備考：
  '====================================================================
  Private Sub btnOK_Click(sender As Object, e As System.EventArgs) Handles btnOK.Click
    ' MoveEntity has already written the last edit into Entity, so closing is enough to keep it.
    Me.Close()
  End Sub

  '====================================================================
  '   Cancelクリック
  '   　機能：座標指定をキャンセルしてフォームを閉じる
  '   　備考：
  '====================================================================
  Private Sub btnCLose_Click(sender As Object, e As System.EventArgs) Handles btnClose.Click
    ' Undoes every move made through MoveEntity since load.
    Entity.Location = _Location
    Me.Close()
  End Sub


  ''' <summary>
  ''' Reverses the load conversion: a field value of 29 gives (29 + 1) * 8 = 240 dots. Always
  ''' returns True.
  ''' </summary>
  Private Function MoveEntity() As Boolean

    'Entity(Shape)の座標(ドットで指定)
    'ドットで保持している（数値は8以上）
    Entity.Location = New Point(CInt((txtPointX_N.Value + 1) * 8), CInt((txtPointY_N.Value + 1) * 8))
    ' Redraws the preview so the moved entity shows at once.
    Preview.DrawEntity(New Point(0, 0))

    Return True
  End Function


End Class
