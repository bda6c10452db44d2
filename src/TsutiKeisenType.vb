' Records a line weight for each of a cell's four edges and its two diagonals. It offers tests,
' bulk setting, copying, drawing, XML writing and an Excel check on those weights. The two
' narrower Draw overloads only build a colour array and call the full Draw. The full Draw skips
' edges that are None or Color.Empty, takes each pen from Entity.CreatePen and draws within the
' rectangle. IsNone, IsFull and SetAll deal with the four edges only, while the copy constructor,
' WriteXML and ExcelNoSupport cover all six lines.
Partial Public Class TsutiKeisenType
    Public Property Left As mdlDefine.EnumLineWeight
    Public Property Right As mdlDefine.EnumLineWeight
    Public Property Top As mdlDefine.EnumLineWeight
    Public Property Bottom As mdlDefine.EnumLineWeight
    Public Property LeftBottomToRightTop As mdlDefine.EnumLineWeight
    Public Property LeftTopToRightBottom As mdlDefine.EnumLineWeight

    ''' <summary>
    ''' All six weights keep the enum's zero value.
    ''' </summary>
    Public Sub New()
        'Do Nothing
    End Sub

    ''' <summary>
    ''' Sets the four edges to prmWeight; the two diagonals keep the enum's zero value.
    ''' </summary>
    Public Sub New(prmWeight As mdlDefine.EnumLineWeight)
        Left = prmWeight
        Right = prmWeight
        Top = prmWeight
        Bottom = prmWeight
    End Sub

    ''' <summary>
    ''' Copies all six weights, diagonals included; prmKeisenType must not be Nothing.
    ''' </summary>
    Public Sub New(prmKeisenType As TsutiKeisenType)
        Me.Left = prmKeisenType.Left
        Me.Right = prmKeisenType.Right
        Me.Top = prmKeisenType.Top
        Me.Bottom = prmKeisenType.Bottom
        Me.LeftBottomToRightTop = prmKeisenType.LeftBottomToRightTop
        Me.LeftTopToRightBottom = prmKeisenType.LeftTopToRightBottom
    End Sub

    ''' <summary>
    ''' Parameters come in the order left, top, right, bottom, then the two diagonals. This differs
    ''' from the order in which the properties are declared, so positional calls need care.
    ''' </summary>
    Public Sub New(prmLeft As mdlDefine.EnumLineWeight, prmTop As mdlDefine.EnumLineWeight, prmRight As mdlDefine.EnumLineWeight,
                   prmBottom As mdlDefine.EnumLineWeight, prmLBRT As mdlDefine.EnumLineWeight, prmLTRB As mdlDefine.EnumLineWeight)
        Me.Left = prmLeft
        Me.Right = prmRight
        Me.Top = prmTop
        Me.Bottom = prmBottom
        Me.LeftBottomToRightTop = prmLBRT
        Me.LeftTopToRightBottom = prmLTRB
    End Sub

    '==========================================================================================
    '     全てのパラメータが空かチェック
    '==========================================================================================
    Public Function IsNone() As Boolean
        ' Diagonals are not checked, so a cell with only a diagonal line still counts as None.
        If Me.Left = mdlDefine.EnumLineWeight.None AndAlso
           Me.Right = mdlDefine.EnumLineWeight.None AndAlso
           Me.Top = mdlDefine.EnumLineWeight.None AndAlso
           Me.Bottom = mdlDefine.EnumLineWeight.None Then
            Return True
        End If
        Return False
    End Function

    '==========================================================================================
    '     全てのパラメータが設定されているかチェック
    '==========================================================================================
    Public Function IsFull() As Boolean
        ' Also ignores the diagonals: returns True as soon as all four edges carry any weight
        ' other than None.
        If Me.Left <> mdlDefine.EnumLineWeight.None AndAlso
           Me.Right <> mdlDefine.EnumLineWeight.None AndAlso
           Me.Top <> mdlDefine.EnumLineWeight.None AndAlso
           Me.Bottom <> mdlDefine.EnumLineWeight.None Then
            Return True
        End If
        Return False
    End Function

    '==========================================================================================
    '     設定
    '==========================================================================================
    Public Sub SetAll(prmWeight As mdlDefine.EnumLineWeight)
        ' Leaves LeftBottomToRightTop and LeftTopToRightBottom untouched.
        Left = prmWeight
        Right = prmWeight
        Top = prmWeight
        Bottom = prmWeight
    End Sub

    '==========================================================================================
    '       罫線描画
    '==========================================================================================
    Public Sub Draw(g As Graphics, prmRect As Rectangle, prmColorChange As Boolean, Optional blnHosei As Boolean = True)

        ' Every edge gets black. prmColorChange is passed on, so when it is True, a HairLine edge
        ' in the full Draw keeps the pen's own colour.
        Me.Draw(g, New Color() {Color.Black, Color.Black, Color.Black, Color.Black}, prmRect, prmColorChange, blnHosei)

    End Sub

    Public Sub Draw(g As Graphics, prmRect As Rectangle, prmColor As Color, Optional blnHosei As Boolean = True)

        ' Color.Empty marks an edge to skip; only edges whose weight is not None receive prmColor.
        Dim objColor As Color() = {Color.Empty, Color.Empty, Color.Empty, Color.Empty}

        If Me.Top <> mdlDefine.EnumLineWeight.None Then objColor(0) = prmColor
        If Me.Right <> mdlDefine.EnumLineWeight.None Then objColor(1) = prmColor
        If Me.Bottom <> mdlDefine.EnumLineWeight.None Then objColor(2) = prmColor
        If Me.Left <> mdlDefine.EnumLineWeight.None Then objColor(3) = prmColor

        ' prmColorChange is always False here, so every drawn edge takes prmColor.
        Me.Draw(g, objColor, prmRect, False, blnHosei)

    End Sub

    ''' <summary>
    ''' 色は上・右・下・左の順。Noneの辺とColor.Emptyの辺は描かない。blnHoseiなら右辺・下辺を1内側に描く
    ''' </summary>
    Public Sub Draw(g As Graphics, prmColor As Color(), prmRect As Rectangle, prmColorChange As Boolean, Optional blnHosei As Boolean = True)
        ' Rectangle.Right and Bottom lie one pixel past the area (X 10 with Width 20 gives Right
        ' 30), so with blnHosei the right and bottom lines are drawn at 29 to stay inside it.
        Dim intR As Integer = prmRect.Right - If(blnHosei, 1, 0)
        Dim intB As Integer = prmRect.Bottom - If(blnHosei, 1, 0)
        ' Segments are ordered top, right, bottom, left, bottom-left to top-right, then top-left
        ' to bottom-right. This matches objWeight index for index, and prmColor for the first
        ' four.
        Dim objLine()() As Integer = {New Integer() {prmRect.Left, prmRect.Top, intR, prmRect.Top}, New Integer() {intR, prmRect.Top, intR, intB}, _
                                      New Integer() {prmRect.Left, intB, intR, intB}, New Integer() {prmRect.Left, prmRect.Top, prmRect.Left, intB}, _
                                      New Integer() {prmRect.Left, intB, intR, prmRect.Top}, New Integer() {prmRect.Left, prmRect.Top, intR, intB}}
        Dim objWeight() As mdlDefine.EnumLineWeight = {Top, Right, Bottom, Left, LeftBottomToRightTop, LeftTopToRightBottom}
        For i As Integer = 0 To 5
            If objWeight(i) = mdlDefine.EnumLineWeight.None Then Continue For
            ' Colours are consulted only for the four edges, so prmColor needs at least four
            ' entries, and the diagonals are drawn whatever it holds.
            If i < 4 AndAlso prmColor(i) = Color.Empty Then Continue For
            ' The pen's style and colour come from Entity.CreatePen; Using disposes the pen after
            ' each line.
            Using objPen As Pen = Entity.CreatePen(objWeight(i), prmColorChange)
                ' Edges take their colour from prmColor, except a HairLine edge when
                ' prmColorChange is set; diagonals always keep the pen's colour.
                If i < 4 AndAlso Not (prmColorChange AndAlso objWeight(i) = mdlDefine.EnumLineWeight.HairLine) Then objPen.Color = prmColor(i)
                g.DrawLine(objPen, objLine(i)(0), objLine(i)(1), objLine(i)(2), objLine(i)(3))
            End Using
        Next
    End Sub

    '==========================================================================================
    '       XML書き込み処理
    '==========================================================================================
    Public Sub WriteXML(XML As TsutiXml, prmParent As Xml.XmlElement, strTag As String)
        ' Writes all six weights, keyed by property name, under one child element named strTag.
        Dim objENT As Xml.XmlElement = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(objENT, "Left", Me.Left, -1)
        XML.WriteProperty(objENT, "Right", Me.Right, -1)
        XML.WriteProperty(objENT, "Top", Me.Top, -1)
        XML.WriteProperty(objENT, "Bottom", Me.Bottom, -1)
        XML.WriteProperty(objENT, "LeftBottomToRightTop", Me.LeftBottomToRightTop, -1)
        XML.WriteProperty(objENT, "LeftTopToRightBottom", Me.LeftTopToRightBottom, -1)
    End Sub

    '==========================================================================================
    '     上記の罫線と逆の罫線のパターンを取得
    '==========================================================================================
    Public Shared Function Reverse(prmWeight As mdlDefine.EnumLineWeight) As mdlDefine.EnumLineWeight
        ' Swaps DoubleLine2 and DoubleLine3 and returns any other weight unchanged.
        Dim ResultType As mdlDefine.EnumLineWeight = prmWeight
        If prmWeight = mdlDefine.EnumLineWeight.DoubleLine2 Then
            ResultType = mdlDefine.EnumLineWeight.DoubleLine3
        ElseIf prmWeight = mdlDefine.EnumLineWeight.DoubleLine3 Then
            ResultType = mdlDefine.EnumLineWeight.DoubleLine2
        End If
        Return ResultType
    End Function

    '==========================================================================================
    '     Excelで対応していない罫線パターンがあるとTrueを返す
    '==========================================================================================
    Public Function ExcelNoSupport() As Boolean
        ' True when any of the six lines, diagonals included, is DoubleLine2 or DoubleLine3, the
        ' same pair that Reverse swaps.
        If (Top = mdlDefine.EnumLineWeight.DoubleLine2 OrElse Top = mdlDefine.EnumLineWeight.DoubleLine3) OrElse
           (Right = mdlDefine.EnumLineWeight.DoubleLine2 OrElse Right = mdlDefine.EnumLineWeight.DoubleLine3) OrElse
           (Bottom = mdlDefine.EnumLineWeight.DoubleLine2 OrElse Bottom = mdlDefine.EnumLineWeight.DoubleLine3) OrElse
           (Left = mdlDefine.EnumLineWeight.DoubleLine2 OrElse Left = mdlDefine.EnumLineWeight.DoubleLine3) OrElse
           (LeftBottomToRightTop = mdlDefine.EnumLineWeight.DoubleLine2 OrElse LeftBottomToRightTop = mdlDefine.EnumLineWeight.DoubleLine3) OrElse
           (LeftTopToRightBottom = mdlDefine.EnumLineWeight.DoubleLine2 OrElse LeftTopToRightBottom = mdlDefine.EnumLineWeight.DoubleLine3) Then
            Return True
        End If
        Return False
    End Function

End Class
