''' <summary>
''' Shows the grade's "生活_道徳" entity in a preview panel. On load, the form moves to its owner's left
''' edge with the two bottom edges aligned, links the preview, and raises the entity's update event.
''' </summary>
Public Class F_HensyuSei8
    Inherits PRJ_TsutiSakusei.TsutiSubForm
    Private _ENT As Entity
    ''' <summary>
    ''' Stays True until Form_Load has finished its setup.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '呼び出し元のフォームの位置に、フォームを移動
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))
        '図形エンティティ
        _ENT = G_Entities(G_Gakunen).Find("生活_道徳")
        InitializeSet()
        pnlPreview.Entity1 = _ENT
        ' Runs after pnlPreview.Entity1 is assigned, so the panel is linked before the update is
        ' raised.
        _ENT.RaiseUpdatedEvent()
        'ロード完了
        _LoadFlag = False
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
