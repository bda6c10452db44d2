''' <summary>
''' 予備項目の名称・文字数。学年(1～6)→学期(1～3)→項目(1～20)の順に引く。
''' </summary>
Public Class TsutiYobis
    Inherits List(Of TsutiYobi)

    Public Sub New()
        For i As Integer = 0 To 6
            Add(New TsutiYobi)
        Next
    End Sub

    Public Sub WriteXML(ByVal XML As TsutiXml)
        For n As Integer = 1 To 6
            Dim e As System.Xml.XmlElement = XML.WriteTag(Nothing, "YOBI", n)
            For g As Integer = 1 To 3
                Dim eg As System.Xml.XmlElement = XML.WriteTag(e, "Gakki", g)
                For i As Integer = 1 To 20
                    Dim ed As System.Xml.XmlElement = XML.WriteTag(eg, "YobiDetail", i)
                    With Me(n).Gakki(g).YobiDetail(i)
                        XML.WriteProperty(ed, "Hyoji", .Hyoji)
                        XML.WriteProperty(ed, "Komoku", .Komoku)
                        XML.WriteProperty(ed, "MojiSu", .MojiSu)
                    End With
                Next
            Next
        Next
    End Sub

    Public Sub CopyYobi(ByVal intFrom As Integer, ByVal intTo As Integer)
        For g As Integer = 1 To 3
            For i As Integer = 1 To 20
                With Me(intFrom).Gakki(g).YobiDetail(i)
                    Me(intTo).Gakki(g).YobiDetail(i).Hyoji = .Hyoji
                    Me(intTo).Gakki(g).YobiDetail(i).Komoku = .Komoku
                    Me(intTo).Gakki(g).YobiDetail(i).MojiSu = .MojiSu
                End With
            Next
        Next
    End Sub
End Class

''' <summary>1学年分の予備項目(Gakkiは学期番号で引く)</summary>
Public Class TsutiYobi
    Public Property Gakki As New List(Of TsutiYobiGakki)
    Public Sub New()
        For i As Integer = 0 To 9
            Gakki.Add(New TsutiYobiGakki)
        Next
    End Sub
End Class

''' <summary>1学期分の予備項目(YobiDetailは項目番号1～20で引く)</summary>
Public Class TsutiYobiGakki
    Public Property YobiDetail As New List(Of TsutiYobiDetail)
    Public Sub New()
        For i As Integer = 0 To 20
            YobiDetail.Add(New TsutiYobiDetail)
        Next
    End Sub
End Class

Public Class TsutiYobiDetail
    Public Property Hyoji As Boolean
    Public Property Komoku As String = String.Empty
    Public Property MojiSu As Integer
End Class
