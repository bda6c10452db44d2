''' <summary>
''' Shows a line-count editor docked along the bottom edge of its owner for a home-contact comment
''' entity chosen by the page number. The combo offers 1 to 15 lines. Its starting value comes from
''' the SEIKATSU page. The load flag keeps the change handler from running while the form fills.
''' Later changes write one count to both pages and redraw the panel.
''' </summary>
Public Class F_HensyuCom5
    Inherits TsutiSubForm

    Public Property ページ番号 As Integer = 3
    Private _ENT As Entity
    Private _LoadFlag As Boolean = True

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = New Point(Owner.Location.X, Owner.Location.Y + (Owner.Height - Me.Height))
        ' Page 3 selects the 生活 entity, and page 4 selects the 修了証 entity.
        Select Case ページ番号 - 3
            Case Is = 0
                _ENT = G_Entities(G_Gakunen).Find("生活_家庭からの連絡")
            Case Is = 1
                _ENT = G_Entities(G_Gakunen).Find("修了証_家庭からの連絡")
        End Select

        With cmbComLineCnt
            .Items.Clear()
            For i = 1 To 15
                .Items.Add(i.ToString & "行")
            Next
            ' The stored count is 1-based. A count of 5 selects index 4, "5行".
            .SelectedIndex = G_Page(G_Gakunen).SEIKATSU.KateiRenraku.DotLineCnt - 1
        End With

        SetEntityName(ページ番号, "")

        '基本項目の初期設定
        InitializeSet()

        pnlPreview.Entity1 = _ENT
        _ENT.RaiseUpdatedEvent()

        _LoadFlag = False

    End Sub

    Private Sub cmbComLineCnt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbComLineCnt.SelectedIndexChanged

        If _LoadFlag Then Return
        ' Both pages receive the same count, so the two comments stay aligned.
        G_Page(G_Gakunen).SEIKATSU.KateiRenraku.DotLineCnt = cmbComLineCnt.SelectedIndex + 1
        UpdateEntity(False, G_Gakunen, False, 3, "生活_家庭からの連絡", False)
        G_Page(G_Gakunen).SYURYOSYO.KateiRenraku.DotLineCnt = cmbComLineCnt.SelectedIndex + 1
        UpdateEntity(False, G_Gakunen, False, 4, "修了証_家庭からの連絡", False)
        G_Panel.DrawEntity(New Point(0, 0))

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Call Me.Close()
    End Sub

End Class
