' Button that opens the F_HensyuCom1 editing dialog for a page, or for an assigned
' TsutiKeisenType, and then refreshes the preview of the named shape. Its properties only
' configure what the dialog receives. The constructor sets them to the same defaults their
' DefaultValue attributes declare.
Imports System.ComponentModel
Public Class TsutiStyleButton
    Inherits ComControl.ComButtonStandard

#Region "プロパティ"
    Private _Gakunen As Integer
    Private _PageNo As Integer
    Private _EntityProperty As String
    Private _EntityName As String
    Private _StyleName As String
    Private _KeisenType As TsutiKeisenType

    '学年
    <DefaultValue(-1)> _
    Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(ByVal value As Integer)
            _Gakunen = value
        End Set
    End Property
    '表示ページ番号
    <DefaultValue(1)> _
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal value As Integer)
            _PageNo = value
        End Set
    End Property
    '図形プロパティ
    <DefaultValue("Text")> _
    Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(ByVal value As String)
            _EntityProperty = value
        End Set
    End Property
    '図形名称
    <DefaultValue("")> _
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(ByVal value As String)
            _EntityName = value
        End Set
    End Property
    '設定名称
    <DefaultValue("")> _
    Public Property 名称() As String
        Get
            Return _StyleName
        End Get
        Set(ByVal value As String)
            _StyleName = value
        End Set
    End Property
    '罫線タイプ
    <Browsable(False)> _
    Public Property KeisenType() As TsutiKeisenType
        Get
            Return _KeisenType
        End Get
        Set(ByVal value As TsutiKeisenType)
            _KeisenType = value
        End Set
    End Property
#End Region
#Region "コントロールイベント"

    ''' <summary>
    ''' Matching the DefaultValue attributes keeps the designer from serializing unchanged values.
    ''' </summary>
    Sub New()
        _Gakunen = -1
        _PageNo = 1
        _EntityProperty = "Text"
        _EntityName = String.Empty
        _StyleName = String.Empty
        _KeisenType = Nothing
    End Sub
    ''' <summary>
    ''' MyBase.OnClick is not called, so Click subscribers are not notified; Using disposes the
    ''' dialog after it closes.
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        Using F_HensyuForm As New F_HensyuCom1
            'クリックされたら、編集画面を開く
            Dim G_intGakunen As Integer
            ' -1 means the current global grade.
            If Not _Gakunen = -1 Then
                G_intGakunen = _Gakunen
            Else
                G_intGakunen = G_Gakunen
            End If
            ' An assigned KeisenType is edited in place of the page object.
            If Not _KeisenType Is Nothing Then
                F_HensyuForm.TsutiObject = _KeisenType
            Else
                F_HensyuForm.TsutiObject = G_Page(G_intGakunen, _PageNo)
            End If
            F_HensyuForm.EntityName = _EntityName
            F_HensyuForm.EntityProperty = _EntityProperty
            F_HensyuForm.StyleName = _StyleName
            ' Receives the owner of the form hosting this button.
            F_HensyuForm.SakuseiForm = Me.FindForm.Owner
            F_HensyuForm.ShowDialog()
            'プレビューを更新する
            If Not String.IsNullOrEmpty(_EntityName) Then
                UpdateEntity(False, G_intGakunen, False, _PageNo, _EntityName, False)
                ' The shared G_Panel is redrawn only when the edited grade is the one currently
                ' shown.
                If Not G_Panel Is Nothing AndAlso G_intGakunen = G_Gakunen Then
                    G_Panel.ClearSelection()
                    G_Panel.DrawEntity(New Point(0, 0))
                    G_Panel.Refresh()
                End If
            End If
        End Using
    End Sub
#End Region


End Class
