''' <summary>
''' Form that looks up the "学習_学習所見" entity for the current grade, attaches it to a preview panel
''' and raises its update event, with the form's bottom edge aligned to its owner's bottom edge.
''' </summary>
Public Class F_HensyuGak6
    Inherits TsutiSubForm

    Private _ENT1 As Entity '画面に表示する図形を保持します
    Private _LoadFlag As Boolean = True

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベント発生時のイベント変数</param>
    ''' <remarks>フォームを初期化します</remarks>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '位置
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

        'オブジェクト生成
        _ENT1 = G_Entities(G_Gakunen).Find("学習_学習所見")

        '書式設定
        InitializeSet()

        ' The entity is attached to the preview before its update event is raised, so the panel is
        ' in place when the event fires.
        pnlPreview.Entity1 = _ENT1
        _ENT1.RaiseUpdatedEvent()

        _LoadFlag = False

    End Sub

    ''' <summary>
    ''' 閉じるボタンクリック
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベント発生時のイベント変数</param>
    ''' <remarks>フォームを閉じます</remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        Finally
            ' The cursor is reset to default whether or not closing throws.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Both arguments are ignored; the result is always page 2 of G_Page for the current G_Gakunen.
    ''' </summary>
    Public Overrides Function GetSyosikiObject(ByVal intNen As Integer, ByVal intPageNo As Integer) As Object
        Return G_Page(G_Gakunen, 2)
    End Function
End Class
