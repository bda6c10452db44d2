' Holds the position, size, text style and kind of one drawable shape on a page, and paints it
' onto a Graphics surface. Draw rejects hidden, empty or off-paper shapes, then hands off to a
' per-kind drawing method. Some setters update other state: setting Name fills SubName,
' BasicEntity sets Padding and Wrap, and Size makes a table recompute its cells. WriteXML saves
' only the name, halved geometry and transparency. CreateFont turns the stored point size into a
' pixel-sized Font.
Imports System.Xml

Partial Public Class Entity

    ''' <summary>
    ''' Raised only through RaiseUpdatedEvent, so code outside the class can signal a change.
    ''' </summary>
    Public Event EntityUpdated As EntityUpdatedEventHandler


    Private Const SPOTSIZE1 As Integer = 4
    Private Const SPOTSIZE2 As Integer = 8
    Private Const C_GridCellRw As Integer = 2         'スポットのリスト上の行インデックス
    Private Const C_GridCellCl As Integer = 1         'スポットのリスト上の列インデックス


    Public Property EntityPage As EntityPage = Nothing
    Public Property OrderNo As Integer

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
            ' Keeps the second underscore-separated part, so "A_B_C" gives SubName "B". A value
            ' with no underscore throws IndexOutOfRangeException before SubName changes, although
            ' _Name is already set.
            SubName = Me._Name.Split("_"c)(1)
        End Set
    End Property
    Private _Name As String = String.Empty

    Public Property SubName As String = String.Empty
    Public Property EditForm As String = String.Empty
    Public Property VisibleProperty As String = String.Empty

    Public Property BasicEntity As Boolean
        Get
            Return _BasicEntity
        End Get
        Set(ByVal value As Boolean)
            _BasicEntity = value
            ' Only the non-basic branch changes Wrap. Setting this back to True restores the
            ' 2-pixel padding but leaves Wrap as True.
            If Me._BasicEntity Then
                Me.Padding = New Padding(2, 2, 2, 2)
            Else
                Me.Padding = New Padding(4, 4, 4, 4)
                Me.Wrap = True
            End If
        End Set
    End Property
    Private _BasicEntity As Boolean = True

    Public Property EntityType As 図形タイプ = 図形タイプ.ラベル


    Public Property Location As Point

    Public Property Size As Size
        Get
            Return _Size
        End Get
        Set(ByVal value As Size)
            _Size = value
            ' Recalculation happens only if EntityType is already the table kind. The type must
            ' therefore be set before Size, or the cell sizes stay stale.
            If Me.EntityType = 図形タイプ.表 Then
                Me.Cells.Calculated = False
                Me.Cells.CalculateCellSize(Me._Size)
            End If
        End Set
    End Property
    Public _Size As Size

    Public Property OriginalPage As Integer = 0
    Public Property DrawGaki As Integer = -1

    Public Property Text As String = String.Empty
    Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
    Public Property FontName As String
    Public Property FontSize As Single

    Public Property Bold As Boolean = False
    Public Property Italic As Boolean = False
    Public Property UnderLine As Boolean = False

    Public Property Vertical As Boolean = False

    Public Property Keisen As Boolean = False

    Public Property KeisenType As TsutiKeisenType
    Public Property LineWeight As mdlDefine.EnumLineWeight
    Public Property Wrap As Boolean = False
    Public Property ImageFile As String = String.Empty
    Public Property ZoomImage As Boolean = False
    Public Property ImageRect As Rectangle = Rectangle.Empty

    Public Property Cells As New EntityCells(Me)

    Public Property Visible As Boolean = True

    Public Property DataObject As Object = Nothing

    Public Property Transparent As Boolean = True
    Public Property ValueInfo As TsutiValueInfo = Nothing

    Public Property Overrapped As Boolean = False

    Public Property Padding As Padding = New Padding(2, 2, 2, 2)

    Public Property ResizeMethod As String = String.Empty

    Public Property HKintoWarituke As Integer = -1
    Public Property VKintoWarituke As Integer = -1

    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As XmlElement)
        XML.WriteProperty(prmParent, "Name", Me.Name, -1)
        ' Stored coordinates are halved, and CInt rounds halves to even. A Location.X of 101 gives
        ' 50.5, which is written as 50, and 103 gives 51.5, written as 52.
        XML.WriteProperty(prmParent, "Left", CInt(Me.Location.X / 2), -1)
        XML.WriteProperty(prmParent, "Top", CInt(Me.Location.Y / 2), -1)
        XML.WriteProperty(prmParent, "Width", CInt(Me.Size.Width / 2), -1)
        XML.WriteProperty(prmParent, "Height", CInt(Me.Size.Height / 2), -1)
        XML.WriteProperty(prmParent, "Transparent", Me.Transparent, -1)

    End Sub

    Public Sub RaiseUpdatedEvent()
        RaiseEvent EntityUpdated()
    End Sub

    ''' <summary>
    ''' Scales the stored geometry by intRatio and then shifts it by prmOffset. Location (10,20),
    ''' ratio 2 and offset (5,5) give (25,45). A width of 30 gives 61, because one pixel is added so
    ''' the right and bottom edges are included.
    ''' </summary>
    Public Function GetRectangle(ByVal prmOffset As Point, ByVal intRatio As Integer) As Rectangle
        Dim Location As Point = New Point(Me.Location.X * intRatio + prmOffset.X, Me.Location.Y * intRatio + prmOffset.Y)

        Dim RectSize As Size = New Size(Me.Size.Width * intRatio + 1, Me.Size.Height * intRatio + 1)

        Return New Rectangle(Location, RectSize)
    End Function


    ''' <summary>
    ''' Returns False when the shape was skipped and True otherwise, including for a kind that no
    ''' Case handles. Only labels and tables use intRatio. The other kinds draw at their unscaled
    ''' geometry plus the offset.
    ''' </summary>
    Public Function Draw(ByVal g As Graphics, ByVal prmOffset As Point, ByVal intRatio As Integer) As Boolean

        If Not Me.Visible Then
            Return False
        End If

        ' In the format-setting mode, an image shape with no file name is not drawn.
        If mdlGlobals.G_ExecuteType = EnumExecuteType.書式設定 Then
            If Me.EntityType = 図形タイプ.イメージ Then
                If String.IsNullOrEmpty(Me.ImageFile) Then
                    Return False
                End If
            End If
        End If

        If Me.Size.Width = 0 OrElse Me.Size.Height = 0 Then
            Return False
        End If

        ' The paper bound is twice the A4 size unless the system paper type is A3_1. A shape whose
        ' top-left corner lies beyond that bound is skipped, even if part of it would be visible.
        If Not mdlGlobals.G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then
            If Me.Location.X > mdlDefine.C_用紙サイズA4.Width * 2 OrElse Me.Location.Y > mdlDefine.C_用紙サイズA4.Height * 2 Then
                Return False
            End If
        Else
            If Me.Location.X > mdlDefine.C_用紙サイズA3.Width * 2 OrElse Me.Location.Y > mdlDefine.C_用紙サイズA3.Height * 2 Then
                Return False
            End If

        End If

        Select Case Me.EntityType
            Case 図形タイプ.ラベル
                DrawLabel(g, prmOffset, intRatio)

            Case 図形タイプ.表
                Me.DrawTable(g, prmOffset, intRatio)

            Case 図形タイプ.イメージ
                Me.DrawImage(g, prmOffset)

            Case 図形タイプ.罫線
                ' Lines are drawn directly from the offset location and unscaled size, not through
                ' GetRectangle.
                Me.KeisenType.Draw(g, New Rectangle(Me.Location.X + prmOffset.X, Me.Location.Y + prmOffset.Y, Me.Size.Width, Me.Size.Height), False, False)

            Case 図形タイプ.円
                Me.DrawCircle(g, prmOffset)

            Case 図形タイプ.四角
                Me.DrawRectangle(g, prmOffset)

            Case 図形タイプ.角丸四角
                Me.DrawRectangleR(g, prmOffset)

            Case 図形タイプ.リンク画像
                Me.DrawLinkImage(g, prmOffset)
        End Select

        Return True

    End Function

    Public Shared Function CreateFont(ByVal prmFontName As String, ByVal prmFontSize As Single, _
                                      ByVal prmBold As Boolean, ByVal prmItalic As Boolean, ByVal prmUnderLine As Boolean, ByVal prmVertical As Boolean) As Font

        Dim FontStyle As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular
        If prmBold Then
            FontStyle = FontStyle Or System.Drawing.FontStyle.Bold
        End If
        If prmItalic Then
            FontStyle = FontStyle Or System.Drawing.FontStyle.Italic
        End If
        If prmUnderLine Then
            FontStyle = FontStyle Or System.Drawing.FontStyle.Underline
        End If

        ' Multiplying by 4/3 converts points to pixels at 96 DPI, so a 12-point size becomes a
        ' 16-pixel font. prmVertical is passed as the vertical-font flag.
        Return New Font(prmFontName, CSng(prmFontSize * (4 / 3)), FontStyle, GraphicsUnit.Pixel, CType(1, Byte), prmVertical)
    End Function

End Class
