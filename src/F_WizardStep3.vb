' Third wizard step: the user picks one of three paper-size radio buttons, and the matching
' preview panel is shown. Next opens F_TsutiSakusei modally with the chosen paper type, the
' GakiSei value and AddNew mode. This form stays hidden while that dialog runs. A Retry result
' brings this step back, and any other result closes it. Back and Cancel close with Retry or
' Cancel, so the caller can tell them apart.
Imports ComShare.GL

Public Class F_WizardStep3
#Region " メンバー変数宣言 "
    ''' <summary>
    ''' Set from outside before the form is used, and passed on unchanged as 学期制.
    ''' </summary>
    Public Property GakiSei As EnumGakisei
#End Region

#Region " フォームイベント "
    Private Sub F_CLASS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblHead.Text = "ひまわり先生" & clsGlobal.G_Nendo.ToString & " 通知表作成ウィザード" & vbNewLine & "STEP3 用紙サイズ[形式]の選択"
        Call ControlPanel()
    End Sub
    Private Sub rdbPaper_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPaper1.CheckedChanged, rdbPaper2.CheckedChanged, rdbPaper3.CheckedChanged
        Call ControlPanel()
    End Sub
    '戻るボタンクリック処理
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.DialogResult = Windows.Forms.DialogResult.Retry
        Me.Close()
    End Sub
    '次へボタンクリック処理
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        Using F_STEP As New F_TsutiSakusei
            With F_STEP
                ' If no radio button is checked, 用紙タイプ keeps whatever value F_TsutiSakusei starts
                ' with.
                Select Case True
                    Case rdbPaper1.Checked
                        .用紙タイプ = EnumPaperType.A4_4
                    Case rdbPaper2.Checked
                        .用紙タイプ = EnumPaperType.A4_3
                    Case rdbPaper3.Checked
                        .用紙タイプ = EnumPaperType.A3_1
                End Select
                .学期制 = GakiSei
                .書式区分 = EnumSyoshikiKbn.AddNew
                Me.Hide()
                ' On Retry this step is shown again, and Exit Sub skips the Close below so the
                ' user can choose again.
                If .ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                    Me.Show()
                    Exit Sub
                End If
            End With
        End Using
        ' Any other result from the next step ends this step too.
        Close()
    End Sub
    ' ｷｬﾝｾﾙボタンｸﾘｯｸ処理
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region " ファンクション "

    ''' <summary>
    ''' 用紙パターンパネル表示・非表示判定
    ''' </summary>
    Private Sub ControlPanel()
        ' Shows only the panel for the checked button. If none is checked, panel visibility stays
        ' as it was.
        Select Case True
            Case rdbPaper1.Checked
                PnlA4_4.Visible = True : PnlA4_3.Visible = False : PnlA3_1.Visible = False
            Case rdbPaper2.Checked
                PnlA4_4.Visible = False : PnlA4_3.Visible = True : PnlA3_1.Visible = False
            Case rdbPaper3.Checked
                PnlA4_4.Visible = False : PnlA4_3.Visible = False : PnlA3_1.Visible = True
        End Select
    End Sub

#End Region

End Class
