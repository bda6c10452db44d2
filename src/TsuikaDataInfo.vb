''' <summary>
''' 追加した表のセルに結び付ける項目(リンク項目)の一覧(1学年分)。項目はDataCodeで引く。
''' 学期の一覧(G_LinkItemGak)は表示中の学期、年間の一覧(G_LinkItemNen)は学期ごとの項目。
''' DataIdは34:学習のようす、30～33:評定(1～3学期、年間)。
''' </summary>
Public Class TsuikaDataInfo
    Inherits List(Of TsutiValueInfo)

    Public Property Nen As Integer
    Private _Map As New Dictionary(Of String, TsutiValueInfo)

    Public Sub New(ByVal intNen As Integer)
        Nen = intNen
    End Sub

    ''' <summary>リンク項目の一覧を作り直す。prmGakiなら表示中の学期(0)、でなければ学期ごと</summary>
    Public Sub InitializeSet(ByVal prmGaki As Boolean)
        Clear()
        For Each strName As String In {"年度", "学校名", "学年・組", "出席番号", "児童名", "児童ふりがな", "保護者名", "担任名", "校長名", "学期"}
            Add(New TsutiValueInfo(0, strName))
        Next
        Dim lstGaki As New List(Of Integer)
        If prmGaki Then lstGaki.Add(0) Else lstGaki.AddRange(Enumerable.Range(1, TsutiGrid.GakiCount))
        For Each g As Integer In lstGaki
            For i As Integer = 1 To 20
                Add(New TsutiValueInfo(g, "予備項目") With {.RenNo = i})
            Next
            If G_GAKUSYU_YOSU Is Nothing Then Continue For
            Dim lstSubject As New List(Of Integer)
            For Each row As ComTeacher.TC_GAKUSYU_YOSU_SAVE In G_GAKUSYU_YOSU.FindListEx(Nen, 1)
                If row.HyojiFlg <> 1 Then Continue For
                Add(New TsutiValueInfo(g, "学習のようす") With {.Field = "評価", .SubjectCd = row.SubjectCd, .KantenCd = row.KantenCd, .DataId = 34})
                If lstSubject.Contains(row.SubjectCd) Then Continue For
                lstSubject.Add(row.SubjectCd)
                Add(New TsutiValueInfo(g, "学習のようす") With {.Field = "評定", .SubjectCd = row.SubjectCd, .DataId = 30 + Math.Max(g - 1, 0)})
            Next
        Next
        For Each vi As TsutiValueInfo In Me
            vi.DataCode = GetCode(vi)
        Next
    End Sub

    ''' <summary>DataCodeで引けるようにする</summary>
    Public Sub SetMap()
        _Map.Clear()
        For Each vi As TsutiValueInfo In Me
            _Map(vi.DataCode) = vi
        Next
    End Sub

    ''' <summary>DataCodeの項目の複製。無ければNothing</summary>
    Public Function Find(ByVal strCode As String) As TsutiValueInfo
        If String.IsNullOrEmpty(strCode) OrElse Not _Map.ContainsKey(strCode) Then Return Nothing
        Return New TsutiValueInfo(_Map(strCode))
    End Function

    ''' <summary>項目のDataCode(項目名|欄|学期|教科|観点|連番)</summary>
    Public Shared Function GetCode(ByVal vi As TsutiValueInfo) As String
        Return String.Join("|", vi.Name, vi.Field, vi.Gaki, vi.SubjectCd, vi.KantenCd, vi.RenNo)
    End Function

    ''' <summary>
    ''' 学年のリンク項目をコードで引く(学期、年間の順)。一覧に無ければコードから作る
    ''' </summary>
    Public Shared Function FindLink(ByVal intNen As Integer, ByVal strCode As String) As TsutiValueInfo
        If String.IsNullOrEmpty(strCode) Then Return Nothing
        For Each lst As TsuikaDataNen In {G_LinkItemGak, G_LinkItemNen}
            If lst Is Nothing Then Continue For
            Dim vi As TsutiValueInfo = lst(intNen).Find(strCode)
            If vi IsNot Nothing Then Return vi
        Next
        Dim s() As String = strCode.Split("|"c)
        If s.Length < 6 Then Return Nothing
        Return New TsutiValueInfo(CInt(s(2)), s(0)) With {.Field = s(1), .SubjectCd = CInt(s(3)), .KantenCd = CInt(s(4)), .RenNo = CInt(s(5)), .DataCode = strCode}
    End Function
End Class
