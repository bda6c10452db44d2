Partial Public Class F_TsutiSakusei

    ''' <summary>新規作成か、既存書式の更新か</summary>
    Public Property 書式区分 As EnumSyoshikiKbn
    ''' <summary>開く書式の名前（更新時）</summary>
    Public Property 書式名 As String = String.Empty
    ''' <summary>新規作成時の用紙</summary>
    Public Property 用紙タイプ As EnumPaperType
    ''' <summary>適用する学期制。-1 は変更なし</summary>
    Public Property 学期制 As EnumGakisei = -1
    ''' <summary>前年度書式の取り込み直後に開くとき True</summary>
    Public Property 前年度取り込み後 As Boolean

End Class
