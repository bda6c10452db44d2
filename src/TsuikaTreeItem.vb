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

    ''' <summary>リンク項目の表示名(学期名・教科・観点または評定、予備項目は設定した名称)</summary>
    Public Overrides Function ToString() As String
        If ValueInfo Is Nothing Then Return String.Empty
        Dim v As TsutiValueInfo = ValueInfo
        Dim strGaki As String = If(v.Gaki > 0, GetGakiMei(v.Gaki) & "・", String.Empty)
        Select Case v.Name
            Case "予備項目"
                Dim strKomoku As String = YobiDetail().Komoku
                Return strGaki & If(String.IsNullOrEmpty(strKomoku), "予備項目" & StrConv(v.RenNo.ToString, VbStrConv.Wide), strKomoku)
            Case "学習のようす"
                Return strGaki & L_GAKUSYU_YOSU_SUBJECT.FindData(G_Gakunen, 1, v.SubjectCd).SubjectNm & "・" & _
                    If(v.Field = "評定", v.Field, G_GAKUSYU_YOSU.FindData(G_Gakunen, 1, v.SubjectCd, v.KantenCd).KantenNm)
        End Select
        Return v.Name
    End Function

    ''' <summary>予備項目の名称・表示の設定(予備項目でなければNothing)</summary>
    Public Function YobiDetail() As TsutiYobiDetail
        If ValueInfo Is Nothing OrElse ValueInfo.Name <> "予備項目" Then Return Nothing
        Return G_Yobi(G_Gakunen).Gakki(If(ValueInfo.Gaki > 0, ValueInfo.Gaki, G_Gaki)).YobiDetail(ValueInfo.RenNo)
    End Function

    ''' <summary>予備項目がチェックされているか</summary>
    Public Function CheckedYobi() As Boolean
        Return GetYobiNode().Count > 0
    End Function
End Class
