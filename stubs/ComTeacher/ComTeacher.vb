' Stands in for ComTeacher: the teacher's settings of the school DB and the evaluation item lists,
' whose defaults come from the defaults DB.
Imports ComLib.DB

Namespace ComTeacher
    Public Class TC_INFO
        Public Tannin As String = ""
        Public F1, T1, F2, T2, F3, T3 As Integer
        ' The teacher of a class: its name and the first and last month (1 = April) of each term.
        Public Shared Function Load(db As clsDB, nen As Integer, kumi As String) As TC_INFO
            Return db.Rows(Of TC_INFO)("SELECT * FROM TC_INFO WHERE Nen=@p0 AND Kumi=@p1", nen, kumi).FirstOrDefault()
        End Function
    End Class

    Public Class TC_FNC
        ' How attendance is entered: the ID of a ComShare.CS.clsCst.出欠の記録入力方法.
        Public Syuseki As Integer
        Public Shared Function Load(db As clsDB) As TC_FNC
            Return db.Rows(Of TC_FNC)("SELECT * FROM TC_FNC").FirstOrDefault()
        End Function
    End Class

    Public Class LIST_TC_PRINT_DEFAULT
    End Class

    ' An item of a grade (Nen) and term (Gaki); its texts start empty.
    Public Class TC_ROW
        Public Nen, Gaki, SubjectCd As Integer
        Public Sub New()
            clsDB.ClearText(Me)
        End Sub
        Friend Overridable Function SortKey() As Integer
            Return 0
        End Function
        Friend Function Copy() As Object
            Return MemberwiseClone()
        End Function
    End Class

    Public Class TC_GAKUSYU_YOSU_SAVE : Inherits TC_ROW
        Public KantenCd, KantenSort, KyokaSort, HyojiFlg, HyouteiFlg As Integer
        Public KantenNmStd, KantenNm, Komoku As String
        Public FontSize As Single
        Friend Overrides Function SortKey() As Integer
            Return KyokaSort * 1000 + KantenSort
        End Function
    End Class

    Public Class TC_GAKUSYU_YOSU_SUBJECT_SAVE : Inherits TC_ROW
        Public SubjectNm, SubjectNmDef, Yobi1 As String
        Public SortNo As Integer
        Friend Overrides Function SortKey() As Integer
            Return SortNo
        End Function
    End Class

    Public Class TC_TOKUGAKU_YOSU_SUBJECT_SAVE : Inherits TC_GAKUSYU_YOSU_SUBJECT_SAVE
    End Class

    Public Class TC_TOKUGAKU_YOSU_SAVE : Inherits TC_ROW
        Public KyokaSort, HyojiFlg, KomokuMeyasu, HyokaMeyasu As Integer
        Public Komoku As String
        Public KomokuFontSize, HyokaFontSize As Single
        Friend Overrides Function SortKey() As Integer
            Return KyokaSort
        End Function
    End Class

    Public Class TC_SEIKATSU_YOSU_SAVE : Inherits TC_ROW
        Public RenNo, HyojiFlg, Sort As Integer
        Public Komoku, Yosu As String
        Public FontSize As Single
        Friend Overrides Function SortKey() As Integer
            Return Sort
        End Function
    End Class

    ' The items of every grade and term (-1: every term), kept in their sort order.
    Public Class LIST_TC(Of T As {TC_ROW, New})
        Public LIST As New List(Of T)

        Public Function FindListEx(nen As Integer, gaki As Integer) As List(Of T)
            Return LIST.Where(Function(x) x.Nen = nen AndAlso (gaki = -1 OrElse x.Gaki = gaki)).ToList()
        End Function

        ' The first item that fits, else an empty one.
        Protected Function Find(nen As Integer, gaki As Integer, p As Func(Of T, Boolean)) As T
            Return If(FindListEx(nen, gaki).FirstOrDefault(p), New T)
        End Function

        ' Replaces the items of a grade and term with their defaults (pattern ptn) from the defaults DB.
        Public Sub LoadDefault(db As clsDB, nen As Integer, gaki As Integer, Optional ptn As String = "")
            Load(db, nen, gaki, False, ptn)
        End Sub

        Protected Sub Load(db As clsDB, nen As Integer, gaki As Integer, blnAdd As Boolean, ptn As String)
            If Not blnAdd Then LIST.RemoveAll(AddressOf FindListEx(nen, gaki).Contains)
            LIST.AddRange(db.Rows(Of T)("SELECT * FROM " & GetType(T).Name & " WHERE Nen=@p0 AND (@p1=-1 OR Gaki=@p1) AND Ptn=@p2", nen, gaki, ptn))
            Sort(nen, gaki)
        End Sub

        ' The items of the previous term become copies in this term.
        Public Sub CopyPreviousGaki(nen As Integer, gaki As Integer)
            Dim prev = FindListEx(nen, gaki - 1)
            If prev.Count = 0 Then Exit Sub
            LIST.RemoveAll(AddressOf FindListEx(nen, gaki).Contains)
            For Each x In prev
                Dim c = DirectCast(x.Copy(), T)
                c.Gaki = gaki
                LIST.Add(c)
            Next
        End Sub

        ' Sorts the items of a grade and term and puts them first, so after LoadDefault LIST(0) is a loaded item.
        Public Sub Sort(nen As Integer, gaki As Integer)
            Dim rows = FindListEx(nen, gaki)
            LIST.RemoveAll(AddressOf rows.Contains)
            LIST.InsertRange(0, rows.OrderBy(Function(x) x.Gaki).ThenBy(Function(x) x.SortKey()))
        End Sub

        ' Gives the items of a subject the subject's place in the list.
        Protected Sub SetSort(nen As Integer, gaki As Integer, subjectCd As Integer, setter As Action(Of T))
            For Each x In FindListEx(nen, gaki).Where(Function(r) r.SubjectCd = subjectCd)
                setter(x)
            Next
        End Sub
    End Class

    Public Class LIST_TC_GAKUSYU_YOSU_SAVE : Inherits LIST_TC(Of TC_GAKUSYU_YOSU_SAVE)
        ' blnAdd keeps the items held and adds the defaults to them.
        Public Overloads Sub LoadDefault(db As clsDB, nen As Integer, gaki As Integer, blnAdd As Boolean, ptn As String)
            Load(db, nen, gaki, blnAdd, ptn)
        End Sub

        Public Overloads Function FindListEx(nen As Integer, gaki As Integer, subjectCd As Integer) As List(Of TC_GAKUSYU_YOSU_SAVE)
            Return FindListEx(nen, gaki).Where(Function(x) x.SubjectCd = subjectCd).ToList()
        End Function

        Public Function FindData(nen As Integer, gaki As Integer, subjectCd As Integer, kantenCd As Integer) As TC_GAKUSYU_YOSU_SAVE
            Return Find(nen, gaki, Function(x) x.SubjectCd = subjectCd AndAlso x.KantenCd = kantenCd)
        End Function

        Public Sub SetSubjectSort(nen As Integer, gaki As Integer, subjectCd As Integer, sortNo As Integer)
            SetSort(nen, gaki, subjectCd, Sub(x) x.KyokaSort = sortNo)
        End Sub
    End Class

    Public Class LIST_TC_GAKUSYU_YOSU_SUBJECT_SAVE : Inherits LIST_TC(Of TC_GAKUSYU_YOSU_SUBJECT_SAVE)
        Public Function FindData(nen As Integer, gaki As Integer, subjectCd As Integer) As TC_GAKUSYU_YOSU_SUBJECT_SAVE
            Return Find(nen, gaki, Function(x) x.SubjectCd = subjectCd)
        End Function
    End Class

    Public Class LIST_TC_TOKUGAKU_YOSU_SUBJECT_SAVE : Inherits LIST_TC(Of TC_TOKUGAKU_YOSU_SUBJECT_SAVE)
        Public Function FindData(nen As Integer, gaki As Integer, subjectCd As Integer) As TC_TOKUGAKU_YOSU_SUBJECT_SAVE
            Return Find(nen, gaki, Function(x) x.SubjectCd = subjectCd)
        End Function
    End Class

    Public Class LIST_TC_TOKUGAKU_YOSU_SAVE : Inherits LIST_TC(Of TC_TOKUGAKU_YOSU_SAVE)
        Public Function FindDataEx(nen As Integer, gaki As Integer, subjectCd As Integer) As TC_TOKUGAKU_YOSU_SAVE
            Return Find(nen, gaki, Function(x) x.SubjectCd = subjectCd)
        End Function

        Public Sub SetSubjectSort(nen As Integer, gaki As Integer, subjectCd As Integer, sortNo As Integer)
            SetSort(nen, gaki, subjectCd, Sub(x) x.KyokaSort = sortNo)
        End Sub
    End Class

    Public Class LIST_TC_SEIKATSU_YOSU_SAVE : Inherits LIST_TC(Of TC_SEIKATSU_YOSU_SAVE)
        Public Function FindData(nen As Integer, gaki As Integer, renNo As Integer) As TC_SEIKATSU_YOSU_SAVE
            Return Find(nen, gaki, Function(x) x.RenNo = renNo)
        End Function
    End Class
End Namespace
