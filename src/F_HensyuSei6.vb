' Shows a bottom-docked form that binds a preview panel to the current grade's 生活_読書冊数 entity and
' labels the current term except in third term.
Imports PRJ_TsutiSakusei.mdlCommon
Imports PRJ_TsutiSakusei.mdlGlobals
Imports PRJ_TsutiSakusei.mdlDefine

''' <summary>
''' F_HensyuSei6 読書冊数
''' </summary>
Public Class F_HensyuSei6
    Private _ENT As Entity
    Private _LoadFlag As Boolean = True              'ロード中フラグ

#Region "メソッド"
    ''' <summary>
    ''' F_HensyuSei6Loadイベント(フォームを表示する前に発生)
    ''' </summary>
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Bottom edges align with the owner's, e.g. owner Y 100, height 600, form height 200 gives
        ' Y 500.
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height)) 'フォーム位置固定 Y軸下部

        _ENT = G_Entities(G_Gakunen).Find("生活_読書冊数")

        InitializeSet()

        '３学期時は非表示
        If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
            '学期現在ラベル表示
            Call SetGakiNowText(lblSeiGakkiNow)
        End If

        ' The entity is attached before the update is raised, so the panel is already bound when
        ' the event fires.
        pnlPreview.Entity1 = _ENT
        _ENT.RaiseUpdatedEvent()

        ' Cleared only after all load steps finish.
        _LoadFlag = False
    End Sub

    ''' <summary>
    ''' 閉じるボタンクリック
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

End Class
