' Lets the user pick a term system, either while creating a new report-card format (書式名 empty) or
' while changing the term system of a saved format. In new-format mode, Next passes the choice to
' F_WizardStep3. In change mode, Load reads the saved format's SYSTEM section to preselect a radio
' button, and Next opens F_TsutiSakusei in update mode. DialogResult.Retry means "go back" between
' forms, and Cancel ends the wizard.
Option Explicit On

Imports System.IO
Imports ComShare.GL.clsGlobal

Public Class F_WizardStep2

    ''' <summary>
    ''' 作成中の書式名
    ''' </summary>
    ''' <remarks></remarks>
    Public 書式名 As String = String.Empty

    Private Sub F_CLASS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If String.IsNullOrEmpty(書式名) Then
            lblHead.Text = "ひまわり先生" & G_Nendo.ToString & " 通知表作成ウィザード" & ControlChars.CrLf & "STEP2 学期制の選択"

            lblNotice.Visible = False
        Else
            lblHead.Text = "ひまわり先生" & G_Nendo.ToString & " 通知表作成ウィザード" & ControlChars.CrLf & "書式の学期制の変更"
            Label1.Text = "適用したい学期制を選択して、［次へ］をクリックしてください。"
            btnClose.Visible = False

            ' Close is hidden in change mode, so Back takes Next's position and Next takes
            ' Close's, leaving no gap.
            btnBack.Location = btnNext.Location
            btnNext.Location = btnClose.Location

            Dim xml As New TsutiSystemMain
            ' Loads only the SYSTEM section of the format file named 書式名 plus ".xml" under
            ' P_XmlPass into xml.
            TsutiXml.LoadXML(System.IO.Path.Combine(ComShare.GL.Path.P_XmlPass, 書式名 & ".xml"),
                             Nothing,
                             Nothing,
                             Nothing,
                             Nothing,
                             xml,
                             {"SYSTEM"},
                             Nothing,
                             -1)

            ' Any term value other than Gakki3 or Gakki2_FS, such as Gakki2_12, selects the third
            ' button.
            Select Case xml.SYSTEM.Gakisei
                Case mdlDefine.EnumGakisei.Gakki3
                    rdbGakisei1.Checked = True
                Case mdlDefine.EnumGakisei.Gakki2_FS
                    rdbGakisei2.Checked = True
                Case Else
                    rdbGakisei3.Checked = True
            End Select

        End If

    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        ' Retry tells the caller to show the previous step again.
        Me.DialogResult = Windows.Forms.DialogResult.Retry
        Me.Close()
    End Sub

    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click

        If String.IsNullOrEmpty(書式名) Then

            Using specify As New F_WizardStep3
                Select Case True
                    Case rdbGakisei1.Checked
                        specify.GakiSei = mdlDefine.EnumGakisei.Gakki3
                    Case rdbGakisei2.Checked
                        specify.GakiSei = mdlDefine.EnumGakisei.Gakki2_FS
                    Case rdbGakisei3.Checked
                        specify.GakiSei = mdlDefine.EnumGakisei.Gakki2_12
                End Select

                Me.Hide()
                ' Retry from step 3 (its Back) reshows this form and keeps it open; any other
                ' result falls through to Cancel below.
                If specify.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                    Me.Show()
                    Return
                End If
            End Using

        Else
            Dim rdo_Gakisei As mdlDefine.EnumGakisei

            If rdbGakisei1.Checked = True Then
                rdo_Gakisei = mdlDefine.EnumGakisei.Gakki3
            ElseIf rdbGakisei2.Checked = True Then
                rdo_Gakisei = mdlDefine.EnumGakisei.Gakki2_FS
            Else
                rdo_Gakisei = mdlDefine.EnumGakisei.Gakki2_12
            End If

            Using specify As New F_TsutiSakusei
                specify.学期制 = rdo_Gakisei
                specify.書式名 = 書式名
                specify.書式区分 = mdlDefine.EnumSyoshikiKbn.Update

                Me.Hide()
                ' Unlike new-format mode, Retry here closes this form with Retry too instead of
                ' reshowing it.
                If specify.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                    Me.DialogResult = Windows.Forms.DialogResult.Retry
                    Me.Close()
                    Return
                End If

            End Using

        End If

        ' Reached when the next form closed without Retry, which ends the wizard.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
