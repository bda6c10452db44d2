''' <summary>
''' A sub-form that opens at its owner's bottom-left, fetches the current grade's entity named
''' "生活_総合所見", initializes itself, gives that entity to the preview panel, then raises the entity's
''' update event.
''' </summary>
Public Class F_HensyuSei5
    Inherits TsutiSubForm

    Private _ENT As Entity                          'Entity(総合所見)
    Private _LoadFlag As Boolean = True

    '----------------------------------------------------------------------
    '　機能：フォームロード時の処理
    '　引数：
    '　戻値：
    '----------------------------------------------------------------------
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'フォーム位置設定　※オーナーフォームの左下に表示
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

        '**********************
        '***  初期表示　　　***
        '**********************
        _ENT = G_Entities(G_Gakunen).Find("生活_総合所見")
        Me.InitializeSet()

        Me.pnlPreview.Entity1 = _ENT
        _ENT.RaiseUpdatedEvent()       '更新通知

        ' Cleared only after setup and the update notification, so the flag stays True for the
        ' whole load.
        _LoadFlag = False

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
