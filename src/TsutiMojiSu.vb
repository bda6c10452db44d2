''' <summary>
''' 通知票作成用文字数コントロールです
''' </summary>
''' <remarks></remarks>
Public Class TsutiMojiSu
    Inherits ComControl.ComNumber
    ''' <summary>
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _Gakunen As Integer = -1
    ''' <summary>
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _PageNo As Integer = 1

    ''' <summary>
    ''' リモートコントロールを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Protected _AllGakunen As Boolean = False
    ''' <summary>
    ''' リモートコントロールを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Protected _AllPage As Boolean = False


    ''' <summary>
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _EntityProperty As String = "MojiSu"
    ''' <summary>
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _EntityName As String = String.Empty
    ''' <summary>
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _RealTimeRedraw As Boolean = True

    ''' <summary>
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _InitialValue As Object = Nothing

    ''' <summary>
    ''' 学年(見開き対応)
    ''' </summary>
    <System.ComponentModel.DefaultValue(-1)> _
    Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(ByVal value As Integer)
            _Gakunen = value
        End Set
    End Property

    ''' <summary>
    ''' ページ番号
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)> _
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal value As Integer)
            _PageNo = value
        End Set
    End Property

    ''' <summary>
    ''' 全学年更新対象
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)> _
    Public Property 全学年更新対象() As Boolean
        Get
            Return _AllGakunen
        End Get
        Set(ByVal value As Boolean)
            _AllGakunen = value
        End Set
    End Property

    ''' <summary>
    ''' 全ページ更新対象
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)> _
    Public Property 全ページ更新対象() As Boolean
        Get
            Return _AllPage
        End Get
        Set(ByVal value As Boolean)
            _AllPage = value
        End Set
    End Property


    ''' <summary>
    ''' 図形プロパティ
    ''' </summary>
    <System.ComponentModel.DefaultValue("MojiSu")> _
    Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(ByVal value As String)
            _EntityProperty = value
        End Set
    End Property

    ''' <summary>
    ''' 図形名
    ''' </summary>
    <System.ComponentModel.DefaultValue("")> _
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(ByVal value As String)
            _EntityName = value
        End Set
    End Property

    ''' <summary>
    ''' リアルタイム再描画
    ''' </summary>
    <System.ComponentModel.DefaultValue(True)> _
    Public Property リアルタイム再描画() As Boolean
        Get
            Return _RealTimeRedraw
        End Get
        Set(ByVal value As Boolean)
            _RealTimeRedraw = value
        End Set
    End Property


    ''' <summary>
    ''' このコントロールのValueプロパティが検証中であるときに発生します。
    ''' </summary>
    ''' <param name="e">このイベントのイベント データを格納している System.ComponentModel.CancelEventArgs。値の検証操作をキャンセルするには、trueに設定します。</param>
    ''' <remarks>開発者が検証処理をオーバーライドします</remarks>
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)

        ' An empty box stores nothing and calls nothing, so clearing it leaves the stored count as
        ' it was.
        If Me.Value Is Nothing Then Exit Sub
        ' Rounds to a whole number kept as text. CInt uses banker's rounding, so 12.5 becomes "12"
        ' and 13.5 becomes "14". This runs even when 図形プロパティ is empty.
        Me.Value = CInt(CDec(Me.Value)).ToString()
        If String.IsNullOrEmpty(_EntityProperty) Then Exit Sub
        ' Passes the raw _Gakunen, -1 included, together with the all-grade and all-page flags,
        ' rather than the grade worked out in SetInitialValue. CInt here reparses the string just
        ' written.
        SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, CInt(Me.Value), _EntityName, _RealTimeRedraw)
    End Sub

    ''' <summary>
    ''' リモートフォームのコントロール初期値を設定するメソッドです
    ''' </summary>
    ''' <remarks>基本クラスの初期化処理をオーバーライドします</remarks>
    Public Sub SetInitialValue()
        ' The baseline is taken before any early exit, so IsModified and Reset have something to
        ' compare against even when no stored value is loaded.
        _InitialValue = Me.Value

        ' The 1 to 3000 range is applied on every call, before the property-name and settings
        ' checks can exit.
        Me.MinValue = 1
        Me.MaxValue = 3000

        Dim gakunen As Integer
        Dim setting_info As Object
        Dim txt_value As Integer

        If String.IsNullOrEmpty(_EntityProperty) Then Exit Sub

        If _Gakunen <> -1 Then
            gakunen = _Gakunen
        Else
            gakunen = G_Gakunen
        End If
        setting_info = G_Page.Item(gakunen, _PageNo)

        ' When there is no settings object for that grade and page, the current Value remains the
        ' baseline.
        If setting_info Is Nothing Then Exit Sub

        Try


            ' A stored value that cannot convert to Integer throws into the empty Catch, and Value
            ' and the baseline stay as captured above.
            txt_value = CType(GetProperty(setting_info, _EntityProperty), Integer)

            Me.Value = txt_value.ToString()

            ' Re-captured after loading, so a freshly loaded page counts as unmodified.
            _InitialValue = Me.Value

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' リモートフォームのコントロール値が更新されているか返すメソッドです
    ''' </summary>
    ''' <remarks>開発者が更新処理およびメソッドの戻り値をオーバーライドします</remarks>
    Public Function IsModified() As Boolean
        ' Example: a Nothing baseline with a Nothing Value gives False. A baseline of "40" with a
        ' Nothing Value gives True. A baseline of "40" with a Value of "40" gives False through
        ' VB's late-bound = on Object.
        If _InitialValue Is Nothing Then
            If Me.Value Is Nothing Then Return False
        Else
            If Me.Value IsNot Nothing AndAlso _InitialValue = Me.Value Then Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' リモートフォームのコントロールを初期状態に戻すメソッドです
    ''' </summary>
    ''' <remarks>リセットボタン用</remarks>
    Public Sub Reset()
        ' Restores the baseline, which may be Nothing, so Reset can empty the box.
        Me.Value = _InitialValue
    End Sub
End Class
