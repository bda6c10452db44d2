' Holds the data for one cell of a grid and the helper types used to draw and resize it. A
' CellInfo keeps formatting flags, a drawing rectangle, a border kind for each side and its row
' and column span. Changing a span rewrites the Merged flag on the cells it covers in the shared
' cells collection passed to the constructor. GetKeisenColor turns the four border kinds into pen
' colours, and GetMousePosition hit-tests a point against the cell's edges and interior, returning
' a MousePosition. ResizeInfo, the shape-kind enum and the HanyoTableInfo base class of
' overridable table defaults support the same table drawing.
Partial Public Class Entity
    Partial Public Class CellInfo
        ''' <summary>
        ''' Border kind for one side of a cell, read by GetKeisenColor to pick a colour and by
        ''' GetMousePosition to decide whether that edge can be grabbed for resizing.
        ''' </summary>
        Public Enum 枠線種別
            外周
            リサイズ可能
            リサイズ不可
        End Enum

        Private _Bold As Boolean = False
        Private _Italic As Boolean = False
        Private _UnderLine As Boolean = False
        Private _Keisen As Boolean = False
        Private _KeisenType As TsutiKeisenType = Nothing
        Private _ValueInfo As TsutiValueInfo = Nothing
        Private _CellRect As Rectangle
        ''' <summary>
        ''' All four sides start as non-resizable, so a new cell draws black borders and exposes no
        ''' resize edges until a side is changed.
        ''' </summary>
        Private _AllowResizeTop As 枠線種別 = 枠線種別.リサイズ不可
        Private _AllowResizeRight As 枠線種別 = 枠線種別.リサイズ不可
        Private _AllowResizeBottom As 枠線種別 = 枠線種別.リサイズ不可
        Private _AllowResizeLeft As 枠線種別 = 枠線種別.リサイズ不可
        Private _Overrapped As Boolean = False
        ''' <summary>
        ''' Both values start at -1 and are only stored and returned here.
        ''' </summary>
        Private _HKintoWarituke As Integer = -1
        Private _VKintoWarituke As Integer = -1
        ''' <summary>
        ''' A span of 1 in both directions means a single unmerged cell, and only then do the span
        ''' setters leave neighbouring cells untouched.
        ''' </summary>
        Private _RowSpan As Integer = 1
        Private _ColSpan As Integer = 1
        Private _Merged As Boolean = False
        Private _Hosei As Boolean = True
        Private _UsePadding As Boolean = False
        ''' <summary>
        ''' Padding is a structure, so Nothing here gives all-zero margins rather than a null
        ''' reference.
        ''' </summary>
        Private _Padding As System.Windows.Forms.Padding = Nothing

        '太字
        Public Property Bold As Boolean
            Get
                Return _Bold
            End Get
            Set(value As Boolean)
                _Bold = value
            End Set
        End Property
        'イタリック
        Public Property Italic As Boolean
            Get
                Return _Italic
            End Get
            Set(value As Boolean)
                _Italic = value
            End Set
        End Property
        'アンダーライン
        Public Property UnderLine As Boolean
            Get
                Return _UnderLine
            End Get
            Set(value As Boolean)
                _UnderLine = value
            End Set
        End Property
        '罫線
        Public Property Keisen As Boolean
            Get
                Return _Keisen
            End Get
            Set(value As Boolean)
                _Keisen = value
            End Set
        End Property
        Public Property KeisenType As TsutiKeisenType
            Get
                Return _KeisenType
            End Get
            Set(value As TsutiKeisenType)
                _KeisenType = value
            End Set
        End Property

        Public Property ValueInfo As TsutiValueInfo
            Get
                Return _ValueInfo
            End Get
            Set(value As TsutiValueInfo)
                _ValueInfo = value
            End Set
        End Property

        Public Property CellRect As Rectangle
            Get
                Return _CellRect
            End Get
            Set(value As Rectangle)
                _CellRect = value
            End Set
        End Property

        Public Property AllowResizeTop As 枠線種別
            Get
                Return _AllowResizeTop
            End Get
            Set(value As 枠線種別)
                _AllowResizeTop = value
            End Set
        End Property
        Public Property AllowResizeRight As 枠線種別
            Get
                Return _AllowResizeRight
            End Get
            Set(value As 枠線種別)
                _AllowResizeRight = value
            End Set
        End Property
        Public Property AllowResizeBottom As 枠線種別
            Get
                Return _AllowResizeBottom
            End Get
            Set(value As 枠線種別)
                _AllowResizeBottom = value
            End Set
        End Property
        Public Property AllowResizeLeft As 枠線種別
            Get
                Return _AllowResizeLeft
            End Get
            Set(value As 枠線種別)
                _AllowResizeLeft = value
            End Set
        End Property

        Public Property Overrapped As Boolean
            Get
                Return _Overrapped
            End Get
            Set(value As Boolean)
                _Overrapped = value
            End Set
        End Property

        Public Property HKintoWarituke As Integer
            Get
                Return _HKintoWarituke
            End Get
            Set(value As Integer)
                _HKintoWarituke = value
            End Set
        End Property
        Public Property VKintoWarituke As Integer
            Get
                Return _VKintoWarituke
            End Get
            Set(value As Integer)
                _VKintoWarituke = value
            End Set
        End Property



        ''' <summary>
        ''' Changing the row span first clears Merged on every cell the old span covered, then marks
        ''' the cells of the new span, so a cell freed by a shrinking span is no longer flagged.
        ''' </summary>
        Public Property RowSpan As Integer
            Get
                Return _RowSpan
            End Get
            Set(value As Integer)
                ' The clear step runs only when the old span covers more than one cell, and it
                ' also sets the anchor cell's own Merged to False.
                If _RowSpan <> 1 OrElse _ColSpan <> 1 Then
                    For intRow As Integer = Me.Row To Me.Row + _RowSpan - 1
                        For intCol As Integer = Me.Col To Me.Col + _ColSpan - 1
                            ' Cells beyond the collection's Rows or Cols are skipped, so a span
                            ' that runs past the grid edge never indexes outside it.
                            If intRow < _Cells.Rows AndAlso intCol < _Cells.Cols Then
                                _Cells.Item(intRow, intCol).Merged = False
                            End If
                        Next
                    Next
                End If
                _RowSpan = value
                ' For example, with the anchor at Row 2, Col 3, ColSpan 2 and the row span set to
                ' 2, cells (2,4), (3,3) and (3,4) become Merged. A value of 0 or less makes this
                ' loop run no iterations.
                If _RowSpan <> 1 OrElse _ColSpan <> 1 Then
                    For intRow As Integer = Me.Row To Me.Row + _RowSpan - 1
                        For intCol As Integer = Me.Col To Me.Col + _ColSpan - 1
                            If intRow < _Cells.Rows AndAlso intCol < _Cells.Cols Then
                                ' The anchor cell is excluded so that only the covered cells are
                                ' flagged, while the anchor keeps the content and the span values.
                                If intRow <> Me.Row OrElse intCol <> Me.Col Then
                                    _Cells.Item(intRow, intCol).Merged = True
                                End If
                            End If
                        Next
                    Next
                End If
            End Set
        End Property

        ''' <summary>
        ''' Mirrors RowSpan for columns. For example, with the anchor at Row 0, Col 1, RowSpan 1 and
        ''' ColSpan changed from 3 to 2, cells (0,1) through (0,3) are cleared and then only (0,2)
        ''' is marked.
        ''' </summary>
        Public Property ColSpan As Integer
            Get
                Return _ColSpan
            End Get
            Set(value As Integer)
                If _RowSpan <> 1 OrElse _ColSpan <> 1 Then
                    For intRow As Integer = Me.Row To Me.Row + _RowSpan - 1
                        For intCol As Integer = Me.Col To Me.Col + _ColSpan - 1
                            If intRow < _Cells.Rows AndAlso intCol < _Cells.Cols Then
                                _Cells.Item(intRow, intCol).Merged = False
                            End If
                        Next
                    Next
                End If
                _ColSpan = value
                If _RowSpan <> 1 OrElse _ColSpan <> 1 Then
                    For intRow As Integer = Me.Row To Me.Row + _RowSpan - 1
                        For intCol As Integer = Me.Col To Me.Col + _ColSpan - 1
                            If intRow < _Cells.Rows AndAlso intCol < _Cells.Cols Then
                                If intRow <> Me.Row OrElse intCol <> Me.Col Then
                                    _Cells.Item(intRow, intCol).Merged = True
                                End If
                            End If
                        Next
                    Next
                End If
            End Set
        End Property
        'セル結合中
        Public Property Merged As Boolean
            Get
                Return _Merged
            End Get
            Set(value As Boolean)
                ' The RowSpan and ColSpan setters of an anchor cell write this flag on the cells
                ' it covers, so a covered cell does not set it on itself.
                _Merged = value
            End Set
        End Property

        Public Property Hosei As Boolean
            Get
                Return _Hosei
            End Get
            Set(value As Boolean)
                _Hosei = value
            End Set
        End Property


        '余白使用
        Public Property UsePadding As Boolean
            Get
                Return _UsePadding
            End Get
            Set(value As Boolean)
                _UsePadding = value
            End Set
        End Property
        '余白
        Public Property Padding As System.Windows.Forms.Padding
            Get
                Return _Padding
            End Get
            Set(value As System.Windows.Forms.Padding)
                _Padding = value
            End Set
        End Property


        ''' <summary>
        ''' The cells collection is kept so that the span setters can reach the neighbouring cells.
        ''' The font name is taken from G_System only when that object exists, and otherwise stays
        ''' unchanged.
        ''' </summary>
        Public Sub New(prmCells As Entity.EntityCells)
            If G_System IsNot Nothing Then FontName = G_System.SYSTEM.FontName
            _Cells = prmCells
        End Sub
        ''' <summary>
        ''' Sets font size, text, alignment and vertical writing in one call, with vertical writing
        ''' off unless requested.
        ''' </summary>
        Public Sub SetCellInfo(prmFontSize As Single, prmText As String, prmAlignment As ContentAlignment, Optional prmVertical As Boolean = False)
            FontSize = prmFontSize
            Text = prmText
            Alignment = prmAlignment
            Vertical = prmVertical
        End Sub
        ''' <summary>
        ''' Returns four colours for the cell's borders. An outer-border side is red when blnBasic
        ''' is True and blue otherwise, a resizable side is magenta and a non-resizable side is
        ''' black.
        ''' </summary>
        Public Function GetKeisenColor(blnBasic As Boolean) As Color()
            ' Array index order is 0 top, 1 right, 2 bottom, 3 left, matching the Select Case
            ' blocks below. Every slot starts black, so a side whose value matches no case still
            ' draws black.
            Dim result(3) As Color
            result(0) = Color.Black
            result(1) = Color.Black
            result(2) = Color.Black
            result(3) = Color.Black
            Select Case AllowResizeTop
                Case 枠線種別.外周
                    If blnBasic Then
                        result(0) = Color.Red
                    Else
                        result(0) = Color.Blue
                    End If
                Case 枠線種別.リサイズ可能
                    result(0) = Color.Magenta
                Case 枠線種別.リサイズ不可
                    result(0) = Color.Black
            End Select
            Select Case AllowResizeRight
                Case 枠線種別.外周
                    If blnBasic Then
                        result(1) = Color.Red
                    Else
                        result(1) = Color.Blue
                    End If
                Case 枠線種別.リサイズ可能
                    result(1) = Color.Magenta
                Case 枠線種別.リサイズ不可
                    result(1) = Color.Black
            End Select
            Select Case AllowResizeBottom
                Case 枠線種別.外周
                    If blnBasic Then
                        result(2) = Color.Red
                    Else
                        result(2) = Color.Blue
                    End If
                Case 枠線種別.リサイズ可能
                    result(2) = Color.Magenta
                Case 枠線種別.リサイズ不可
                    result(2) = Color.Black
            End Select
            Select Case AllowResizeLeft
                Case 枠線種別.外周
                    If blnBasic Then
                        result(3) = Color.Red
                    Else
                        result(3) = Color.Blue
                    End If
                Case 枠線種別.リサイズ可能
                    result(3) = Color.Magenta
                Case 枠線種別.リサイズ不可
                    result(3) = Color.Black
            End Select
            Return result
        End Function
        ''' <summary>
        ''' Tests the edges in the order top, right, bottom, left and returns the first match, so
        ''' near a corner of a cell with resizable top and right edges the top edge wins. A point
        ''' that is on no resizable edge and outside the rectangle gives Nothing.
        ''' </summary>
        Public Function GetMousePosition(p As Point, intH As Integer, intW As Integer) As MousePosition
            ' Horizontal edges are only offered when intH is positive and vertical edges only when
            ' intW is positive. This lets a caller switch off row or column resizing.
            If Me.AllowResizeTop = 枠線種別.リサイズ可能 AndAlso intH > 0 Then
                ' A point counts as on an edge when it lies within 4 pixels of it and within the
                ' edge's length, so the hit zone is 9 pixels thick.
                If Math.Abs(Me.CellRect.Top - p.Y) <= 4 _
                    AndAlso p.X >= Me.CellRect.Left AndAlso p.X <= Me.CellRect.Right Then
                    Return New MousePosition(MousePosition.マウス位置.セル上辺, Me.Row, Me.Col)
                End If
            End If
            If Me.AllowResizeRight = 枠線種別.リサイズ可能 AndAlso intW > 0 Then
                If Math.Abs(Me.CellRect.Right - p.X) <= 4 _
                    AndAlso p.Y >= Me.CellRect.Top AndAlso p.Y <= Me.CellRect.Bottom Then
                    ' The right edge reports the last column the span covers. For example, a cell
                    ' at Col 2 with ColSpan 3 reports column 4, so resizing acts on the column
                    ' that edge actually bounds.
                    Return New MousePosition(MousePosition.マウス位置.セル右辺, Me.Row, Me.Col + Me.ColSpan - 1)
                End If
            End If
            If Me.AllowResizeBottom = 枠線種別.リサイズ可能 AndAlso intH > 0 Then
                If Math.Abs(Me.CellRect.Bottom - p.Y) <= 4 _
                    AndAlso p.X >= Me.CellRect.Left AndAlso p.X <= Me.CellRect.Right Then
                    ' The bottom edge likewise reports the last spanned row, which is Row +
                    ' RowSpan - 1.
                    Return New MousePosition(MousePosition.マウス位置.セル下辺, Me.Row + Me.RowSpan - 1, Me.Col)
                End If
            End If
            If Me.AllowResizeLeft = 枠線種別.リサイズ可能 AndAlso intW > 0 Then
                If Math.Abs(Me.CellRect.Left - p.X) <= 4 _
                    AndAlso p.Y >= Me.CellRect.Top AndAlso p.Y <= Me.CellRect.Bottom Then
                    Return New MousePosition(MousePosition.マウス位置.セル左辺, Me.Row, Me.Col)
                End If
            End If
            ' Rectangle.Contains treats Right and Bottom as exclusive, so a point exactly on a
            ' non-resizable right or bottom edge falls through to Nothing.
            If Me.CellRect.Contains(p) Then
                Return New MousePosition(MousePosition.マウス位置.内側, Me.Row, Me.Col)
            Else
                Return Nothing
            End If
        End Function
    End Class
    ''' <summary>
    ''' Result of a hit test: which part of a shape or cell a point lies on, together with the cell
    ''' indices involved.
    ''' </summary>
    Public Class MousePosition
        ''' <summary>
        ''' The four single-character members are aliases that share the values of the four セル edge
        ''' members, so code comparing against either name sees the same value.
        ''' </summary>
        Public Enum マウス位置
            上辺
            右辺
            下辺
            左辺
            セル上辺
            セル右辺
            セル下辺
            セル左辺
            左上
            右上
            右下
            左下
            内側
            外側
            上 = セル上辺
            右 = セル右辺
            下 = セル下辺
            左 = セル左辺
        End Enum
        ''' <summary>
        ''' Defaults to 外側 and is only overwritten by the constructors.
        ''' </summary>
        Public Property Position As マウス位置 = マウス位置.外側
        Public Property Row As Integer
        Public Property Col As Integer
        ''' <summary>
        ''' Neither constructor sets Delta, so it is 0 until a caller assigns it.
        ''' </summary>
        Public Property Delta As Integer
        ''' <summary>
        ''' Used when the position does not refer to a cell, so Row and Col are set to -1.
        ''' </summary>
        Public Sub New(prmPosition As マウス位置)
            Me.Position = prmPosition
            Me.Row = -1
            Me.Col = -1
        End Sub
        Public Sub New(prmPosition As マウス位置, prmRow As Integer, prmCol As Integer)
            Me.Position = prmPosition
            Me.Row = prmRow
            Me.Col = prmCol
        End Sub
    End Class
    ''' <summary>
    ''' Describes how one named property responds to a resize: a ratio and flags for which sides
    ''' take part and whether the change is delayed.
    ''' </summary>
    Public Class ResizeInfo
        Public Property PropertyName As String = String.Empty
        Public Property Ratio As Integer = 1
        Public Property Left As Boolean = False
        Public Property Top As Boolean = False
        Public Property Right As Boolean = False
        Public Property Bottom As Boolean = False
        Public Property Delay As Boolean = False
        ''' <summary>
        ''' Keeps the defaults, which are an empty name, ratio 1 and every flag False.
        ''' </summary>
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Enables all four sides and leaves Delay False.
        ''' </summary>
        Public Sub New(prmName As String, prmRatio As Integer)
            Me.PropertyName = prmName
            Me.Ratio = prmRatio
            Me.Left = True
            Me.Top = True
            Me.Right = True
            Me.Bottom = True
        End Sub
        ''' <summary>
        ''' Sets every field explicitly, including Delay, which no other constructor sets.
        ''' </summary>
        Public Sub New(prmName As String, prmRatio As Integer, prmLeft As Boolean, prmTop As Boolean, prmRight As Boolean, prmBottom As Boolean, prmDelay As Boolean)
            Me.PropertyName = prmName
            Me.Ratio = prmRatio
            Me.Left = prmLeft
            Me.Top = prmTop
            Me.Right = prmRight
            Me.Bottom = prmBottom
            Me.Delay = prmDelay
        End Sub
    End Class
    ''' <summary>
    ''' Several members are aliases that share values: 罫線 and 楕円 are 3, like 線, and 直線 is 4, like
    ''' 四角. 角丸四角 and 角丸オブジェクト are 7 and 丸オブジェクト is 5. ノーマル四角 is 8, right after Ｒ四角, so 斜線 is 9 and
    ''' 右傾斜線 is 10.
    ''' </summary>
    Public Enum 図形タイプ
        ラベル
        表
        イメージ
        線
        四角
        円
        リンク画像
        Ｒ四角
        罫線 = 線
        楕円 = 線
        直線 = 四角
        角丸四角 = Ｒ四角
        角丸オブジェクト = Ｒ四角
        丸オブジェクト = 円
        ノーマル四角 = 8
        斜線
        右傾斜線
    End Enum
    Public Delegate Sub EntityUpdatedEventHandler()
