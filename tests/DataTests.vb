Imports PRJ_TsutiSakusei

' The start-up loads each grade's and term's default items from the defaults DB (LoadDefault).
Public Class DataTests

    ''' <summary>Runs SQL on the defaults DB; the first column of the rows it returns.</summary>
    Friend Shared Function Query(ByVal sql As String) As List(Of String)
        Dim rows As New List(Of String)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ComShare.GL.Path.P_ORIGINALDB)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                Using rd = cmd.ExecuteReader()
                    While rd.Read() : rows.Add(CStr(rd(0))) : End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    <Fact>
    Public Sub StartUpLoadsTheSeededItemsOfAGradeAndTerm()
        NewDataRoot()
        Query("UPDATE TC_SEIKATSU_YOSU_SAVE SET Komoku='変えた項目' WHERE Nen=5 AND Gaki=2 AND RenNo=3")
        InitializeGlobals()
        Assert.Equal(Query("SELECT Komoku || Yosu FROM TC_SEIKATSU_YOSU_SAVE WHERE Nen=5 AND Gaki=2 ORDER BY Sort"),
                     L_SEIKATSU_YOSU.FindListEx(5, 2).Select(Function(x) x.Komoku & x.Yosu))
        Assert.Equal("変えた項目", L_SEIKATSU_YOSU.FindListEx(5, 2)(2).Komoku)
        Assert.Equal(Query("SELECT Komoku FROM TC_GAKUSYU_YOSU_SAVE WHERE Nen=5 AND Gaki=2 ORDER BY KyokaSort, KantenSort"),
                     G_GAKUSYU_YOSU.FindListEx(5, 2).Select(Function(x) x.Komoku))
    End Sub

End Class
