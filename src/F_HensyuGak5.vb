''' <summary>
''' 学習のようすの評定の編集。段階数(HyoteiDankai)は全学期共通、評定 n の表示は学期ごとに HyoteiKigo(n) に持つ
''' </summary>
Public Class F_HensyuGak5
    Inherits TsutiSubForm

    Private Const C_図形名 As String = "学習_学習のようす,学習_学習のようす評定"
    Private _ENT As Entity
    Private _LoadFlag As Boolean = True

    '編集中の学期の設定
    Private ReadOnly Property Gaki As TsutiGakusyuDetailGaki
        Get
            Return G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki(G_GakusyuGaki)
        End Get
    End Property

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォーム位置設定　※オーナーフォームの左下に表示
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))
        _ENT = G_Entities(G_Gakunen).Find("学習_学習のようす")

        '学期(年間表示で年間評価があるときは年間も)
        With G_Page(G_Gakunen).GAKUSYU
            SetGakiComboBox(cmbGakGakki, .Report = EnumReport.Nenkan AndAlso .GakusyuYosu.HeaderKihon.NenkanHyokaFlg, False)
        End With
        G_GakusyuGaki = G_Gaki
        cmbGakGakki.SelectedIndex = G_Gaki - 1

        InitializeSet()
        SetData()

        pnlPreview.Entity1 = _ENT
        _ENT.RaiseUpdatedEvent()
        _LoadFlag = False
    End Sub

    ''' <summary>学期を変えると、その学期の設定を表示し、プレビューもその学期にする(年間は9)</summary>
    Private Sub cmbGakGakki_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGakGakki.SelectedIndexChanged
        If _LoadFlag Then Exit Sub
        G_GakusyuGaki = If(cmbGakGakki.SelectedIndex >= TsutiGrid.GakiCount, 9, cmbGakGakki.SelectedIndex + 1)
        If G_GakusyuGaki <> 9 Then G_Gaki = G_GakusyuGaki
        SetData()
        UpdateEntity(False, G_Gakunen, False, 2, C_図形名, False)
    End Sub

    ''' <summary>段階数は各ボタンが書き込む。ここでは入力できる評定を合わせる</summary>
    Private Sub rdbGakHyoteiDankai_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbGakHyoteiDankai2.CheckedChanged, _
            rdbGakHyoteiDankai3.CheckedChanged, rdbGakHyoteiDankai4.CheckedChanged, rdbGakHyoteiDankai5.CheckedChanged
        SetControl()
    End Sub

    Private Sub txtGakHyoteiKigo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGakHyoteiKigo1.TextChanged, txtGakHyoteiKigo2.TextChanged, _
            txtGakHyoteiKigo3.TextChanged, txtGakHyoteiKigo4.TextChanged, txtGakHyoteiKigo5.TextChanged
        If _LoadFlag Then Exit Sub
        Gaki.HyoteiKigo(CInt(CType(sender, Control).Tag)) = CType(sender, Control).Text
        UpdateEntity(False, G_Gakunen, False, 2, C_図形名, False)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>編集中の学期の評定の表示を出す</summary>
    Private Sub SetData()
        Dim blnFlag As Boolean = _LoadFlag
        _LoadFlag = True
        For Each t As Control In gpbGakHyoteiKigo.Controls
            If TypeOf t Is ComControl.ComEdit Then t.Text = Gaki.HyoteiKigo(CInt(t.Tag))
        Next
        SetControl()
        _LoadFlag = blnFlag
    End Sub

    ''' <summary>選んだ段階数までの評定を入力可にする(段階が未設定なら５まで)</summary>
    Private Sub SetControl()
        Dim rdb As TsutiRadioButtonInt = gpbGakHyoteiDankai.Controls.OfType(Of TsutiRadioButtonInt).FirstOrDefault(Function(r) r.Checked)
        Dim intDankai As Integer = If(rdb Is Nothing, 5, rdb.TRUE値)
        For Each t As Control In gpbGakHyoteiKigo.Controls
            If TypeOf t Is ComControl.ComEdit Then t.Enabled = CInt(t.Tag) <= intDankai
        Next
    End Sub

End Class
