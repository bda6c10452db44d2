' Stands in for ComLib.DB.clsDB: a connection to an SQLite DB file (Mono.Data.Sqlite) and the check
' of the school DB.
Imports Mono.Data.Sqlite

Namespace ComLib.DB
    Public Class clsDB
        Public Enum チェック結果
            OK
            ID372
            ID400
            ID462
        End Enum
        ' The schema version this program reads (SY_SYSTEM DBVER of stubs/db/school.sql).
        Friend Const DB_VERSION As String = "1"
        Private _Con As SqliteConnection
        Private _Tran As SqliteTransaction

        ' Opens an existing DB file; blnTran starts a transaction that DisConnect ends.
        Public Sub Connect(strPath As String, blnTran As Boolean)
            _Con = New SqliteConnection("Data Source=" & strPath & ";FailIfMissing=True")
            _Con.Open()
            If blnTran Then _Tran = _Con.BeginTransaction()
        End Sub

        ' Closes the DB; an open transaction is committed when blnCommit is set, else rolled back.
        Public Sub DisConnect(blnCommit As Boolean)
            If _Tran IsNot Nothing Then
                If blnCommit Then _Tran.Commit() Else _Tran.Rollback()
                _Tran = Nothing
            End If
            If _Con IsNot Nothing Then _Con.Dispose()
            _Con = Nothing
        End Sub

        ' ID372: not readable as the school DB; ID400: no valid system version; ID462: another schema version.
        Public Function CheckDB(strPath As String) As チェック結果
            Try
                Connect(strPath, False)
                Dim ver As Version = Nothing
                If Not Version.TryParse(CStr(Scalar("SELECT Val FROM SY_SYSTEM WHERE Key='SYSVER'")), ver) Then Return チェック結果.ID400
                Return If(CStr(Scalar("SELECT Val FROM SY_SYSTEM WHERE Key='DBVER'")) = DB_VERSION, チェック結果.OK, チェック結果.ID462)
            Catch ex As Exception
                Return チェック結果.ID372
            Finally
                DisConnect(False)
            End Try
        End Function

        Private Function Command(strSql As String, args() As Object) As SqliteCommand
            Dim cmd As New SqliteCommand(strSql, _Con, _Tran)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd
        End Function

        Friend Function Scalar(strSql As String, ParamArray args() As Object) As Object
            Using cmd = Command(strSql, args)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        ' Each row becomes a T whose public fields take the columns of the same name.
        Friend Function Rows(Of T As New)(strSql As String, ParamArray args() As Object) As List(Of T)
            Dim lst As New List(Of T)
            Using cmd = Command(strSql, args), rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim o As New T
                    For i = 0 To rd.FieldCount - 1
                        Dim f = GetType(T).GetField(rd.GetName(i))
                        If f IsNot Nothing AndAlso Not rd.IsDBNull(i) Then f.SetValue(o, Convert.ChangeType(rd.GetValue(i), f.FieldType))
                    Next
                    lst.Add(o)
                End While
            End Using
            Return lst
        End Function

        ' Gives every text field of a record "" in place of Nothing.
        Friend Shared Sub ClearText(o As Object)
            For Each f In o.GetType().GetFields()
                If f.FieldType Is GetType(String) Then f.SetValue(o, "")
            Next
        End Sub
    End Class
End Namespace
