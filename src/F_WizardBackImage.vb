''' <summary>
''' Shows a form that explains where format backups are saved automatically and how to restore them.
''' On load it builds the label text around the backup folder, which is ComShare's backup path
''' joined with a fixed subfolder name. It also replaces the XXXX placeholder in lblHead with the
''' current G_Nendo value. The close button closes the form.
''' </summary>
Public Class F_WizardBackImage

    ''' <summary>
    ''' ロード時 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub F_CLASS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim TsutiBackupPass As String = IO.Path.Combine(ComShare.GL.Path.P_BackupPass, "通知表書式バックアップ")

        lblBackup.Text = " 通常『" & TsutiBackupPass & "』内に" & ControlChars.CrLf & _
                         " 書式のバックアップ（フォルダ）が自動保存されます。" & ControlChars.CrLf & _
                         " その際、バックアップフォルダ名は『書式名 + 年月日時分秒』となります。" & ControlChars.CrLf & _
                         ControlChars.CrLf & ControlChars.CrLf & _
                         " 【復元】" & ControlChars.CrLf & _
                         " 自動バックアップされた上記のバックアップフォルダを[書式の取り込み]で取り込みます。"

        '　年度を表示
        Me.lblHead.Text = Replace(Me.lblHead.Text, "XXXX", ComShare.GL.clsGlobal.G_Nendo.ToString)
    End Sub

    ''' <summary>
    ''' 閉じるボタン押し
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
