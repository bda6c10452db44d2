''' <summary>
''' 追加の表のリンク項目ツリーの1項目(Tagに設定する)。根の項目はツリーの末端のノードをNodesに持つ。
''' </summary>
Public Class TsuikaTreeItem
    Public Property ValueInfo As TsutiValueInfo
    Public Property Nodes As New List(Of TreeNode)

    ''' <summary>チェックされた予備項目のノード</summary>
    Public Function GetYobiNode() As List(Of TreeNode)
        Return Nodes.Where(Function(n) n.Checked AndAlso TypeOf n.Tag Is TsuikaTreeItem AndAlso _
                                       CType(n.Tag, TsuikaTreeItem).ValueInfo IsNot Nothing AndAlso CType(n.Tag, TsuikaTreeItem).ValueInfo.Name = "予備項目").ToList
    End Function

    ''' <summary>予備項目がチェックされているか</summary>
    Public Function CheckedYobi() As Boolean
        Return GetYobiNode().Count > 0
    End Function
End Class
