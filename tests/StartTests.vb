Imports PRJ_TsutiSakusei

' Job 1: the wizard's first step and its start checks (data folder, DB file, DB version).
Public Class StartTests

    ' Starts as the program does: its start-up, then the main form.
    Private Function ShowStep1() As F_WizardStep1
        PrepareDataFolder()
        InitializeGlobals()
        Dim f As New F_WizardStep1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Step1ShowsOnTheSeededDB()
        NewDataRoot()
        Dim f As F_WizardStep1 = ShowStep1()
        Assert.True(f.Visible)
        Assert.Contains(clsGlobal.G_Nendo.ToString, f.lblHead.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub MissingDBFileClosesWithID405()
        NewDataRoot()
        IO.File.Delete(ComShare.GL.Path.P_DBPass)
        Answer(DialogResult.OK)
        Dim f As F_WizardStep1 = ShowStep1()
        Assert.True(AllDone)
        Assert.Contains("データベースがありません", Messages.Last)
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

    <Fact>
    Public Sub MissingDataFolderClosesWithID376()
        NewDataRoot()
        IO.Directory.Delete(IO.Path.GetDirectoryName(ComShare.GL.Path.P_DBPass), True)
        Answer(DialogResult.OK)
        Dim f As F_WizardStep1 = ShowStep1()
        Assert.Contains("データフォルダ", Messages.Last)
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

    <Fact>
    Public Sub BrokenDBClosesWithID372()
        NewDataRoot()
        IO.File.WriteAllText(ComShare.GL.Path.P_DBPass, "not a database")
        Answer(DialogResult.OK)
        Dim f As F_WizardStep1 = ShowStep1()
        Assert.Contains("接続できませんでした", Messages.Last)
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

    <Fact>
    Public Sub WrongDBVersionClosesWithID462()
        NewDataRoot()
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & ComShare.GL.Path.P_DBPass)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = "UPDATE SY_SYSTEM SET Val='0' WHERE Key='DBVER'"
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Answer(DialogResult.OK)
        Dim f As F_WizardStep1 = ShowStep1()
        Assert.Contains("バージョン", Messages.Last)
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
