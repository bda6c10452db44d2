' Holds the cells of one table in an entity as a flat list stored row by row, together with
' parallel per-row and per-column lists for sizes, types, resize data, edit-form and visibility
' settings. Initialize must run first: it rebuilds every cell and every parallel list for the
' given row and column counts, and those stored counts drive all later indexing. Changing a row or
' column visibility flag re-runs CalculateCellSize once Calculated is True. DrawTable walks the
' grid in row order, places each visible cell using DrawWidth and DrawHeight scaled by the ratio,
' and draws its text, sub-cell text and frame onto a Graphics.
Option Explicit On
Option Strict On

Imports System.Collections.Generic

Partial Public Class Entity

    ''' <summary>
    ''' 個票－セルコレクション



    ''' </summary>
    ''' <remarks></remarks>
    Partial Public Class EntityCells
        Inherits List(Of CellInfo)

        ''' <summary>
        ''' Leaves Entity unset, while DrawTable reads Entity.DrawText, Entity.Wrap, EntityPage.Nen
        ''' and BasicEntity, so Entity must be assigned before any text or frame-only drawing.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Stores the owning entity, whose Wrap, EntityPage.Nen, BasicEntity and DrawText are used
        ''' when cells are drawn.
        ''' </summary>
        Public Sub New(ByVal prmEntity As Entity)
            _Entity = prmEntity
        End Sub

        ''' <summary>
        ''' 親オブジェクト
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Entity As Entity
        ''' <summary>
        ''' 表の幅
        ''' </summary>
        ''' <remarks></remarks>
        Public _Size As Size
        ''' <summary>
        ''' 行数
        ''' </summary>
        ''' <remarks></remarks>
        Private _Rows As Integer = 0
        ''' <summary>
        ''' 列数
        ''' </summary>
        ''' <remarks></remarks>
        Private _Cols As Integer = 0
        ''' <summary>
        ''' 行の高さの情報（マスタから）
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property RowHeight As New List(Of Integer)
        ''' <summary>
        ''' 行のタイプ（マスタから）
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property RowType As New List(Of EnumColType)
        ''' <summary>
        ''' 列の幅（マスタから）
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColWidth As New List(Of Integer)
        ''' <summary>
        ''' 列のタイプ（マスタから）
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColType As New List(Of EnumColType)
        ''' <summary>
        ''' 汎用データ（マスタから）
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColUserData As New List(Of Integer)
        ''' <summary>
        ''' 集表方法
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ArrangeType As EnumArrageType = EnumArrageType.右_下優先
        ''' <summary>
        ''' 行の高さ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DrawHeight As New List(Of Integer)
        ''' <summary>
        ''' 列の幅
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DrawWidth As New List(Of Integer)
        ''' <summary>
        ''' 行の要求高さ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TextHeight As New List(Of Integer)
        ''' <summary>
        ''' 列の要求幅
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TextWidth As New List(Of Integer)
        ''' <summary>
        ''' 行のリサイズ情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property RowResize As New List(Of ResizeInfo)
        ''' <summary>
        ''' 列のリサイズ情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColResize As New List(Of ResizeInfo)
        ''' <summary>
        ''' 行のフォームアクセス情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property RowEditForm As New List(Of String)
        ''' <summary>
        ''' 列のフォームアクセス情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColEditForm As New List(Of String)
        ''' <summary>
        ''' 行の表示/非表示制御
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property RowVisibleProperty As New List(Of String)
        ''' <summary>
        ''' 列の表示/非表示制御
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColVisibleProperty As New List(Of String)
        ''' <summary>
        ''' 行の調整状態
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property RowAdjust As New List(Of Boolean)
        ''' <summary>
        ''' 列の調整状態
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColAdjust As New List(Of Boolean)
        ''' <summary>
        ''' 列の幅の追加出力ピクセル数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColAddition As New List(Of Integer)
        ''' <summary>
        ''' 列優先順位
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColPriority As New List(Of Integer)
        ''' <summary>
        ''' 行の表示
        ''' </summary>
        ''' <remarks></remarks>
        Private _RowVisible As New List(Of Boolean)
        ''' <summary>
        ''' 行の表示/非表示制御
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Default Property RowVisible(ByVal intIndex As Integer) As Boolean
            Get
                ' This is the default property, so Me(intRow) elsewhere in this class reads a
                ' row's visibility flag, not a cell; an index outside 0 to Rows - 1 makes the list
                ' throw.
                Return _RowVisible.Item(intIndex)
            End Get
            Set(value As Boolean)
                ' Sizes are recalculated only once Calculated is True; before that the flag just
                ' changes and sizing is left to a later CalculateCellSize call.
                _RowVisible.Item(intIndex) = value
                If Calculated Then
                    CalculateCellSize()
                End If
            End Set
        End Property

        ''' <summary>
        ''' 列の表示
        ''' </summary>
        ''' <remarks></remarks>
        Private _ColVisible As New List(Of Boolean)
        ''' <summary>
        ''' 列の表示/非表示制御
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ColVisible(ByVal intIndex As Integer) As Boolean
            Get
                Return _ColVisible.Item(intIndex)
            End Get
            Set(value As Boolean)
                ' Same rule as RowVisible: CalculateCellSize runs again only when Calculated is
                ' already True.
                _ColVisible.Item(intIndex) = value
                If Calculated Then
                    CalculateCellSize()
                End If
            End Set
        End Property
        ''' <summary>
        ''' セル枠を出力するかを示す
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property UseCellKeisen As Boolean = False
        ''' <summary>
        ''' 優先して幅を決定する列
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PriorityCol As Integer = -1
        ''' <summary>
        ''' テーブルの行数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property Rows() As Integer
            Get
                Return _Rows
            End Get
        End Property

        ''' <summary>
        ''' テーブルの列数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property Cols() As Integer
            Get
                Return _Cols
            End Get
        End Property
        ''' <summary>
        ''' セルコレクション作成時にCalculateCellSizeが行われているか
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Calculated As Boolean = False
        ''' <summary>
        ''' セルを自動調整するかを示す
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property AutoCellResize As Boolean = True
        ''' <summary>
        ''' リストの初期化
        ''' </summary>
        ''' <param name="intRows">行数</param>
        ''' <param name="intCols">列数</param>
        ''' <remarks></remarks>
        Sub Initialize(intRows As Integer, intCols As Integer)
            Dim intRow As Integer
            Dim intCol As Integer
            Dim objCell As CellInfo

            ' Every cell and every parallel per-row and per-column list is cleared so each list's
            ' length matches the new counts after the loops below; DrawHeight, DrawWidth,
            ' TextHeight and TextWidth are not cleared here.
            Me.Clear()

            Me.RowHeight.Clear()
            Me.RowType.Clear()
            Me.ColWidth.Clear()
            Me.ColType.Clear()
            Me.ColUserData.Clear()
            Me.RowResize.Clear()
            Me.ColResize.Clear()
            Me.RowAdjust.Clear()
            Me.ColAdjust.Clear()
            Me.RowEditForm.Clear()
            Me.ColEditForm.Clear()
            Me.ColPriority.Clear()
            Me.ColAddition.Clear()
            Me.RowVisibleProperty.Clear()
            Me.ColVisibleProperty.Clear()
            _RowVisible.Clear()
            _ColVisible.Clear()

            ' 新しいセルをすべて追加する
            For intRow = 0 To intRows - 1
                ' Cells are added row-major, so the cell at row r and column c ends up at index r
                ' * intCols + c, which Item(intRow, intCol) relies on.
                For intCol = 0 To intCols - 1
                    objCell = New CellInfo(Me)
                    objCell.Row = intRow
                    objCell.Col = intCol
                    ' UseCellKeisen must already be True when Initialize runs for new cells to get
                    ' a normal-weight frame; cells created while it is False keep CellInfo's own
                    ' frame settings.
                    If UseCellKeisen Then
                        objCell.Keisen = True
                        objCell.KeisenType = New TsutiKeisenType(mdlDefine.EnumLineWeight.Normal)
                    End If
                    Me.Add(objCell)
                Next
            Next

            ' The counts are stored after the cells exist; Rows, Cols, Item, IsVisible and
            ' DrawTable all use these fields rather than the list's Count.
            _Rows = intRows
            _Cols = intCols
            For intRow = 0 To _Rows - 1
                ' Each row starts with height -1, type 固定幅, a new ResizeInfo, adjusting enabled,
                ' empty edit-form and visibility-control strings, and visible.
                Me.RowHeight.Add(-1)
                Me.RowType.Add(EnumColType.固定幅)
                Me.RowResize.Add(New ResizeInfo)
                Me.RowAdjust.Add(True)
                Me.RowEditForm.Add(String.Empty)
                Me.RowVisibleProperty.Add(String.Empty)
                Me._RowVisible.Add(True)
            Next
            For intCol = 0 To _Cols - 1
                ' Each column starts with width -1, type 固定幅, user data 0, a new ResizeInfo,
                ' adjusting enabled, empty strings, priority 0, no added pixels, and visible.
                Me.ColWidth.Add(-1)
                Me.ColType.Add(EnumColType.固定幅)
                Me.ColUserData.Add(0)
                Me.ColResize.Add(New ResizeInfo)
                Me.ColAdjust.Add(True)
                Me.ColEditForm.Add(String.Empty)
                Me.ColVisibleProperty.Add(String.Empty)
                Me.ColPriority.Add(0)
                Me.ColAddition.Add(0)
                Me._ColVisible.Add(True)
            Next

            ' Resetting Calculated means that RowVisible and ColVisible changes do not call
            ' CalculateCellSize until Calculated is set True again.
            Calculated = False
        End Sub

        ''' <summary>
        ''' 指定した行列番号のセルにアクセスする
        ''' </summary>
        ''' <param name="intRow">行番号</param>
        ''' <param name="intCol">列番号</param>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        ReadOnly Property Item(intRow As Integer, intCol As Integer) As CellInfo
            Get
                ' Example: with 4 columns, row 2 column 1 maps to list index 2 * 4 + 1 = 9; intCol
                ' is not checked against _Cols, so a column index of _Cols or more lands on a cell
                ' of a later row.
                Return (MyBase.Item(intRow * _Cols + intCol))
            End Get
        End Property

        ''' <summary>
        ''' すべての行、列が非表示かを返す
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function IsVisible() As Boolean
            ' Returns True only when at least one row and at least one column are visible; with
            ' zero rows or zero columns a loop never runs and the result is False.
            Dim blnRowVisible As Boolean = False
            Dim blnColVisible As Boolean = False

            Dim intRow As Integer
            Dim intCol As Integer
            For intRow = 0 To _Rows - 1
                ' Me(intRow) goes through the default RowVisible property, not through the list of
                ' cells.
                If Me(intRow) = True Then
                    blnRowVisible = True
                    Exit For
                End If
            Next
            For intCol = 0 To _Cols - 1
                If Me.ColVisible(intCol) = True Then
                    blnColVisible = True
                    Exit For
                End If
            Next

            Return blnRowVisible And blnColVisible

        End Function

        ''' <summary>
        ''' （印刷用）個票に含まれるすべてのセルを描画する
        ''' </summary>
        ''' <param name="g">出力先</param>
        ''' <param name="prmOrigin">出力位置</param>
        ''' <param name="intRatio">出力倍率</param>
        ''' <param name="prmKeisen">行の区切り線が存在する場合Trueとする</param>
        ''' <param name="prmKeisenType">セル枠の枠種別</param>
        ''' <param name="blnFrameOnly">枠、均等割り付けの補正のみ表示する場合True</param>
        ''' <remarks></remarks>
        Public Sub DrawTable(g As Graphics, prmOrigin As Point, intRatio As Integer, prmKeisen As Boolean, prmKeisenType As TsutiKeisenType, blnFrameOnly As Boolean)
            ' When every row or every column is hidden, nothing is drawn and no CellRect is
            ' updated.
            If Not IsVisible() Then Return
            Dim intRow As Integer
            Dim intCol As Integer
            Dim objCell As CellInfo
            Dim X As Integer = 0
            ' Y starts at the origin and grows by scaled row heights down the table, while X is
            ' reset to the origin at the start of each row.
            Dim Y As Integer = prmOrigin.Y

            ' 文字リストに従ってすべてのセルの文字を描画する
            For intRow = 0 To _Rows - 1  ' 各行に対して
                X = prmOrigin.X
                For intCol = 0 To _Cols - 1  ' 各列に対して
                    ' A hidden cell in a visible column draws nothing but still advances X by that
                    ' column's width, so the cells to its right keep the same positions as in
                    ' other rows.
                    If CellIsVisible(intRow, intCol) = False Then
                        ' 表示なしの場合
                        If ColVisible(intCol) = True Then
                            X += Me.DrawWidth(intCol) * intRatio
                        End If
                    Else
                        objCell = Me.Item(intRow, intCol)
                        ' CellRect is set for each visible cell, merged or not, before any
                        ' drawing, so it reflects this call's origin and ratio.
                        objCell.CellRect = New Rectangle(New Point(X, Y), CellSize(intRow, intCol, intRatio))
                        ' Merged cells and cells with zero width or height get neither text nor
                        ' frame, but they still advance X below.
                        If objCell.Merged = False AndAlso _
                            (objCell.CellRect.Width > 0) AndAlso (objCell.CellRect.Height > 0) Then

                            ' 罫線と文字を描画する
                            If blnFrameOnly = False Then
                                ' 文字を描画する（文字があれば）
                                Dim intFontSize As Integer
                                ' The text area is computed once and shared by the main text and
                                ' the sub-cell text, so both are drawn into the same rectangle.
                                Dim prcText As Rectangle = GetCellTextArea(g, objCell, intRatio)
                                ' Text is drawn when the cell has text or bound value info, and
                                ' only if FontSize is positive; the font size is scaled by
                                ' intRatio, so size 10 at ratio 3 is created as 30.
                                If (String.IsNullOrEmpty(objCell.Text) = False OrElse objCell.ValueInfo IsNot Nothing) Then
                                    If (objCell.FontSize > 0) Then
                                        Dim fntNormal As Font
                                        If objCell.ValueInfo IsNot Nothing AndAlso
                                            objCell.ValueInfo.Name = "総合的な学習の時間" AndAlso
                                            objCell.ValueInfo.Field = "評価" Then
                                            intFontSize = 0
                                        End If
                                        fntNormal = CreateFont(objCell.FontName, objCell.FontSize * intRatio, objCell.Bold, _
                                                               objCell.Italic, objCell.UnderLine, objCell.Vertical)
                                        ' The font is disposed in Finally, so it is released even
                                        ' when DrawText throws.
                                        Try
                                            Dim blnLabelIsBinh As Boolean = False

                                            ' blnLabelIsBinh becomes True only when Name is 学習のようす
                                            ' or 学校生活のようす with Field 評価, or Name is 予備項目 with
                                            ' RenNo from 1 to 10; AndAlso binds tighter than
                                            ' OrElse, so each pair is tested as a unit.
                                            If objCell.ValueInfo IsNot Nothing Then
                                                If objCell.ValueInfo.Name = "学習のようす" AndAlso objCell.ValueInfo.Field = "評価" OrElse _
                                                   objCell.ValueInfo.Name = "学校生活のようす" AndAlso objCell.ValueInfo.Field = "評価" OrElse _
                                                   objCell.ValueInfo.Name = "予備項目" AndAlso (objCell.ValueInfo.RenNo >= 1 AndAlso objCell.ValueInfo.RenNo <= 10) Then
                                                    blnLabelIsBinh = True
                                                End If
                                            End If
                                            ' Wrap, EntityPage.Nen and BasicEntity come from the
                                            ' parent entity, so Entity must be set for this call.
                                            Entity.DrawText(g, fntNormal, objCell.Text, intRatio, Entity.Wrap, prcText, objCell.Alignment,
                                                            objCell.HKintoWarituke, objCell.VKintoWarituke, Entity.EntityPage.Nen,
                                                            Entity.BasicEntity, blnLabelIsBinh, objCell.ValueInfo, objCell)
                                        Finally
                                            If (fntNormal IsNot Nothing) Then
                                                fntNormal.Dispose()
                                            End If
                                        End Try
                                    End If
                                End If
                                ' Sub-cell text uses its own scaled font with bold, italic and
                                ' underline off, is drawn into the parent's text area, and always
                                ' passes True as the label flag.
                                If objCell.SubCell IsNot Nothing Then
                                    If (String.IsNullOrEmpty(objCell.SubCell.Text) = False OrElse objCell.SubCell.ValueInfo IsNot Nothing) Then
                                        If (objCell.SubCell.FontSize > 0) Then
                                            Dim fntSubCell As Font = CreateFont(objCell.SubCell.FontName, objCell.SubCell.FontSize * intRatio,
                                                                                    False, False, False, objCell.SubCell.Vertical)
                                            Try
                                                Entity.DrawText(g, fntSubCell, objCell.SubCell.Text, intRatio, Entity.Wrap, prcText,
                                                                    objCell.SubCell.Alignment,
                                                                    objCell.SubCell.HKintoWarituke, objCell.SubCell.VKintoWarituke,
                                                                    Entity.EntityPage.Nen,
                                                                    Entity.BasicEntity, True,
                                                                    objCell.SubCell.ValueInfo, objCell.SubCell)
                                            Finally
                                                If fntSubCell IsNot Nothing Then
                                                    fntSubCell.Dispose()
                                                End If
                                            End Try
                                        End If
                                    End If
                                End If
                            End If

                            ' セル枠を描画する
                            If UseCellKeisen Then
                                ' With UseCellKeisen each cell's frame style comes from
                                ' GetKeisenType for its position; otherwise the caller's
                                ' prmKeisenType is used for every cell. Frame-only mode draws
                                ' frames even when the cell or caller flag is off.
                                If objCell.Keisen OrElse blnFrameOnly Then
                                    Dim prmKeisenTypeTmp As TsutiKeisenType = GetKeisenType(intRow, intCol)
                                    If blnFrameOnly Then
                                        ' In frame-only mode the colors come from the cell's
                                        ' GetKeisenColor with BasicEntity and go to the Draw
                                        ' overload that takes a color array.
                                        Dim drcColor() As Color = objCell.GetKeisenColor(Entity.BasicEntity)
                                        prmKeisenTypeTmp.Draw(g, drcColor, objCell.CellRect, False, False)
                                    Else
                                        prmKeisenTypeTmp.Draw(g, objCell.CellRect, False, False)
                                    End If
                                End If
                            Else
                                If prmKeisen OrElse blnFrameOnly Then
                                    If blnFrameOnly Then
                                        Dim drcColor() As Color = objCell.GetKeisenColor(Entity.BasicEntity)
                                        prmKeisenType.Draw(g, drcColor, objCell.CellRect, False, False)
                                    Else
                                        prmKeisenType.Draw(g, objCell.CellRect, False, False)
                                    End If
                                End If
                            End If

                        End If
                        ' A visible cell moves X by its column width times intRatio when its
                        ' column is visible; for example, width 50 at ratio 2 moves X by 100.
                        If ColVisible(intCol) Then
                            X += Me.DrawWidth(intCol) * intRatio
                        End If
                    End If

                Next
                ' Y advances only for visible rows, so a hidden row takes no vertical space and
                ' the next row is drawn at the same Y.
                If Me(intRow) Then
                    Y += Me.DrawHeight(intRow) * intRatio
                End If
            Next

        End Sub

    End Class
End Class
