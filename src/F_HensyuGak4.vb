''' <summary>
''' 学習のようすの評価をことば(２～５列)で表示するときの編集。学期ごとに列数(GakusyuRetsuSu)と、
''' n列目の見出しを HyokaText(6-n) に持つ。列がそのまま評価の段階になる
''' </summary>
Public Class F_HensyuGak4
    Inherits TsutiSubForm

    Private Const C_図形名 As String = "学習_学習のようす,学習_学習のようす評価"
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

    Private Sub cmbGakRetsuSu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGakRetsuSu.SelectedIndexChanged
        SetControl()
        If _LoadFlag Then Exit Sub
        G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(G_GakusyuGaki) = cmbGakRetsuSu.SelectedIndex + 2
        Gaki.Dankai = cmbGakRetsuSu.SelectedIndex + 2
        UpdateEntity(False, G_Gakunen, False, 2, C_図形名, False)
    End Sub

    ''' <summary>２列のとき、Ｂを１列目と２列目のどちらに入れるか</summary>
    Private Sub rdbGakRetsu2Type_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbGakRetsu2Type1.CheckedChanged, rdbGakRetsu2Type2.CheckedChanged
        If _LoadFlag OrElse Not CType(sender, RadioButton).Checked Then Exit Sub
        Gaki.Retsu2Type = If(rdbGakRetsu2Type2.Checked, Enum2RetsuType.AB_C, Enum2RetsuType.A_BC)
        UpdateEntity(False, G_Gakunen, False, 2, C_図形名, False)
    End Sub

    Private Sub txtGakText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGakText1.TextChanged, txtGakText2.TextChanged, _
            txtGakText3.TextChanged, txtGakText4.TextChanged, txtGakText5.TextChanged
        If _LoadFlag Then Exit Sub
        Gaki.HyokaText(CInt(CType(sender, Control).Tag)) = CType(sender, Control).Text
        UpdateEntity(False, G_Gakunen, False, 2, C_図形名, False)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>編集中の学期の列数(１列・未設定は３列)・見出しを表示する</summary>
    Private Sub SetData()
        Dim blnFlag As Boolean = _LoadFlag
        _LoadFlag = True
        Dim intRetsuSu As Integer = G_Page(G_Gakunen).GAKUSYU.GakusyuRetsuSu(G_GakusyuGaki)
        cmbGakRetsuSu.SelectedIndex = If(intRetsuSu >= 2 AndAlso intRetsuSu <= 5, intRetsuSu, 3) - 2
        rdbGakRetsu2Type2.Checked = (Gaki.Retsu2Type = Enum2RetsuType.AB_C)
        rdbGakRetsu2Type1.Checked = Not rdbGakRetsu2Type2.Checked
        For Each t As Control In gpbGakHyokaText.Controls
            If TypeOf t Is ComControl.ComEdit Then t.Text = Gaki.HyokaText(CInt(t.Tag))
        Next
        SetControl()
        _LoadFlag = blnFlag
    End Sub

    ''' <summary>列数までの見出しを入力可にする。２列のときはＢの入れ方を選ぶ</summary>
    Private Sub SetControl()
        Dim intRetsuSu As Integer = cmbGakRetsuSu.SelectedIndex + 2
        For Each t As Control In gpbGakHyokaText.Controls
            If TypeOf t Is ComControl.ComEdit Then t.Enabled = CInt(t.Tag) > 5 - intRetsuSu
        Next
        rdbGakRetsu2Type1.Visible = (intRetsuSu = 2)
        rdbGakRetsu2Type2.Visible = (intRetsuSu = 2)
    End Sub

End Class
