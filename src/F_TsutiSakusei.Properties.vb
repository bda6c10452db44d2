Partial Public Class F_TsutiSakusei

    ''' <summary>
    ''' 書式設定を始めるたびに共通変数を新しくし、作業用のテンポラリフォルダを作る
    ''' </summary>
    Public Sub New()
        InitializeGlobals()
        G_TempDir = IO.Path.Combine(ComShare.GL.Path.P_TemporaryPath, "Tsuti" & Now.ToString("yyyyMMddHHmmssfff"))
        IO.Directory.CreateDirectory(G_TempDir)
        '表示が終わるまで(OnShown)画面の初期設定で変更イベントを処理しない
        _LoadFlag = True
        InitializeComponent()
    End Sub

    ''' <summary>新規作成か、既存書式の更新か</summary>
    Public Property 書式区分 As EnumSyoshikiKbn
    ''' <summary>開く書式の名前（更新時）。画面の書式名欄が持ち、保存すると新しい名前になる</summary>
    Public Property 書式名 As String
        Get
            Return lblSyoshiki.Text
        End Get
        Set(value As String)
            lblSyoshiki.Text = value
        End Set
    End Property
    ''' <summary>新規作成時の用紙</summary>
    Public Property 用紙タイプ As EnumPaperType
    ''' <summary>適用する学期制。-1 は変更なし</summary>
    Public Property 学期制 As EnumGakisei = -1
    ''' <summary>前年度書式の取り込み直後に開くとき True</summary>
    Public Property 前年度取り込み後 As Boolean

End Class
