''' <summary>
''' Keeps a list of TsutiTsuikaDetail items whose indexer grows on demand, padding with new items
''' built from Nen, so callers can read or assign any non-negative index without adding first, and
''' finds items by Name.
''' </summary>
Public Class TsutiTsuikaList
    Inherits List(Of TsutiTsuikaDetail)

    ''' <summary>
    ''' Passed to each TsutiTsuikaDetail that padding creates, so set it before indexing past the
    ''' end.
    ''' </summary>
    Public Property Nen As Integer

    Default Public Shadows Property Item(ByVal intIndex) As TsutiTsuikaDetail
        Get
            ''配列を拡張する
            If intIndex >= Me.Count Then
                ' Example: with Count 2 and index 4, three items are added (indexes 2, 3, 4), so
                ' the read below finds an element.
                For i As Integer = Me.Count To intIndex
                    Add(New TsutiTsuikaDetail(Nen))
                Next
            End If

            ''要素を返す
            Return MyBase.Item(intIndex)
        End Get
        Set(ByVal value As TsutiTsuikaDetail)
            ''配列を拡張する
            If intIndex >= Me.Count Then
                ' Pads the same way as the getter, so the assignment replaces the last padded
                ' item.
                For i As Integer = Me.Count To intIndex
                    Add(New TsutiTsuikaDetail(Nen))
                Next
            End If

            ''要素を設定する
            MyBase.Item(intIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' 文書追加分名称で一致するインスタンスを返す
    ''' </summary>
    ''' <param name="strName">文書追加名称</param>
    ''' <returns>文書追加クラス</returns>
    ''' <remarks></remarks>
    Public Function Find(ByVal strName As String) As TsutiTsuikaDetail
        For Each Value As TsutiTsuikaDetail In Me
            ' Returns the first item with that Name, or Nothing when none matches.
            If Value.Name = strName Then Return Value
        Next
        Return Nothing
    End Function

End Class
