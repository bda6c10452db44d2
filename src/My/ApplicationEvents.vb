Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' 起動時：データフォルダを準備し、共通変数を作る
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            PrepareDataFolder()
            InitializeGlobals()
        End Sub

    End Class

End Namespace
