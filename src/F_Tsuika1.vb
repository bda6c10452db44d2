''' <summary>
''' 項目の追加(文字・画像・表)と、追加した文字・画像の編集。表は F_Tsuika2 で作る。
''' TsuikaDetailがNothingなら表示中の学年・ページに新しく追加し、OKで追加した項目を返す。
''' </summary>
Public Class F_Tsuika1

    ''' <summary>編集する追加項目(新規はNothing、OKの後は追加した項目)</summary>
    Public Property TsuikaDetail As TsutiTsuikaDetail = Nothing

    '開いたときの画像ファイル(変えたときだけ追加し直す)
    Private _ImageFile As String = String.Empty

    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim d As TsutiTsuikaDetail = If(TsuikaDetail, New TsutiTsuikaDetail(G_Gakunen) With {.FontName = G_System.SYSTEM.FontName})
        If TsuikaDetail IsNot Nothing Then Me.Text = "自作の項目編集"
        grbType.Enabled = TsuikaDetail Is Nothing
        rdbImage.Checked = d.Type = EnumTsuikaType.Image
        cmbFont.SetComboBox()
        cmbHAlign.Items.AddRange({"左", "中央", "右"})
        cmbVAlign.Items.AddRange({"上", "中央", "下"})
        If d.Type <> EnumTsuikaType.Image Then txtText.Text = d.Text
        txtFontSize.Value = CDec(d.FontSize)
        cmbFont.Text = d.FontName
        chkFontBold.Checked = d.Bold : chkFontItalic.Checked = d.Italic : chkFontUnderline.Checked = d.UnderLine
        chkTextHoko.Checked = d.Vertical : chkKeisen.Checked = d.KeisenUmu
        cmbHAlign.SelectedIndex = F_Tsuika2.AlignNo(d.TextAlign) Mod 4
        cmbVAlign.SelectedIndex = F_Tsuika2.AlignNo(d.TextAlign) \ 4
        rdbLinkImage.Checked = d.Setting = 2 OrElse d.Text = C_LinkImage
        If d.Setting = 1 Then _ImageFile = d.AddFileName
        If d.Setting = 0 AndAlso Not String.IsNullOrEmpty(d.FileName) Then _ImageFile = GetImageFileName(d.FileName)
        txtFileName.Text = _ImageFile
        ShowImage()
    End Sub

    '項目の種類で設定欄を切り替える
    Private Sub rdbType_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdbText.CheckedChanged, rdbImage.CheckedChanged, rdbTable.CheckedChanged
        grbText.Visible = rdbText.Checked
        grbImage.Visible = rdbImage.Checked
        grbTable.Visible = rdbTable.Checked
    End Sub

    Private Sub rdbLinkImage_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdbLinkImage.CheckedChanged
        btnFile.Enabled = rdbImageFile.Checked
        ShowImage()
    End Sub

    Private Sub btnFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFile.Click
        Using dlg As New OpenFileDialog With {.Filter = "画像ファイル|*.bmp;*.jpg;*.jpeg;*.png;*.gif|すべてのファイル|*.*"}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            txtFileName.Text = dlg.FileName
        End Using
        ShowImage()
    End Sub

    '選んだ画像を見本に出す(ファイルは開いたままにしない)
    Private Sub ShowImage()
        If picImage.Image IsNot Nothing Then picImage.Image.Dispose()
        picImage.Image = Nothing
        If rdbLinkImage.Checked OrElse Not IO.File.Exists(txtFileName.Text) Then Exit Sub
        Using bmp As New Bitmap(txtFileName.Text)
            picImage.Image = New Bitmap(bmp)
        End Using
    End Sub

    ''' <summary>表示中の学年・ページに追加項目とその図形を作る(追加するごとに少しずらして置く)</summary>
    Friend Shared Function AddDetail(ByVal prmType As EnumTsuikaType, ByVal prmSize As Size) As TsutiTsuikaDetail
        Dim objDetail As TsutiTsuikaDetail = G_Tsuika(G_Gakunen).AddNew(prmType)
        Dim n As Integer = G_Tsuika(G_Gakunen).TsuikaDetail.Count
        objDetail.SetName(G_PageNo)
        objDetail.Page = G_PageNo
        objDetail.ENT = G_Entities(G_Gakunen)(G_PageNo).AddNew(objDetail.Name, New Point(40 * n, 60 + 40 * n), prmSize)
        Return objDetail
    End Function

    ''' <summary>表は F_Tsuika2 で作る。文字・画像は追加項目に設定して図形を描き直す</summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If rdbTable.Checked Then
            Using frm As New F_Tsuika2
                If frm.ShowDialog(If(Owner, Me)) <> DialogResult.OK Then Exit Sub
                TsuikaDetail = G_Tsuika(G_Gakunen).TsuikaDetail.Find(frm.Entity.Name)
            End Using
            DialogResult = DialogResult.OK
            Exit Sub
        End If
        If rdbText.Checked AndAlso String.IsNullOrEmpty(txtText.Text) Then
            MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.E_入力必須, "表示する文字")
            txtText.Focus()
            Exit Sub
        End If
        If rdbImage.Checked AndAlso rdbImageFile.Checked AndAlso Not IO.File.Exists(txtFileName.Text) Then
            MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.未選択エラー, "画像ファイル")
            btnFile.Focus()
            Exit Sub
        End If
        If TsuikaDetail Is Nothing Then TsuikaDetail = AddDetail(If(rdbText.Checked, EnumTsuikaType.Text, EnumTsuikaType.Image), If(rdbText.Checked, New Size(400, 100), New Size(200, 200)))
        With TsuikaDetail
            If rdbText.Checked Then
                .Text = txtText.Text
                If cmbFont.SelectedIndex >= 0 Then .FontName = cmbFont.Text
                If txtFontSize.Value.HasValue Then .FontSize = CSng(txtFontSize.Value.Value)
                .Bold = chkFontBold.Checked : .Italic = chkFontItalic.Checked : .UnderLine = chkFontUnderline.Checked
                .Vertical = chkTextHoko.Checked
                .TextAlign = CType(1 << (cmbHAlign.SelectedIndex + 4 * cmbVAlign.SelectedIndex), ContentAlignment)
                .KeisenUmu = chkKeisen.Checked
                .KeisenType = New TsutiKeisenType(If(chkKeisen.Checked, EnumLineWeight.Normal, EnumLineWeight.None))
            ElseIf rdbLinkImage.Checked Then
                .Setting = 2 : .Text = C_LinkImage
            ElseIf txtFileName.Text <> _ImageFile OrElse .Setting = 2 Then
                .Setting = 1 : .AddFileName = txtFileName.Text : .Text = String.Empty
            End If
            .UpdateEntity()
        End With
        DialogResult = DialogResult.OK
    End Sub

End Class
