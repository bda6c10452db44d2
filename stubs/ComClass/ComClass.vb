' Stands in for ComClass: the class, pupil and pupil-record types of the school DB, and their lists.
Imports ComLib.DB

Namespace ComClass
    Public Class CL_INFO
        Public Nen As Integer
        Public Kumi As String = ""
        ' The first class of a grade (-1: of any grade) in the school DB, or Nothing.
        Public Shared Function Load(db As clsDB, nen As Integer) As CL_INFO
            Return db.Rows(Of CL_INFO)("SELECT * FROM CL_INFO WHERE @p0=-1 OR Nen=@p0 ORDER BY Nen, Kumi", nen).FirstOrDefault()
        End Function
    End Class

    ' A pupil's record; its texts start empty, its -1 numbers mean "not entered".
    Public Class JD_ROW
        Public JidoId As String
        Public Sub New()
            clsDB.ClearText(Me)
        End Sub
    End Class

    Public Class JD_BASE : Inherits JD_ROW
        Public Name, FName, Hogo, ImagePass As String
        Public MeiboNo, SyusekiNo As Integer
        Public Seinen As Integer = -1, Seituki As Integer = -1, Seihi As Integer = -1
    End Class

    Public Class JD_INFO : Inherits JD_ROW
        Public Gaki As Integer
        Public Biko, Gkatsu, Ckatsu, Jkatsu, Gyoji, GkatsuM, CkatsuM, JkatsuM, GyojiM, TSyoken As String
        Public Hight, Weight, Zako, EyeL, EyeR, EyeB, EarL, EarR, EarB, SMemo As String
        Public Sinnen As Integer = -1, Sintuki As Integer = -1, Sinhi As Integer = -1
    End Class

    Public Class JD_AYUMI_HYOKA : Inherits JD_ROW
        Public Gaki, SubjectCd, KantenCd As Integer
        Public Hyoka As String
    End Class

    Public Class JD_AYUMI_HYOTEI : Inherits JD_ROW
        Public Gaki, SubjectCd As Integer
        Public Hyotei As Integer = -1
    End Class

    Public Class JD_AYUMI_JIDO : Inherits JD_ROW
        Public Gaki As Integer
        Public Dokusho As Integer = -1
        Public GSyoken, Syoken, DotokuSyoken, KoryuSyoken, Sougou, SKanten, SHyouka, Language, LKanten, LHyouka, LSyoken As String
        Public Yobi1, Yobi2, Yobi3, Yobi4, Yobi5, Yobi6, Yobi7, Yobi8, Yobi9, Yobi10 As String
        Public Yobi11, Yobi12, Yobi13, Yobi14, Yobi15, Yobi16, Yobi17, Yobi18, Yobi19, Yobi20 As String
    End Class

    Public Class JD_AYUMI_SEIKATSU : Inherits JD_ROW
        Public Gaki, RenNo As Integer
        Public Hyoka As String
    End Class

    Public Class JD_AYUMI_TOKUGAKU : Inherits JD_ROW
        Public Gaki, SubjectCd As Integer
        Public Komoku, Hyoka As String
    End Class

    ' Attendance of a term (S), a month (M) or a day (D).
    Public Class JD_SYUSSEKI_S : Inherits JD_ROW
        Public Gaki, Jnichi, Teishi, Kibiki, YouSyuseki, Byouki, Jiko, Syuseki, Chikoku, Soutai As Integer

        ' The counts of the rows added up; without rows, a record with no JidoId.
        Friend Shared Function Sum(Of R As {JD_SYUSSEKI_S, New})(rows As IEnumerable(Of JD_SYUSSEKI_S), jidoId As String, gaki As Integer) As R
            Dim s As New R
            For Each x In rows
                s.JidoId = jidoId : s.Gaki = gaki
                s.Jnichi += x.Jnichi : s.Teishi += x.Teishi : s.Kibiki += x.Kibiki : s.YouSyuseki += x.YouSyuseki : s.Byouki += x.Byouki
                s.Jiko += x.Jiko : s.Syuseki += x.Syuseki : s.Chikoku += x.Chikoku : s.Soutai += x.Soutai
            Next
            Return s
        End Function
    End Class

    Public Class JD_SYUSSEKI_M : Inherits JD_SYUSSEKI_S
        Public Month As Integer
    End Class

    Public Class JD_SYUSSEKI_D : Inherits JD_SYUSSEKI_M
    End Class

    ' The records of the pupils of one class; Find gives an empty record when none fits (-1: any value).
    Public Class LIST_JD(Of T As {JD_ROW, New})
        Public LIST As New List(Of T)

        Public Sub Load(db As clsDB, nen As Integer, kumi As String)
            LIST = db.Rows(Of T)("SELECT t.* FROM " & GetType(T).Name & " t JOIN JD_BASE b ON b.JidoId=t.JidoId WHERE b.Nen=@p0 AND b.Kumi=@p1 ORDER BY b.SyusekiNo, t.rowid", nen, kumi)
        End Sub

        Protected Function Find(p As Func(Of T, Boolean)) As T
            Return If(LIST.FirstOrDefault(p), New T)
        End Function

        Protected Shared Function Eq(a As Integer, b As Integer) As Boolean
            Return a = -1 OrElse a = b
        End Function
    End Class

    Public Class LIST_JD_BASE : Inherits LIST_JD(Of JD_BASE)
    End Class

    Public Class LIST_JD_INFO : Inherits LIST_JD(Of JD_INFO)
        Public Function FindData(gaki As Integer, jidoId As String) As JD_INFO
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki))
        End Function
    End Class

    Public Class LIST_JD_AYUMI_HYOKA : Inherits LIST_JD(Of JD_AYUMI_HYOKA)
        Public Function FindData(jidoId As String, gaki As Integer, subjectCd As Integer, kantenCd As Integer) As JD_AYUMI_HYOKA
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki) AndAlso Eq(subjectCd, x.SubjectCd) AndAlso Eq(kantenCd, x.KantenCd))
        End Function
    End Class

    Public Class LIST_JD_AYUMI_HYOTEI : Inherits LIST_JD(Of JD_AYUMI_HYOTEI)
        Public Function FindData(jidoId As String, gaki As Integer, subjectCd As Integer) As JD_AYUMI_HYOTEI
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki) AndAlso Eq(subjectCd, x.SubjectCd))
        End Function
    End Class

    Public Class LIST_JD_AYUMI_JIDO : Inherits LIST_JD(Of JD_AYUMI_JIDO)
        Public Function FindData(jidoId As String, gaki As Integer) As JD_AYUMI_JIDO
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki))
        End Function
    End Class

    Public Class LIST_JD_AYUMI_SEIKATSU : Inherits LIST_JD(Of JD_AYUMI_SEIKATSU)
        Public Function FindData(jidoId As String, gaki As Integer, renNo As Integer) As JD_AYUMI_SEIKATSU
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki) AndAlso Eq(renNo, x.RenNo))
        End Function
    End Class

    Public Class LIST_JD_AYUMI_TOKUGAKU : Inherits LIST_JD(Of JD_AYUMI_TOKUGAKU)
        Public Function FindData(jidoId As String, gaki As Integer, subjectCd As Integer) As JD_AYUMI_TOKUGAKU
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki) AndAlso Eq(subjectCd, x.SubjectCd))
        End Function
    End Class

    Public Class LIST_JD_SYUSSEKI_S : Inherits LIST_JD(Of JD_SYUSSEKI_S)
        Public Function FindData(jidoId As String, gaki As Integer) As JD_SYUSSEKI_S
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki))
        End Function
    End Class

    Public Class LIST_JD_SYUSSEKI(Of T As {JD_SYUSSEKI_M, New}) : Inherits LIST_JD(Of T)
        ' The months f to t of a pupil added up as term gaki.
        Public Function GakiValue(jidoId As String, gaki As Integer, f As Integer, t As Integer) As JD_SYUSSEKI_S
            Return JD_SYUSSEKI_S.Sum(Of JD_SYUSSEKI_S)(LIST.Where(Function(x) x.JidoId = jidoId AndAlso x.Month >= f AndAlso x.Month <= t), jidoId, gaki)
        End Function

        Protected Function MonthSum(rows As IEnumerable(Of T), jidoId As String, gaki As Integer, month As Integer) As JD_SYUSSEKI_M
            Dim m = JD_SYUSSEKI_S.Sum(Of JD_SYUSSEKI_M)(rows.Where(Function(x) x.JidoId = jidoId AndAlso x.Month = month), jidoId, gaki)
            m.Month = month
            Return m
        End Function
    End Class

    Public Class LIST_JD_SYUSSEKI_M : Inherits LIST_JD_SYUSSEKI(Of JD_SYUSSEKI_M)
        Public Function FindData(jidoId As String, gaki As Integer, month As Integer) As JD_SYUSSEKI_M
            Return Find(Function(x) x.JidoId = jidoId AndAlso Eq(gaki, x.Gaki) AndAlso x.Month = month)
        End Function

        ' A month looked up over the terms up to gaki; with the teacher's info, only inside its months F1 to T(gaki).
        Public Function SumValue(jidoId As String, tc As ComTeacher.TC_INFO, gaki As Integer, month As Integer) As JD_SYUSSEKI_M
            If tc IsNot Nothing AndAlso (month < tc.F1 OrElse month > If(gaki = 1, tc.T1, If(gaki = 2, tc.T2, tc.T3))) Then Return New JD_SYUSSEKI_M
            Return MonthSum(LIST.Where(Function(x) x.Gaki <= gaki), jidoId, gaki, month)
        End Function
    End Class

    Public Class LIST_JD_SYUSSEKI_D : Inherits LIST_JD_SYUSSEKI(Of JD_SYUSSEKI_D)
        ' The days of a month of a pupil added up, in term gaki (-1: any term).
        Public Function MonthlyValue(jidoId As String, gaki As Integer, month As Integer) As JD_SYUSSEKI_M
            Return MonthSum(LIST.Where(Function(x) Eq(gaki, x.Gaki)), jidoId, gaki, month)
        End Function
    End Class
End Namespace
