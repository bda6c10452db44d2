''' <summary>
''' 書式の配布：出力先フォルダの書式名のフォルダに、学年・学期ごとの書式のEXCELファイルを作る
''' </summary>
Public Class F_SyoshikiHaifu

    ''' <summary>配布する書式の名前（呼び出し元が表示前に設定する）</summary>
    Public Property 書式名 As String = String.Empty

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblSyoshiki.Text = Me.書式名
    End Sub

    Private Sub btnFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder.Click
        Using dlg As New FolderBrowserDialog With {.SelectedPath = txtFolder.Text}
            If dlg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then txtFolder.Text = dlg.SelectedPath
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Protected Overrides Function OnOkButton() As Boolean
        If String.IsNullOrEmpty(txtFolder.Text.Trim) Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._が入力されていません_, "出力先フォルダ")
            Return False
        End If
        If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Kakunin, "書式の配布") = System.Windows.Forms.DialogResult.No Then Return False

        Try
            Cursor.Current = Cursors.WaitCursor
            MakeExcel(Me, IO.Path.Combine(txtFolder.Text.Trim, Me.書式名), Me.書式名)
        Finally
            ' MakeExcel は学年・学期ごとに図形を作り直すので、今の学期の図形に戻す
            UpdateEntity(True, -1, True, -1)
            Cursor.Current = Cursors.Default
        End Try

        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Excelファイル出力完了)
        Return True
    End Function

End Class
