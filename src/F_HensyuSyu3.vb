''' <summary>
''' Edits the certificate page's "how to read the report" text for the current grade. On load, the
''' form is placed against the bottom of its owner and its controls are set up. Each text change is
''' stored on the grade's page and passed to UpdateEntity.
''' </summary>
Public Class F_HensyuSyu3
    Inherits TsutiSubForm

#Region "変数定義"
    '宣言
    Private _LoadFlag As Boolean = True
#End Region


    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lines the form's left edge and bottom edge up with the owner's. For example, an owner at
        ' Y 100 with height 600 and a form of height 200 gives Y 500.
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

        '変数初期化
        Me.cmbSyuFont.SetComboBox()
        Call InitializeSet()

        ' Lowered only after the font list and InitializeSet have run.
        _LoadFlag = False
    End Sub


#Region "初期化メソッド"

#End Region

#Region "編集コントロール群"

    ''' <summary>
    ''' 通知表の見方テキスト変更時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtSyuText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSyuText.TextChanged
        ' Copied on every keystroke, so the page always holds the current text.
        G_Page(G_Gakunen).SYURYOSYO.Mikata.Text = txtSyuText.Text
        UpdateEntity(False, G_Gakunen, False, 4, "修了証_通知表の見方", True)
    End Sub

#End Region

#Region "選択ボタン群"

    ''' <summary>
    ''' 閉じるボタンのクリック時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
