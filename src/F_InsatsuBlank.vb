' Dialog for editing the twelve shared blank-print flags in G_Manager.ブランク印刷フラグ. On load it copies
' each flag into a checkbox. It also picks Excel-output or print wording from 印刷タイプ, so that
' property must be set before the form loads. OK writes the checkboxes back to the flags and
' closes the form, while Close discards any changes.
Imports PRJ_TsutiSakusei.F_Insatsu

Public Class F_InsatsuBlank


    '**************************************************************
    '初期処理
    '**************************************************************
    Public Property 印刷タイプ As PrintType = PrintType.通知表印刷

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only 通知表EXCEL gets the Excel wording; every other PrintType value, including the default
        ' 通知表印刷, gets the print wording.
        If (Me.印刷タイプ = PrintType.通知表EXCEL) Then
            Me.IconImage = "アイコン_Excel出力"
            Me.TitleString = "空白出力の設定"
            Me.pnlFnc.Title = "空白で出力したい項目にチェックを入れてください。"
        Else
            Me.IconImage = "アイコン_印刷"
            Me.TitleString = "空白印刷の設定"
            Me.pnlFnc.Title = "空白で印刷したい項目にチェックを入れてください。"
        End If

        ' グローバル変数-->ローカル変数
        chkBlankPrintUmu1.Checked = G_Manager.ブランク印刷フラグ(0)
        ' Checkbox numbers do not follow array indexes: chkBlankPrintUmu10 holds index 1, and 11
        ' and 12 hold indexes 10 and 11, so keep this mapping identical in btnOK_Click.
        chkBlankPrintUmu10.Checked = G_Manager.ブランク印刷フラグ(1)
        chkBlankPrintUmu2.Checked = G_Manager.ブランク印刷フラグ(2)
        chkBlankPrintUmu3.Checked = G_Manager.ブランク印刷フラグ(3)
        chkBlankPrintUmu4.Checked = G_Manager.ブランク印刷フラグ(4)
        chkBlankPrintUmu5.Checked = G_Manager.ブランク印刷フラグ(5)
        chkBlankPrintUmu6.Checked = G_Manager.ブランク印刷フラグ(6)
        chkBlankPrintUmu7.Checked = G_Manager.ブランク印刷フラグ(7)
        chkBlankPrintUmu8.Checked = G_Manager.ブランク印刷フラグ(8)
        chkBlankPrintUmu9.Checked = G_Manager.ブランク印刷フラグ(9)
        chkBlankPrintUmu11.Checked = G_Manager.ブランク印刷フラグ(10)
        chkBlankPrintUmu12.Checked = G_Manager.ブランク印刷フラグ(11)

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' グローバル変数 <--ローカル変数
        G_Manager.ブランク印刷フラグ(0) = chkBlankPrintUmu1.Checked
        G_Manager.ブランク印刷フラグ(1) = chkBlankPrintUmu10.Checked
        G_Manager.ブランク印刷フラグ(2) = chkBlankPrintUmu2.Checked
        G_Manager.ブランク印刷フラグ(3) = chkBlankPrintUmu3.Checked
        G_Manager.ブランク印刷フラグ(4) = chkBlankPrintUmu4.Checked
        G_Manager.ブランク印刷フラグ(5) = chkBlankPrintUmu5.Checked
        G_Manager.ブランク印刷フラグ(6) = chkBlankPrintUmu6.Checked
        G_Manager.ブランク印刷フラグ(7) = chkBlankPrintUmu7.Checked
        G_Manager.ブランク印刷フラグ(8) = chkBlankPrintUmu8.Checked
        G_Manager.ブランク印刷フラグ(9) = chkBlankPrintUmu9.Checked
        G_Manager.ブランク印刷フラグ(10) = chkBlankPrintUmu11.Checked
        G_Manager.ブランク印刷フラグ(11) = chkBlankPrintUmu12.Checked

        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without writing back, so the flags keep the values they had when the form opened.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
