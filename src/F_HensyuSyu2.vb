''' <summary>
''' 小学校児童の平均体位の編集。都道府県と全国の値は平均体位のデータ(G_HeikinTaii)から取る
''' </summary>
Public Class F_HensyuSyu2
    Inherits TsutiSubForm

    Private _ENT As Entity

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォーム位置設定　※オーナーフォームの左下に表示
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))
        _ENT = G_Entities(G_Gakunen).Find("修了証_小学校児童の平均体位")
        InitializeSet()
        pnlPreview.Entity1 = _ENT
        _ENT.RaiseUpdatedEvent()
    End Sub

    ''' <summary>都道府県名を変えたら、その都道府県と全国の平均を取り直す(名前はこの後コントロールが書き込み、図形を更新する)</summary>
    Private Sub txtSyuTDFK_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSyuTDFK.Validating
        If txtSyuTDFK.Text = G_Page(G_Gakunen).SYURYOSYO.HeikinTaii.TDFK Then Exit Sub
        Dim objValue As TsutiHeikinTaiiValue = G_Page(G_Gakunen).SYURYOSYO.HeikinTaiiValue
        Dim intPref As Integer = G_HeikinTaii.GetPref(G_Gakunen, txtSyuTDFK.Text)
        For Each strField As String In {"SinBoy", "SinGir", "TaiBoy", "TaiGir", "ZakBoy", "ZakGir"}
            CallByName(objValue, "Oki" & strField, CallType.Let, CallByName(G_HeikinTaii(G_Gakunen, intPref), "Oki" & strField, CallType.Get))
            CallByName(objValue, "Zen" & strField, CallType.Let, CallByName(G_HeikinTaii(G_Gakunen, 0), "Oki" & strField, CallType.Get))
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
