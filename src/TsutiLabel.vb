''' <summary>
''' 通知票作成用ラベルコントロールです
''' </summary>
''' <remarks></remarks>
Public Class TsutiLabel
    Inherits Label
    ''' <summary>
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _Gakunen As Integer = -1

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
    ''' 初期値のプロパティを表す変数です
    ''' </summary>
    ''' <remarks></remarks>
    Private _EntityProperty As String = "Text"

    ''' <summary>
    ''' 図形プロパティ
    ''' </summary>
    <System.ComponentModel.DefaultValue("Text")> _
    Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(ByVal value As String)
            _EntityProperty = value
        End Set
    End Property

    ''' <summary>
    ''' リモートフォームのコントロール初期値を設定するメソッドです
    ''' </summary>
    ''' <remarks>基本クラスの初期化処理をオーバーライドします</remarks>
    Public Sub SetInitialValue()
        Dim gakunen As Integer
        Dim setting_info As Object

        ' With an empty 図形プロパティ the label keeps its design-time Text and reads nothing.
        If String.IsNullOrEmpty(_EntityProperty) Then Exit Sub

        If _Gakunen <> -1 Then
            gakunen = _Gakunen
        Else
            gakunen = G_Gakunen
        End If
        ' Unlike the sibling controls, the page comes from the global G_PageNo, so the label
        ' follows whichever page is current rather than a fixed page number.
        setting_info = G_Page.Item(gakunen, G_PageNo)

        ' Any failure in GetProperty or in the cast is swallowed, and Text stays as it was.
        Try

            Me.Text = CType(GetProperty(setting_info, _EntityProperty), String)

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' 入力項目として作成されたコントロールの規定項目を設定するメソッドです
    ''' </summary>
    ''' <remarks>開発者が作成続き処理をオーバーライドします</remarks>
    Public Sub SetSyosikiProperty()

    End Sub

    ''' <summary>
    ''' リモートフォームのコントロール値が更新されているか返すメソッドです
    ''' </summary>
    ''' <remarks>開発者が更新処理およびメソッドの戻り値をオーバーライドします</remarks>
    Public Function IsModified() As Boolean
        ' This always returns False, so a label is never reported as changed to callers that check
        ' IsModified.
        Return False
    End Function

    Public Sub Reset()

    End Sub

End Class
