''' <summary>
''' Places the form along its owner's bottom edge, then on load binds the entity found by key to the
''' preview panel and raises that entity's update event.
''' </summary>
Public Class F_HensyuSei7
    Inherits TsutiSubForm

    Private _ENT As Entity
    Private _LoadFlag As Boolean = True

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Aligns the left edge with the owner's and the bottom with the owner's bottom, so Owner
        ' must be set before the form is shown.
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

        '変更ルーチン
        _ENT = G_Entities(G_Gakunen).Find("生活_交流級所見")

        'コントロール初期化ルーチン
        InitializeSet()

        Me.pnlPreview.Entity1 = _ENT


        ' Raised only after the preview panel is bound.
        _ENT.RaiseUpdatedEvent()

        ' _LoadFlag stays True for the whole load and is cleared only here.
        _LoadFlag = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
