' Test set-up: a fresh data root with the seeded databases, and a driver for the modal dialogs and
' message boxes that a step opens.
Public Module TestSupport

    ''' <summary>Makes a fresh data root (TSUTI_DATA_DIR) with the seeded DBs and the shipped data.</summary>
    Public Function NewDataRoot() As String
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "tsuti_" & Guid.NewGuid.ToString("N"))
        Environment.SetEnvironmentVariable("TSUTI_DATA_DIR", root)
        IO.Directory.CreateDirectory(IO.Path.Combine(root, "DB"))
        RunSql(ComShare.GL.Path.P_DBPass, "school.sql")
        RunSql(ComShare.GL.Path.P_ORIGINALDB, "default.sql")
        PRJ_TsutiSakusei.PrepareDataFolder()
        ' Mono's file dialogs fall back to the desktop folder and stop with a message when it is missing.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        PRJ_TsutiSakusei.InitializeGlobals()
        Return root
    End Function

    Public Sub RunSql(ByVal dbFile As String, ByVal sqlName As String)
        Dim sql As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db", sqlName))
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & dbFile)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private ReadOnly _Steps As New Queue(Of Object)
    Private _Timer As Timer
    ''' <summary>The texts of the message boxes answered so far.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Answers the next message box with the given result.</summary>
    Public Sub Answer(ByVal result As DialogResult)
        Enqueue(result)
    End Sub

    ''' <summary>Runs the action on the next form of type T when it is shown (modal or not).</summary>
    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        Enqueue(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(DirectCast(f, T))))
    End Sub

    ''' <summary>True when every queued step has run.</summary>
    Public ReadOnly Property AllDone As Boolean
        Get
            Return _Steps.Count = 0
        End Get
    End Property

    Public Sub ClearSteps()
        _Steps.Clear()
        Messages.Clear()
    End Sub

    Private Sub Enqueue(ByVal s As Object)
        _Steps.Enqueue(s)
        If _Timer Is Nothing Then
            _Timer = New Timer With {.Interval = 50}
            AddHandler _Timer.Tick, AddressOf Tick
        End If
        _Timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        If _Steps.Count = 0 Then _Timer.Stop() : Return
        If Application.OpenForms.Count = 0 Then Return
        Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
        If Not top.Visible Then Return
        Dim s As Object = _Steps.Peek()
        If top.GetType.Name = "MessageBoxForm" Then
            If Not TypeOf s Is DialogResult Then Return
            _Steps.Dequeue()
            Messages.Add(CStr(top.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(top)))
            top.DialogResult = DirectCast(s, DialogResult)
        ElseIf TypeOf s Is KeyValuePair(Of Type, Action(Of Form)) Then
            Dim st = DirectCast(s, KeyValuePair(Of Type, Action(Of Form)))
            If Not st.Key.IsInstanceOfType(top) Then Return
            _Steps.Dequeue()
            top.BeginInvoke(st.Value, top)
        End If
    End Sub

End Module
