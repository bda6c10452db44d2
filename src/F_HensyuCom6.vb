''' <summary>
''' 修了証の文面(文章1・学年・文章2～4)をテンプレートから選び、OKで設定する
''' </summary>
Public Class F_HensyuCom6

    Public Property SyuBunsyo As TsutiSyuBunsyo

    '文章1, 文章2, 文章3, 文章4 (文章2の前に学年が入る)
    Private ReadOnly _Template As String()() = {
        New String() {"右の者は本校において", "学年の課程を修了したことを証する", "", ""},
        New String() {"右の者は本校において", "学年の全課程を修了したことを証する", "", ""},
        New String() {"あなたは本校において", "学年の課程を修了しました", "よってここに", "これを証します"}}

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each t As String() In _Template
            lstTemplate.Items.Add(t(0) & "○" & String.Concat(t.Skip(1)))
        Next
        lstTemplate.SelectedIndex = 0
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, lstTemplate.DoubleClick
        Dim t As String() = _Template(lstTemplate.SelectedIndex)
        SyuBunsyo.Bunsyo1 = t(0)
        SyuBunsyo.Bunsyo2 = t(1)
        SyuBunsyo.Bunsyo3 = t(2)
        SyuBunsyo.Bunsyo4 = t(3)
        UpdateEntity(False, G_Gakunen, False, 4, "修了証_文章1,修了証_文章2,修了証_文章3,修了証_文章4", True)
        Me.Close()
    End Sub

End Class
