' Docks this form to its owner's bottom edge, then binds the preview panel to the entity found by
' a fixed key in G_Entities(G_Gakunen).
#Region "Option Define"
Option Strict On
#End Region

Public Class F_HensyuSei2

    Dim _ENT As Entity
    Dim _LoadFlag As Boolean = True

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lines up both bottom edges: with the owner at Y=100 and height 600, and this form at
        ' height 200, Y becomes 500.
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

        _ENT = G_Entities(G_Gakunen).Find("生活_総合的な学習の時間")

        ' 初期設定
        InitializeSet()

        '改行プレビュー域のエンティティ設定
        pnlPreview.Entity1 = _ENT

        '選択されているエンティティを表示
        _ENT.RaiseUpdatedEvent()

        _LoadFlag = False

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Me.Close()

        Catch ex As Exception
            '	エラー処理
        Finally
            ' Runs even if closing throws, so the wait cursor never stays on.
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