End Class

''' <summary>
''' Base class of overridable table settings that returns fixed defaults. A subclass overrides only
''' the members whose values differ, and each indexed getter ignores its index here.
''' </summary>
Public Class HanyoTableInfo
    Public Overridable Function GetTitle() As String
        Return String.Empty
    End Function
    Public Overridable Function GetTitleFontSize() As Single
        Return 0
    End Function
    Public Overridable Function GetTitleHyoji() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' The default ガキ settings are font size 9, height 12 and width 16, with display off.
    ''' </summary>
    Public Overridable Function GetGakiFontSize() As Single
        Return 9
    End Function
    Public Overridable Function GetGakiHeight() As Integer
        Return 12
    End Function
    Public Overridable Function GetGakiWidth() As Integer
        Return 16
    End Function
    Public Overridable Function GetGakiHyoji() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' By default there is a single 項目 with empty text and font size 10 for both text and value,
    ''' centred in both directions.
    ''' </summary>
    Public Overridable Function GetKomokuSu() As Integer
        Return 1
    End Function
    Public Overridable Function GetKomokuText(intIndex As Integer) As String
        Return String.Empty
    End Function
    Public Overridable Function GetKomokuTextFontSize(intIndex As Integer) As Single
        Return 10
    End Function
    Public Overridable Function GetKomokuValueFontSize(intIndex As Integer) As Single
        Return 10
    End Function
    Public Overridable Function GetKomokuTextAlignment(intIndex As Integer) As ContentAlignment
        Return ContentAlignment.MiddleCenter
    End Function
    Public Overridable Function GetKomokuValueAlignment(intIndex As Integer) As ContentAlignment
        Return ContentAlignment.MiddleCenter
    End Function
    ''' <summary>
    ''' Returns Nothing for every combination of arguments unless overridden.
    ''' </summary>
    Public Overridable Function GetKomokuValueInfo(intGaki As Integer, intIndex As Integer) As TsutiValueInfo
        Return Nothing
    End Function
    Public Overridable Function GetKomokuHyoji() As Boolean
        Return True
    End Function
    ''' <summary>
    ''' This overload takes an index, and both overloads return True by default.
    ''' </summary>
    Public Overridable Function GetKomokuHyoji(intIndex As Integer) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Size getters default to -1 and the resize-info getters to Nothing, so any specific height,
    ''' width or resize behaviour has to come from an override.
    ''' </summary>
    Public Overridable Function GetKomokuHeight(intIndex As Integer) As Integer
        Return -1
    End Function
    Public Overridable Function GetKomokuHeight()
        Return -1
    End Function
    Public Overridable Function GetKomokuWidth(intIndex As Integer) As Integer
        Return -1
    End Function
    Public Overridable Function GetKomokuTextWidth() As Integer
        Return -1
    End Function
    Public Overridable Function GetKomokuRowResizeInfo() As Entity.ResizeInfo
        Return Nothing
    End Function
    Public Overridable Function GetKomokuColResizeInfo() As Entity.ResizeInfo
        Return Nothing
    End Function
    Public Overridable Function GetKomokuValueWidth() As Integer
        Return -1
    End Function
End Class
