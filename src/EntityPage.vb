Imports System.Xml

Public Class EntityPage
    ''' <summary>
    ''' The constructor does not create Buffer. It must be assigned before any method here is
    ''' called.
    ''' </summary>
    Public Property Buffer As EntityBuffer
    Public Property Nen As Integer = 0
    Public Property PageNo As Integer = 0

    Public Sub New(ByVal intNen As Integer, ByVal intPageNo As Integer)
        Nen = intNen
        PageNo = intPageNo
    End Sub

    ''' <summary>
    ''' 図形描画
    ''' </summary>
    ''' <param name="g">Graphics</param>
    ''' <param name="r">描画範囲</param>
    ''' <param name="prmOffset">オフセット値</param>
    ''' <param name="intRatio">拡大率</param>
    ''' <remarks>Entityを順次描画する</remarks>
    Public Sub Draw(ByVal g As Graphics, ByVal r As Rectangle, ByVal prmOffset As Point, ByVal intRatio As Integer)
        For i As Integer = 0 To Buffer.Count - 1
            Dim ent As Entity = Buffer(i)

            If ent.Visible = False Then
                Continue For
            End If

            ' The clip is reset to the drawing range for every entity. Without this, the cut-outs
            ' made for earlier entities would also hide parts of this one.
            g.SetClip(r)

            ' Entries later in Buffer are drawn later and lie in front. Each visible,
            ' non-transparent one after this entity is cut out of the clip, so covered parts are
            ' never drawn. This costs n squared clip operations per paint.
            For j As Integer = i + 1 To Buffer.Count - 1
                Dim entOver As Entity = Buffer(j)

                If entOver.Visible = False Then
                    Continue For
                End If

                ' An image entity with no ImageFile never masks what lies beneath it. Every other
                ' type masks unless it is Transparent.
                If (entOver.EntityType <> Entity.図形タイプ.イメージ) OrElse _
                    Not String.IsNullOrEmpty(entOver.ImageFile) Then
                    If entOver.Transparent = False Then
                        Dim rt As Rectangle = entOver.GetRectangle(prmOffset, intRatio)
                        g.SetClip(rt, Drawing2D.CombineMode.Exclude)
                    End If
                End If
            Next j

            ent.Draw(g, prmOffset, intRatio)
        Next
    End Sub

    ''' <summary>
    ''' 定義体をXMLに保存する
    ''' </summary>
    ''' <param name="XML">TsutiXml ( XMLユーティリティ＆ライブラリ )</param>
    ''' <param name="prmParent">出力先ノード</param>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As XmlElement)
        ' Buffer can hold entities of other pages, and those are skipped.
        For i As Integer = 0 To Buffer.Count - 1
            If Buffer(i).EntityPage Is Me Then
                Dim xmlCT As XmlElement

                ' The number written is the position in Buffer, not a count within this page. It
                ' can skip values where other pages' entities sit between.
                xmlCT = XML.WriteTag(prmParent, "CONTROL", i)

                Buffer(i).WriteXML(XML, xmlCT)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 定義体の消去
    ''' </summary>
    ''' <param name="prmENT">Entity</param>
    Public Sub ClearEntity(
        ByVal prmENT As Entity)

        Dim ent As Entity

        ' The loop runs backwards so RemoveAt does not shift entries not yet visited. Entities
        ' that are not BasicEntity are never removed.
        For i As Integer = Buffer.Count - 1 To 0 Step -1
            ent = Buffer(i)

            If ent Is prmENT Then
                If ent.BasicEntity Then
                    Buffer.RemoveAt(i)
                End If
            End If
        Next
    End Sub

    Public Function AddNew(
        ByVal prmName As String,
        ByVal prmLocation As Point,
        ByVal prmSize As Size,
        Optional ByVal prmOrderNo As Integer = -1
        ) As Entity

        ' When the name already exists, the existing entity is returned unchanged. The given
        ' location, size and order are ignored. A name of "*" returns the first entity of this
        ' page.
        Dim ent As Entity = Find(prmName)

        If ent Is Nothing Then
            ent = New Entity
            ent.EntityPage = Me
            ent.Name = prmName
            ent.Location = prmLocation
            ent.Size = prmSize
            ' -1 means the entity goes after all current entries. For example, 5 entries in Buffer
            ' give OrderNo 5.
            If prmOrderNo = -1 Then
                ent.OrderNo = Buffer.Count
            Else
                ent.OrderNo = prmOrderNo
            End If
            ' Add always appends, so the new entity is frontmost when drawn, whatever OrderNo
            ' holds.
            Buffer.Add(ent)
        End If

        Return ent
    End Function

    ''' <summary>
    ''' Nameによる検索
    ''' </summary>
    ''' <param name="strName">検索文字列</param>
    ''' <returns>Entity</returns>
    Public Function Find(
        ByVal strName As String) As Entity

        For Each Ent As Entity In Buffer
            If Ent.EntityPage Is Me Then
                ' "*" matches any entity, so the first entity of this page is returned. Unlike the
                ' other searches, hidden entities are also found here.
                If Ent.Name = strName OrElse strName = "*" Then
                    Return Ent
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' SubNameによる検索
    ''' </summary>
    ''' <param name="strName">検索文字列</param>
    ''' <returns>Entity</returns>
    Public Function FindBySubName(
        ByVal strName As String) As Entity

        For Each Ent As Entity In Buffer
            If Ent.EntityPage Is Me Then
                If Ent.SubName = strName AndAlso Ent.Visible Then
                    Return Ent
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 連携値検索（配列）
    ''' </summary>
    ''' <param name="intGaki">書式コード</param>
    ''' <param name="strName">項目名称</param>
    ''' <param name="strField">対象フィールド</param>
    ''' <returns>Entity</returns>
    Public Function FindLinkItem(
        ByVal intGaki As Integer,
        ByVal strName As String,
        ByVal strField() As String,
        ByVal prmSubjectCd As Integer) As Object

        ' Hidden entities are skipped. The first match in Buffer order is returned, which is the
        ' rearmost one.
        For Each Ent As Entity In Buffer
            If Ent.Visible = False Then
                Continue For
            End If
            If Ent.EntityPage Is Me Then
                If Ent.HaveLinkItem(intGaki, strName, strField, prmSubjectCd) = True Then
                    Return Ent
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 連携値検索名前と連番による検索
    ''' </summary>
    ''' <param name="intGaki">書式コード</param>
    ''' <param name="strName">項目名</param>
    ''' <param name="intRenNo">連番</param>
    ''' <returns>Entity</returns>
    Public Function FindLinkItem(
        ByVal intGaki As Integer,
        ByVal strName As String,
        ByVal intRenNo As Integer) As Object

        For Each Ent As Entity In Buffer
            If Ent.Visible = False Then
                Continue For
            End If
            If Ent.EntityPage Is Me Then
                If Ent.HaveLinkItem(intGaki, strName, intRenNo) = True Then
                    Return Ent
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 連携値検索（配列）（教科CD、観点CD）
    ''' </summary>
    ''' <param name="intGaki">書式コード</param>
    ''' <param name="strName">項目名称</param>
    ''' <param name="strField">対象フィールド</param>
    ''' <returns>Entity</returns>
    Public Function FindLinkItem(
        ByVal intGaki As Integer,
        ByVal strName As String,
        ByVal strField() As String,
        ByVal prmSubjectCd As Integer,
        ByVal prmKantenCd As Integer) As Object

        For Each Ent As Entity In Buffer
            If Ent.Visible = False Then
                Continue For
            End If
            If Ent.EntityPage Is Me Then
                If Ent.HaveLinkItem(intGaki, strName, strField, prmSubjectCd, prmKantenCd) = True Then
                    Return Ent
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 連携値検索（配列）（教科CD、観点CD）
    ''' </summary>
    ''' <param name="intGaki">書式コード</param>
    ''' <param name="strName">項目名称</param>
    ''' <param name="strField">対象フィールド</param>
    ''' <returns>Entity</returns>
    Public Function FindLinkItemEx(
        ByVal intGaki As Integer,
        ByVal strName As String,
        ByVal strField() As String,
        ByVal prmSubjectCd As Integer,
        ByVal prmKantenCd As Integer) As Object

        For Each Ent As Entity In Buffer
            If Ent.Visible = False Then
                Continue For
            End If
            If Ent.EntityPage Is Me Then
                If Ent.HaveLinkItemEx(intGaki, strName, strField, prmSubjectCd, prmKantenCd) = True Then
                    Return Ent
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' HitTest
    ''' </summary>
    ''' <param name="p">判定座標</param>
    ''' <returns>Entity</returns>
    Public Function HitTest(
        ByVal p As Point
        ) As Entity
        Dim ent As Entity

        ' The search runs from the end of Buffer, so the frontmost entity under the point wins.
        ' Nothing returns Nothing.
        For i As Integer = Buffer.Count - 1 To 0 Step -1
            ent = Buffer(i)
            If ent.HitTest(p) Then
                Return ent
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' HitTest
    ''' </summary>
    ''' <param name="p1">判定座標範囲</param>
    ''' <param name="p2">判定座標範囲</param>
    ''' <returns>Entity</returns>
    Public Function HitTest(
        ByVal p1 As Point,
        ByVal p2 As Point
        ) As List(Of Entity)

        Dim lst As New List(Of Entity)
        Dim ent As Entity

        ' The list runs front to back. It is empty when nothing is in the range.
        For i As Integer = Buffer.Count - 1 To 0 Step -1
            ent = Buffer(i)
            If ent.HitTest(p1, p2) Then
                lst.Add(ent)
            End If
        Next
        Return lst
    End Function

    ''' <summary>
    ''' 一番前に
    ''' </summary>
    ''' <param name="prmENT">Entity</param>
    Public Sub SendToMostOfFront(ByVal prmENT As Entity)
        Buffer.SendToMostOfFront(prmENT)
    End Sub

    ''' <summary>
    ''' 一番後ろに
    ''' </summary>
    ''' <param name="prmENT">Entity</param>
    Public Sub SendToMostOfBack(ByVal prmENT As Entity)
        Buffer.SendToMostOfBack(prmENT)
    End Sub

    ''' <summary>
    ''' 指定図形の直後へ移動
    ''' </summary>
    ''' <param name="prmENT">Entity</param>
    Public Sub SendToBack(ByVal prmENT As Entity)
        Buffer.SendToBack(prmENT)
    End Sub

    ''' <summary>
    ''' 指定図形の直前へ移動
    ''' </summary>
    ''' <param name="prmENT">Entity</param>
    Public Sub SendToFront(ByVal prmENT As Entity)
        Buffer.SendToFront(prmENT)
    End Sub

    ''' <summary>
    ''' 図形重複チェック
    ''' </summary>
    ''' <param name="Result">OverrupList</param>
    Public Sub CheckOverrap(ByVal Result As OverrupList)
        Dim ent As Entity

        '重複フラグの初期化
        For Each ent In Buffer
            ' Every flag is cleared, including on hidden entities. Flags left over from an earlier
            ' run would otherwise remain.
            ent.Overrapped = False

            If ent.EntityType = Entity.図形タイプ.表 Then
                '重複クリア
                ent.Cells.ClearOverrapFlag()

                '計算されていない場合は計算を行なう
                If ent.Visible AndAlso ent.Cells.Calculated = False Then
                    ent.Cells.CalculateCellSize(ent.Size)
                End If
            End If
        Next

        ' Each pair is visited once. Ent1 is always later in Buffer than Ent2, so Ent1 is the one
        ' in front.
        For i As Integer = Buffer.Count - 1 To 0 Step -1
            Dim Ent1 As Entity = Buffer(i)

            If Ent1.Visible = False Then Continue For
            '非表示図形は無視
            If Ent1.EntityType = Entity.図形タイプ.表 AndAlso Ent1.Cells.IsVisible = False Then
                Continue For
            End If

            For i2 As Integer = i - 1 To 0 Step -1
                Dim Ent2 As Entity = Buffer(i2)

                If Ent2.Visible = False Then Continue For
                '非表示図形は無視
                If Ent2.EntityType = Entity.図形タイプ.表 AndAlso Ent2.Cells.IsVisible = False Then
                    Continue For
                End If

                Dim f As Boolean = False
                ' Plain rectangles, rounded rectangles, circles and lines are left out of the
                ' overlap check on either side. Only text-bearing types are compared.
                If Ent1.EntityType = Entity.図形タイプ.四角 OrElse _
                    Ent1.EntityType = Entity.図形タイプ.Ｒ四角 OrElse _
                    Ent1.EntityType = Entity.図形タイプ.円 OrElse _
                    Ent1.EntityType = Entity.図形タイプ.線 Then

                    f = True
                End If
                If f Then Continue For
                f = False

                If Ent2.EntityType = Entity.図形タイプ.四角 OrElse _
                    Ent2.EntityType = Entity.図形タイプ.Ｒ四角 OrElse _
                    Ent2.EntityType = Entity.図形タイプ.円 OrElse _
                    Ent2.EntityType = Entity.図形タイプ.線 Then

                    f = True
                End If
                If f Then Continue For

                'Entity間の重複チェック
                If Ent1.EntityType <> Entity.図形タイプ.表 AndAlso _
                    Ent2.EntityType <> Entity.図形タイプ.表 Then

                    ' The rectangles use the stored Location and Size, not offset or zoomed
                    ' values. The check therefore works in page coordinates.
                    Dim rt1 As New Rectangle(Ent1.Location, Ent1.Size)
                    Dim rt2 As New Rectangle(Ent2.Location, Ent2.Size)
                    ' A shape with neither Text nor ValueInfo has nothing to collide with, so the
                    ' pair is skipped.
                    If (String.IsNullOrEmpty(Ent1.Text) AndAlso Ent1.ValueInfo Is Nothing) OrElse _
                        (String.IsNullOrEmpty(Ent2.Text) AndAlso Ent2.ValueInfo Is Nothing) Then
                        Continue For
                    End If
                    If Entity.CheckRectangleOverrap(rt1, rt2) Then
                        Result.Add(G_Gaki, New OverrupInfo(Nen, Ent1, Ent2))
                        ' Only the rear entity of an overlapping pair is flagged.
                        Ent2.Overrapped = True
                    End If
                ElseIf Ent1.EntityType = Entity.図形タイプ.表 AndAlso _
                    Ent2.EntityType <> Entity.図形タイプ.表 Then
                    If String.IsNullOrEmpty(Ent2.Text) AndAlso Ent2.ValueInfo Is Nothing Then
                        Continue For
                    End If
                    Ent1.Cells.CheckOverrap(Ent1.Location, False, Ent2, Result)

                ElseIf Ent1.EntityType <> Entity.図形タイプ.表 AndAlso _
                    Ent2.EntityType = Entity.図形タイプ.表 Then
                    If String.IsNullOrEmpty(Ent1.Text) AndAlso Ent1.ValueInfo Is Nothing Then
                        Continue For
                    End If
                    ' True is passed when the table is the rear entity, and False at the other
                    ' call where it is in front.
                    Ent2.Cells.CheckOverrap(Ent2.Location, True, Ent1, Result)
                Else
                    Ent1.Cells.CheckOverrap(Ent1.Location, Ent2, Result)
                End If
            Next
        Next

        For Each ent In Buffer
            If ent.Visible = False Then
                Continue For
            End If

            '非表示図形は無視
            If ent.EntityType = Entity.図形タイプ.表 AndAlso ent.Cells.IsVisible = False Then
                Continue For
            End If

            'Excel出力不可能図形タイプの場合は、警告を出す
            If (ent.EntityType = Entity.図形タイプ.円) OrElse (ent.EntityType = Entity.図形タイプ.Ｒ四角) Then
                Result.Add(G_Gaki, New OverrupInfo(Nen, ent))
            End If
            If (ent.EntityType = Entity.図形タイプ.線) OrElse (ent.EntityType = Entity.図形タイプ.ラベル) Then
                '罫線の場合がある
                If ent.Keisen AndAlso ent.KeisenType.ExcelNoSupport Then
                    Result.Add(G_Gaki, New OverrupInfo(Nen, ent))
                End If
            ElseIf ent.EntityType = Entity.図形タイプ.四角 Then
                ' Only double border weights raise a warning for a plain rectangle.
                If ent.LineWeight = mdlDefine.EnumLineWeight.DoubleLine2 OrElse _
                    ent.LineWeight = mdlDefine.EnumLineWeight.DoubleLine3 Then
                    Result.Add(G_Gaki, New OverrupInfo(Nen, ent))
                End If
            ElseIf ent.EntityType = Entity.図形タイプ.表 Then
                ' With per-cell borders, the search stops at the first unsupported cell. A table
                ' gets at most one warning.
                If ent.Cells.UseCellKeisen Then
                    Dim bFound As Boolean = False
                    For row As Integer = 0 To ent.Cells.Rows - 1
                        For col As Integer = 0 To ent.Cells.Cols - 1
                            If ent.Cells(row, col).Keisen AndAlso _
                                ent.Cells(row, col).KeisenType.ExcelNoSupport Then

                                bFound = True
                                Exit For
                            End If
                        Next col
                        If bFound Then Exit For
                    Next row
                    If bFound Then
                        Result.Add(G_Gaki, New OverrupInfo(Nen, ent))
                    End If
                Else
                    If ent.Keisen AndAlso ent.KeisenType.ExcelNoSupport Then
                        Result.Add(G_Gaki, New OverrupInfo(Nen, ent))
                    End If
                End If
            End If
        Next
    End Sub
End Class
