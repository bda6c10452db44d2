''' <summary>
''' 汎用数値コントロールです
''' </summary>
''' <remarks></remarks>
Public Class TsutiNumber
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
    Private _EntityProperty As String = String.Empty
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
    <System.ComponentModel.DefaultValue("")> _
    Public Property 図形プロパティ() As String
        Get
            ' Defaults to empty, unlike TsutiMojiSu's "MojiSu", so the control neither reads nor
            ' writes anything until the designer sets a property name.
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

        ' The name check comes first here, whereas TsutiMojiSu checks Value first. No rounding is
        ' applied, so a decimal such as 12.5 is stored as its ToString text.
        If String.IsNullOrEmpty(_EntityProperty) Then Exit Sub
        If Me.Value Is Nothing Then
            ' An empty box is sent as String.Empty rather than skipped, so clearing the control
            ' also clears the stored text.
            SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, String.Empty, _EntityName, _RealTimeRedraw)
        Else
            SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, Me.Value.ToString(), _EntityName, _RealTimeRedraw)
        End If

    End Sub

    ''' <summary>
    ''' リモートフォームのコントロール初期値を設定するメソッドです
    ''' </summary>
    ''' <remarks>基本クラスの初期化処理をオーバーライドします</remarks>
    Public Sub SetInitialValue()
        ' The baseline is taken first, so IsModified and Reset still work when loading exits early
        ' or fails.
        _InitialValue = Me.Value

        Dim gakunen As Integer
        Dim setting_info As Object
        Dim txt_value As String

        If String.IsNullOrEmpty(_EntityProperty) Then Exit Sub

        If _Gakunen <> -1 Then
            gakunen = _Gakunen
        Else
            gakunen = G_Gakunen
        End If
        ' Example: with 学年 = -1 and G_Gakunen = 4, the settings for grade 4 at page ページ番号 are
        ' read.
        setting_info = G_Page.Item(gakunen, _PageNo)

        ' When there is no settings object for that grade and page, Value and the baseline stay
        ' unchanged.
        If setting_info Is Nothing Then Exit Sub

        Try


            txt_value = CType(GetProperty(setting_info, _EntityProperty), String)
            ' This mirrors what OnValidating writes: empty text maps back to an empty box, and
            ' anything else goes through CDec, so "12.5" loads as 12.5.
            If String.IsNullOrEmpty(txt_value) Then
                Me.Value = Nothing
            Else
                ' Text that CDec cannot parse throws before Value is assigned, and the empty Catch
                ' keeps the earlier Value and baseline.
                Me.Value = CDec(txt_value)
            End If

            ' Re-captured, so a page that was just loaded reads as unmodified.
            _InitialValue = Me.Value

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' リモートフォームのコントロール値が更新されているか返すメソッドです
    ''' </summary>
    ''' <remarks>開発者が更新処理およびメソッドの戻り値をオーバーライドします</remarks>
    Public Function IsModified() As Boolean
        ' Nothing on both sides counts as unmodified, and Nothing on exactly one side counts as
        ' modified. Otherwise the late-bound = decides, so a baseline of 12.5 with an unchanged
        ' Value gives False.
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
        ' Sets Value to Nothing when the baseline was empty, which clears the box.
        Me.Value = _InitialValue
    End Sub

End Class
