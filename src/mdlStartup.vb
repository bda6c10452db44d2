''' <summary>
''' 起動時の準備：データフォルダと、書式設定で使う共通変数を作る
''' </summary>
Public Module mdlStartup

    ''' <summary>
    ''' データフォルダを作り、プログラムに同梱の基本書式(DEF)とEXCELテンプレートを、無ければコピーする
    ''' </summary>
    Public Sub PrepareDataFolder()
        With ComShare.GL.Path
            For Each strDir As String In {.P_XmlPass, IO.Path.Combine(.P_XmlPass, "DEF"), IO.Path.Combine(.P_ImagePass, "gako"), IO.Path.Combine(.P_ImagePass, "Seito"), .P_ExcelPass, .P_TemporaryPath, .P_BackupPass}
                IO.Directory.CreateDirectory(strDir)
            Next
            CopyMissing(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DEF"), IO.Path.Combine(.P_XmlPass, "DEF"))
            CopyMissing(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Excel"), .P_ExcelPass)
        End With
    End Sub

    Private Sub CopyMissing(ByVal strSrc As String, ByVal strDst As String)
        If IO.Directory.Exists(strSrc) = False Then Exit Sub
        For Each strFile As String In IO.Directory.GetFiles(strSrc)
            Dim strTo As String = IO.Path.Combine(strDst, IO.Path.GetFileName(strFile))
            If IO.File.Exists(strTo) = False Then IO.File.Copy(strFile, strTo)
        Next
    End Sub

    ''' <summary>
    ''' 書式設定の共通変数を新しく作り、項目一覧を既定値DBから読み込む
    ''' </summary>
    Public Sub InitializeGlobals()
        '用紙のプレビューの大きさ(縮小表示で余白の内側。図形の座標はこの2倍)
        C_用紙サイズA4 = New Size(376, 548)
        C_用紙サイズA3 = New Size(788, 548)
        G_Manager = New TsutiValueManager
        G_System = New TsutiSystemMain
        G_Page = New TsutiPages
        G_Base = New TsutiPages
        G_Rectangle = New TsutiRectangles
        G_DefaultRc = New TsutiRectangles
        G_Yobi = New TsutiYobis
        G_Tsuika = New TsutiTsuikaNen
        G_Betsu = New TsutiBetsuList
        G_Works = New TsutiWorks
        G_Entities = New EntityList
        G_Kinsoku = New TsutiKinsoku
        G_HeikinTaii = New TsutiHeikinTaiiNen
        G_HeikinTaii.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "平均体位.csv"))

        G_GAKUSYU_YOSU = New LIST_TC_GAKUSYU_YOSU_SAVE
        L_GAKUSYU_YOSU_SUBJECT = New LIST_TC_GAKUSYU_YOSU_SUBJECT_SAVE
        L_TOKUGAKU_YOSU = New LIST_TC_TOKUGAKU_YOSU_SAVE
        L_TOKUGAKU_YOSU_SUBJECT = New LIST_TC_TOKUGAKU_YOSU_SUBJECT_SAVE
        L_SEIKATSU_YOSU = New LIST_TC_SEIKATSU_YOSU_SAVE
        '既定値DBが無いときは読まない(データフォルダとDBの確認はF_WizardStep1が行う)
        If IO.File.Exists(ComShare.GL.Path.P_ORIGINALDB) Then
            Dim cDB As New clsDB
            cDB.Connect(ComShare.GL.Path.P_ORIGINALDB, False)
            Try
                For intNen As Integer = 1 To 6
                    G_GAKUSYU_YOSU.LoadDefault(cDB, intNen, -1)
                    L_GAKUSYU_YOSU_SUBJECT.LoadDefault(cDB, intNen, -1)
                    L_TOKUGAKU_YOSU.LoadDefault(cDB, intNen, -1)
                    L_TOKUGAKU_YOSU_SUBJECT.LoadDefault(cDB, intNen, -1)
                    L_SEIKATSU_YOSU.LoadDefault(cDB, intNen, -1)
                Next
            Finally
                cDB.DisConnect(False)
            End Try
        End If

        G_LinkItemGak = New TsuikaDataNen
        G_LinkItemGak.InitializeSet(True)
        G_LinkItemNen = New TsuikaDataNen
        G_LinkItemNen.InitializeSet(False)
    End Sub

End Module
