''' <summary>
''' 表の図形を行単位で組み立てて図形(Entity)に設定する。展開方向が縦なら行と列を入れ替える。
''' 高さ・幅の -1 は残りを等分する。
''' </summary>
Public Class TsutiGrid
    Public Class Cell
        Public Text As String
        Public FontSize As Single
        Public Info As TsutiValueInfo
        Public Align As ContentAlignment
        '行方向(入れ替え時は列方向)に結合するセル数
        Public Span As Integer = 1
        '均等割付(-1:しない)
        Public Kinto As Integer = -1
        Public Sub New(ByVal strText As String, ByVal sngFontSize As Single, Optional ByVal objInfo As TsutiValueInfo = Nothing, _
                       Optional ByVal enmAlign As ContentAlignment = ContentAlignment.MiddleCenter, Optional ByVal intSpan As Integer = 1)
            Text = If(strText, String.Empty) : FontSize = sngFontSize : Info = objInfo : Align = enmAlign : Span = intSpan
        End Sub
    End Class

    Private _Rows As New List(Of List(Of Cell))
    Public Property RowHeight As New List(Of Integer)
    Public Property ColWidth As New List(Of Integer)

    Public ReadOnly Property Count As Integer
        Get
            Return _Rows.Count
        End Get
    End Property

    Public Function AddRow(ByVal intHeight As Integer, ByVal ParamArray prmCells() As Cell) As List(Of Cell)
        _Rows.Add(New List(Of Cell)(prmCells))
        RowHeight.Add(intHeight)
        Return _Rows(_Rows.Count - 1)
    End Function

    ''' <summary>値のセル</summary>
    Public Shared Function Value(ByVal objInfo As TsutiValueInfo, ByVal sngFontSize As Single, Optional ByVal enmAlign As ContentAlignment = ContentAlignment.MiddleLeft) As Cell
        Return New Cell(String.Empty, sngFontSize, objInfo, enmAlign)
    End Function

    ''' <summary>objKeisenTypeは各セルの罫線(省略時は実線、Nothing以外で罫線なしはNone)</summary>
    Public Sub SetEntity(ByVal ENT As Entity, Optional ByVal blnTranspose As Boolean = False, Optional ByVal objKeisenType As TsutiKeisenType = Nothing)
        Dim intCols As Integer = 0
        For Each r As List(Of Cell) In _Rows
            intCols = Math.Max(intCols, r.Count - 1 + If(r.LastOrDefault()?.Span, 1))
        Next
        While ColWidth.Count < intCols
            ColWidth.Add(-1)
        End While
        ENT.EntityType = Entity.図形タイプ.表
        ENT.Cells.UseCellKeisen = True
        If blnTranspose Then ENT.Cells.Initialize(intCols, _Rows.Count) Else ENT.Cells.Initialize(_Rows.Count, intCols)
        If objKeisenType IsNot Nothing Then
            For Each objCell As Entity.CellInfo In ENT.Cells
                objCell.KeisenType = New TsutiKeisenType(objKeisenType)
            Next
        End If
        For r As Integer = 0 To _Rows.Count - 1
            If blnTranspose Then ENT.Cells.ColWidth(r) = RowHeight(r) Else ENT.Cells.RowHeight(r) = RowHeight(r)
            For c As Integer = 0 To _Rows(r).Count - 1
                Dim s As Cell = _Rows(r)(c)
                If s Is Nothing Then Continue For
                Dim objCell As Entity.CellInfo = If(blnTranspose, ENT.Cells.Item(c, r), ENT.Cells.Item(r, c))
                objCell.FontName = G_System.SYSTEM.FontName
                objCell.FontSize = s.FontSize
                objCell.Text = s.Text
                objCell.Alignment = s.Align
                objCell.ValueInfo = s.Info
                objCell.HKintoWarituke = s.Kinto
                If s.Span > 1 Then
                    If blnTranspose Then objCell.RowSpan = s.Span Else objCell.ColSpan = s.Span
                End If
            Next
        Next
        For c As Integer = 0 To intCols - 1
            If blnTranspose Then ENT.Cells.RowHeight(c) = ColWidth(c) Else ENT.Cells.ColWidth(c) = ColWidth(c)
        Next
        ENT.Cells.Calculated = False
    End Sub

    ''' <summary>学期数(３学期制:3、２学期制:2)</summary>
    Public Shared Function GakiCount() As Integer
        Return If(G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3, 3, 2)
    End Function

    ''' <summary>
    ''' 所見型の表。年間の帳票は学期ごとの行(学期名付き)、学期の帳票は表示中の学期の1行。
    ''' 列は項目ごと(見出し付き)。展開方向が縦なら行列を入れ替える。
    ''' </summary>
    Public Shared Sub SetSyoken(ByVal ENT As Entity, ByVal prmReport As EnumReport, ByVal strName As String, _
                                ByVal strTitle As String, ByVal sngTitleFontSize As Single, ByVal blnTitle As Boolean, _
                                ByVal blnMidashi As Boolean, ByVal blnGakki As Boolean, ByVal sngGakkiFontSize As Single, _
                                ByVal enmTenkai As EnumTateYoko, ByVal strFields() As String, ByVal strMidashi() As String, _
                                ByVal sngMidashiFontSize() As Single, ByVal sngTextFontSize() As Single)
        Dim grd As New TsutiGrid
        Dim intOffset As Integer = If(blnGakki, 1, 0)
        If blnTitle Then grd.AddRow(CInt(sngTitleFontSize * 3), New Cell(strTitle, sngTitleFontSize, Nothing, ContentAlignment.MiddleLeft, strFields.Length + intOffset))
        If blnMidashi Then
            Dim r As List(Of Cell) = grd.AddRow(CInt(sngMidashiFontSize.Max * 3))
            If blnGakki Then r.Add(New Cell(String.Empty, sngGakkiFontSize))
            For i As Integer = 0 To strFields.Length - 1
                r.Add(New Cell(strMidashi(i), sngMidashiFontSize(i)))
            Next
        End If
        Dim lstGaki As New List(Of Integer)
        If prmReport = EnumReport.Gakki Then lstGaki.Add(0) Else lstGaki.AddRange(Enumerable.Range(1, GakiCount))
        For Each g As Integer In lstGaki
            Dim r As List(Of Cell) = grd.AddRow(-1)
            If blnGakki Then r.Add(If(g = 0, Value(New TsutiValueInfo(0, "学期"), sngGakkiFontSize, ContentAlignment.MiddleCenter), New Cell(GetGakiMei(g), sngGakkiFontSize)))
            For i As Integer = 0 To strFields.Length - 1
                r.Add(Value(New TsutiValueInfo(g, strName, True) With {.Field = strFields(i)}, sngTextFontSize(i), ContentAlignment.TopLeft))
            Next
        Next
        If blnGakki Then grd.ColWidth.Add(CInt(sngGakkiFontSize * 3))
        grd.SetEntity(ENT, enmTenkai = EnumTateYoko.Tate)
        ENT.Keisen = True
        ENT.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)
    End Sub

    ''' <summary>文字だけの図形</summary>
    Public Shared Sub SetLabel(ByVal ENT As Entity, ByVal sngFontSize As Single, ByVal strText As String, ByVal objInfo As TsutiValueInfo, _
                               Optional ByVal enmAlign As ContentAlignment = ContentAlignment.MiddleCenter, Optional ByVal blnKeisen As Boolean = False, _
                               Optional ByVal objKeisenType As TsutiKeisenType = Nothing)
        ENT.EntityType = Entity.図形タイプ.ラベル
        ENT.FontName = G_System.SYSTEM.FontName
        ENT.FontSize = sngFontSize
        ENT.Text = If(strText, String.Empty)
        ENT.ValueInfo = objInfo
        ENT.Alignment = enmAlign
        ENT.Keisen = blnKeisen
        ENT.KeisenType = If(objKeisenType, New TsutiKeisenType)
    End Sub
End Class
