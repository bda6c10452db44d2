' Serves as the first wizard screen. On load it confirms that the database file selected by
' P_LanDBFlg exists and passes clsDB.CheckDB, and closes the form if either check fails. Each
' action button hides this form and opens a follow-up dialog modally. A Retry result shows this
' form again, and any other result closes it. The import buttons first get a format name from
' mdlCommon.SyoshikiTorikomi and read that format's XML before opening the editor.
Imports System.Data.OleDb
Imports ComShare
Imports ComShare.GL
Imports ComShare.MS
Imports ComLib
Imports ComLib.DB
Imports ComLib.XML
Public Class F_WizardStep1

    Private Sub F_CLASS_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Call ProcInit()
    End Sub

    ''' <summary>
    ''' Opens the next wizard step. Finally disposes the dialog on both paths, including the early
    ''' Exit Sub after Retry. Any other result closes this form without setting its DialogResult.
    ''' </summary>
    Private Sub btnExec1_Click(sender As Object, e As System.EventArgs) Handles btnExec1.Click
        Dim idForm As F_WizardStep2
        Try
            idForm = New F_WizardStep2
            Me.Hide()
            If idForm.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                'OK（完了）で戻る
                Me.Show()
                Exit Sub
            End If
        Finally
            If idForm IsNot Nothing Then
                idForm.Dispose()
            End If
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the saved-format dialog in selection mode. Unlike the first button, a non-Retry result
    ''' sets this form's DialogResult to Cancel before closing.
    ''' </summary>
    Private Sub btnExec2_Click(sender As Object, e As System.EventArgs) Handles btnExec2.Click
        Dim idForm As F_SyoshikiSave
        Try
            idForm = New F_SyoshikiSave
            Me.Hide()
            idForm.処理タイプ = F_SyoshikiSave.EnumLoadSave.選択
            If idForm.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                'OK（完了）で戻る
                Me.Show()
                Exit Sub
            End If
        Finally
            If idForm IsNot Nothing Then
                idForm.Dispose()
            End If
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both import buttons share this handler, and only btnExec4 passes True to the import routine.
    ''' </summary>
    Private Sub btnTorikomi_Click(sender As Object, e As System.EventArgs) Handles btnExec3.Click, btnExec4.Click
        Dim blnZenk As Boolean = False

        'クリックされたコントロールで処理を分ける
        If sender Is btnExec4 Then
            blnZenk = True
        Else
            blnZenk = False
        End If

        '書式取込み処理
        Dim workSyoshiki As String = ""
        workSyoshiki = mdlCommon.SyoshikiTorikomi(Me, blnZenk)
        ' An empty or Nothing name means nothing was imported, so the form stays open and nothing
        ' else runs.
        If String.IsNullOrEmpty(workSyoshiki) = True Then
            Exit Sub
        End If

        'グループ判断
        Dim workTsuti As TsutiSystemMain = New TsutiSystemMain
        ' The XML file takes the imported format's name; for example, format ABC is read from
        ' ABC.xml under P_XmlPass.
        Dim xmlFilePath As String = IO.Path.Combine(GL.Path.P_XmlPass, workSyoshiki & ".xml")
        'ＸＭＬより、作成中ファイルを読込み
        Call TsutiXml.LoadXML(xmlFilePath,
                           Nothing,
                           Nothing,
                           Nothing,
                           Nothing,
                           workTsuti,
                           {"SYSTEM"}, Nothing, -1)
        ' LoadXML is asked only for the SYSTEM section, which is enough to read IsGroup. When
        ' IsGroup is nonzero, the handler returns without opening the editor and this form stays
        ' shown.
        If workTsuti.SYSTEM.IsGroup <> 0 Then
            Exit Sub
        End If


        Dim idForm As F_TsutiSakusei
        Try
            idForm = New F_TsutiSakusei

            '登録した書式名
            idForm.書式名 = workSyoshiki

            idForm.書式区分 = EnumSyoshikiKbn.Update

            '前年度取込み後実行
            idForm.前年度取り込み後 = True
            Me.Hide()

            If idForm.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                'OK（完了）で戻る
                Me.Show()
                Exit Sub
            End If
        Finally
            If idForm IsNot Nothing Then
                idForm.Dispose()
            End If
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form is hidden while the group dialog is open and shown again whatever that dialog
    ''' returns.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkGroup.LinkClicked
        Me.Hide()
        Using idForm As New F_GroupManagement
            idForm.ShowDialog(Me)
        End Using
        Me.Show()
    End Sub

    ''' <summary>
    ''' The dialog opens over this form without hiding it.
    ''' </summary>
    Private Sub lnkBackImage_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBackImage.LinkClicked
        Using idForm As New F_WizardBackImage
            idForm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ProcInit()
        lblHead.Text = "ひまわり先生" & G_Nendo.ToString & " 通知表作成ウィザード" & vbNewLine & "STEP1 作成方法の選択"

        'パス　チェック
        While True
            ' Each branch either leaves the loop with Exit While once the file exists or closes
            ' the form and exits, so the body runs once. A missing folder reports ID376 with the
            ' folder path. An existing folder without the file reports ID405 with the folder and
            ' the year.
            If P_LanDBFlg = True Then
                If System.IO.File.Exists(ComShare.GL.Path.P_LanDBPass) = False Then
                    If System.IO.Directory.Exists(IO.Path.GetDirectoryName(ComShare.GL.Path.P_LanDBPass)) = False Then
                        clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.ID376, System.IO.Path.GetDirectoryName(ComShare.GL.Path.P_LanDBPass))
                        Me.Close()
                        Exit Sub
                    Else
                        clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.ID405, IO.Path.GetDirectoryName(ComShare.GL.Path.P_LanDBPass), G_Nendo.ToString, G_Nendo.ToString)
                        Me.Close()
                        Exit Sub
                    End If
                Else
                    Exit While
                End If
            Else
                If System.IO.File.Exists(ComShare.GL.Path.P_DBPass) = False Then
                    If System.IO.Directory.Exists(IO.Path.GetDirectoryName(ComShare.GL.Path.P_DBPass)) = False Then
                        clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.ID376, System.IO.Path.GetDirectoryName(ComShare.GL.Path.P_DBPass))
                        Me.Close()
                        Exit Sub
                    Else
                        clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.ID405, IO.Path.GetDirectoryName(ComShare.GL.Path.P_DBPass), G_Nendo.ToString, G_Nendo.ToString)
                        Me.Close()
                        Exit Sub
                    End If
                Else
                    Exit While
                End If
            End If
        End While

        'DBﾊﾞｰｼﾞｮﾝﾁｪｯｸ
        Dim strPass As String = ""
        ' The same flag picks the path checked above, so the version check runs on the file just
        ' confirmed to exist.
        If P_LanDBFlg = True Then
            strPass = ComShare.GL.Path.P_LanDBPass
        Else
            strPass = ComShare.GL.Path.P_DBPass
        End If
        Dim clsDB As New clsDB
        Dim chkKekkaDB As clsDB.チェック結果 = clsDB.CheckDB(strPass)
        ' Close does not return from this method, but all three checks compare one result, so at
        ' most one message appears.
        If chkKekkaDB = clsDB.チェック結果.ID372 Then  'DB接続エラー
            clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.ID372, strPass)

            Me.Close()
        End If
        If chkKekkaDB = clsDB.チェック結果.ID400 Then  'ひまわりvar不正
            clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.ID400)
            Me.Close()
        End If
        If chkKekkaDB = clsDB.チェック結果.ID462 Then  'DBバージョンエラー
            clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.ID462, G_Nendo.ToString)
            Me.Close()
        End If
    End Sub


End Class
