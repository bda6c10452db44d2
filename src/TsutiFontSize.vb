' A numeric box whose value is rounded to a whole number on validation and then written as a
' Single to a named property through SetSyosikiProperty. SetInitialValue fixes the range to 1 to
' 99, reads the starting size from the page entity for the given or current year, and keeps it as
' the baseline for IsModified and Reset. Writes happen only in OnValidating, so loading or
' resetting the value writes nothing by itself.
Imports System.ComponentModel
Imports ComControl

Public Class TsutiFontSize
    Inherits ComNumber

#Region "変数定義"
    ''' <summary>
    ''' A value of -1 makes SetInitialValue use G_Gakunen; OnValidating passes the raw value to
    ''' SetSyosikiProperty.
    ''' </summary>
    Private _Gakunen As Integer = -1        '学年
    Private _PageNo As Integer = 1              'ページ

    Protected _AllGakunen As Boolean = False
    Protected _AllPage As Boolean = False

    Private _EntityProperty As String = String.Empty        'プロパティー名
    Private _EntityName As String = String.Empty            'エンティティー名称
    Private _RealTimeRedraw As Boolean = True               'リアルタイム再描画設定

    Private _InitialValue As Object = Nothing
#End Region

    <DefaultValue(-1)> _
    Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(ByVal value As Integer)
            _Gakunen = value
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal value As Integer)
            _PageNo = value
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property 全学年更新対象() As Boolean
        Get
            Return _AllGakunen
        End Get
        Set(ByVal value As Boolean)
            _AllGakunen = value
        End Set
    End Property

    <DefaultValue(False)> _
    Public Property 全ページ更新対象() As Boolean
        Get
            Return _AllPage
        End Get
        Set(ByVal value As Boolean)
            _AllPage = value
        End Set
    End Property

    ''' <summary>
    '''  プロパティー名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue("")> _
    Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(ByVal value As String)
            _EntityProperty = value
        End Set
    End Property

    ''' <summary>
    '''  エンティティー名称
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue("")> _
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(ByVal value As String)
            _EntityName = value
        End Set
    End Property

    ''' <summary>
    ''' リアルタイム再描画設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(True)> _
    Public Property リアルタイム再描画() As Boolean
        Get
            Return _RealTimeRedraw
        End Get
        Set(ByVal value As Boolean)
            _RealTimeRedraw = value
        End Set
    End Property

#Region "ComNumber　Control"
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)

        If Me.Value Is Nothing Then Exit Sub

        ' Value is handled as text. It is converted to Decimal, rounded with Math.Round's default
        ' round-half-to-even rule and stored back as an integer string, so 10.6 becomes 11, 10.5
        ' becomes 10 and 11.5 becomes 12.
        Me.Value = CInt(Math.Round(CDec(Me.Value))).ToString

        'エンティティプロパティの設定
        If String.IsNullOrEmpty(_EntityProperty) = True Then Exit Sub
        SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, CSng(Me.Value), _EntityName, _RealTimeRedraw)
    End Sub

    ''' <summary>
    ''' 初期値の設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetInitialValue()
        ' The baseline is taken before the range is set and before the early exit, so it reflects
        ' the value as it stood when the method was called.
        _InitialValue = Me.Value

        '最小値、最大値の設定
        Me.MinValue = 1
        Me.MaxValue = 99

        If String.IsNullOrEmpty(_EntityProperty) = True Then Exit Sub

        Dim wkGakunen As Integer
        If _Gakunen <> -1 Then
            wkGakunen = _Gakunen
        Else
            wkGakunen = G_Gakunen
        End If
        Dim wkEntity As Object = G_Page(wkGakunen, _PageNo)
        If wkEntity IsNot Nothing Then
            Try
                ' Read or conversion failures are swallowed, leaving Value and the earlier
                ' baseline unchanged.
                Dim wkValue As Single = CSng(GetProperty(wkEntity, _EntityProperty))
                Me.Value = wkValue.ToString
                _InitialValue = Me.Value

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' 変更有無の判定
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Public Function IsModified() As Boolean
        ' Nothing counts as a value here: both Nothing means unchanged, and exactly one Nothing
        ' means modified; otherwise the two are compared with a late-bound = on Object.
        If _InitialValue Is Nothing Then
            If Me.Value Is Nothing Then Return False
        Else
            If Me.Value IsNot Nothing AndAlso _InitialValue = Me.Value Then Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Control値の復元
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Reset()
        ' Restores the baseline without writing; the entity is updated only when the control next
        ' validates.
        Me.Value = _InitialValue
    End Sub
#End Region
End Class
