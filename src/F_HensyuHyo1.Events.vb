' Lets the user edit the cover-page settings of the current grade's page and saves each change as
' it is made. Form_Load places the form and picks the grade tab. OnShown then lays out the
' checkboxes for the cover pattern and fills the even-spacing combos from stored values. While it
' does this, _LoadFlag is set so that cmb_SelectedIndexChanged does not write those values back.
' After that, every combo change is written to G_Page(G_Gakunen).HYOSHI and passed to
' UpdateEntity, and the checkbox handler enables the title controls only while some column is
' switched on.
Partial Public Class F_HensyuHyo1
    Inherits TsutiSubForm

#Region " 変数定義 "

#End Region

    '表示
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'コンボ用フォントセット
        cmbAyumiFont.SetComboBox()
        Me.InitializeSet()

        ' Keeps the left edge of the owner and lines up the bottom edges. For example, an owner at
        ' Y 100 with height 600 and a form 250 high gives Y = 100 + 350 = 450.
        Me.Location = New Point(Owner.Location.X, Owner.Location.Y + (Owner.Height - Height))

        'フォーム呼び出し時の学年を初期に表示する
        Me.tcrYearTarget.SelectedIndex = G_Gakunen - 1

    End Sub

    Protected Overrides Sub OnShown(e As System.EventArgs)
        MyBase.OnShown(e)

        ' Pattern A puts all three checkboxes in row 484 and hides the attendance-number panel.
        ' Other patterns move the grade and class boxes to row 456 and hide the grade/class title
        ' fields.
        If G_Page(G_Gakunen).HYOSHI.Pattern = EnumPattern.A Then
            Me.chkGakunenUmu.Location = New System.Drawing.Point(16, 484)
            Me.chkKumiUmu.Location = New System.Drawing.Point(76, 484)
            Me.chkHyoSyussekiNo.Location = New System.Drawing.Point(136, 484)
            Me.chkGakunenUmu.TabIndex = 13
            Me.chkKumiUmu.TabIndex = 14
            Me.pnlHyoSyussekiNo.Visible = False
        Else
            Me.chkGakunenUmu.Location = New System.Drawing.Point(102, 456)
            Me.chkKumiUmu.Location = New System.Drawing.Point(160, 456)
            Me.chkHyoSyussekiNo.Location = New System.Drawing.Point(16, 484)
            Me.chkGakunenUmu.TabIndex = 10
            Me.chkKumiUmu.TabIndex = 11
            Me.lblHyoGakunenKumiTitle.Visible = False
            Me.txtHyoGakunenKumiTitle.Visible = False
            Me.lblHyoGakunenKumiTitleFontSize.Visible = False
            Me.txtHyoGakunenKumiTitleFontSize.Visible = False
            Me.lblHyoGakunenKumiTitleFontSizeUnit.Visible = False
        End If

        ' Clearing and refilling the combos raises SelectedIndexChanged. The flag makes
        ' cmb_SelectedIndexChanged return early, so no stored value is overwritten and
        ' UpdateEntity is not called.
        _LoadFlag = True

        Me.cmbJidoKintoWari.Items.Clear()
        Me.cmbTanninKintoWari.Items.Clear()
        Me.cmbKochoKintoWari.Items.Clear()

        ' There are ten entries. Index 0 means no even spacing, and index n from 1 to 9 means even
        ' spacing with n-1 characters of margin before and after.
        For Each Key As String In New String(9) {"均等割付なし",
                                                  "均等割付(前後余白なし)",
                                                  "均等割付(前後余白1文字)",
                                                  "均等割付(前後余白2文字)",
                                                  "均等割付(前後余白3文字)",
                                                  "均等割付(前後余白4文字)",
                                                  "均等割付(前後余白5文字)",
                                                  "均等割付(前後余白6文字)",
                                                  "均等割付(前後余白7文字)",
                                                  "均等割付(前後余白8文字)"}
            Me.cmbJidoKintoWari.Items.Add(Key)
            Me.cmbTanninKintoWari.Items.Add(Key)
            Me.cmbKochoKintoWari.Items.Add(Key)
        Next

        ' Stored values are one lower than the combo index. -1 shows index 0, 0 shows "no margin",
        ' and 3 shows index 4, which is 3 characters.
        Me.cmbJidoKintoWari.SelectedIndex = G_Page(G_Gakunen).HYOSHI.Jido.KintoWarituke + 1
        Me.cmbTanninKintoWari.SelectedIndex = G_Page(G_Gakunen).HYOSHI.Tannin.KintoWarituke + 1
        Me.cmbKochoKintoWari.SelectedIndex = G_Page(G_Gakunen).HYOSHI.Kocho.KintoWarituke + 1

        ' From here on, selection changes come from the user and are saved.
        _LoadFlag = False

    End Sub

    ''' <summary>
    ''' Shared by four checkboxes. The title and font-size inputs stay usable only while at least
    ''' one relevant box is checked.
    ''' </summary>
    Private Sub chkHyoGakunenKumi_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkHyoGakunenKumi.CheckedChanged, chkHyoSyussekiNo.CheckedChanged, chkKumiUmu.CheckedChanged, chkGakunenUmu.CheckedChanged
        Dim Ret As Boolean

        ' The attendance-number box counts only in pattern A, matching the layout chosen in
        ' OnShown.
        If G_Page(G_Gakunen).HYOSHI.Pattern = EnumPattern.A Then
            If chkHyoGakunenKumi.Checked OrElse chkGakunenUmu.Checked _
                OrElse chkKumiUmu.Checked OrElse chkHyoSyussekiNo.Checked Then
                Ret = True
            Else
                Ret = False
            End If
        Else
            If chkHyoGakunenKumi.Checked OrElse chkGakunenUmu.Checked _
                OrElse chkKumiUmu.Checked Then
                Ret = True
            Else
                Ret = False
            End If
        End If

        If Ret Then
            Me.txtHyoGakunenKumiTitle.Enabled = True
            Me.txtHyoGakunenKumiTitleFontSize.Enabled = True
            Me.txtHyoGakunenKumiFontSize.Enabled = True
            Me.chkHyoGakunenKumiKeisen.Enabled = True
            ' The style button also needs the ruling checkbox to be checked.
            If Me.chkHyoGakunenKumiKeisen.Checked Then
                Me.btnHyoGakunenKumiStyle.Enabled = True
            Else
                Me.btnHyoGakunenKumiStyle.Enabled = False
            End If
        Else
            Me.txtHyoGakunenKumiTitle.Enabled = False
            Me.txtHyoGakunenKumiTitleFontSize.Enabled = False
            Me.txtHyoGakunenKumiFontSize.Enabled = False
            Me.chkHyoGakunenKumiKeisen.Enabled = False
            Me.btnHyoGakunenKumiStyle.Enabled = False
        End If

    End Sub

    Private Sub cmb_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbJidoKintoWari.SelectedIndexChanged, cmbKochoKintoWari.SelectedIndexChanged, cmbTanninKintoWari.SelectedIndexChanged, cmbJidoFuriganaKintoWari.SelectedIndexChanged

        ' Skips the changes made while OnShown fills the combos.
        If _LoadFlag Then
            Exit Sub
        End If

        ' The combo is found by reference, and the final Else handles cmbKochoKintoWari. Each
        ' branch subtracts one to undo the offset from OnShown, so index 0 stores -1. It then
        ' calls UpdateEntity with the matching comma-separated item names.
        If sender Is Me.cmbJidoKintoWari Then
            G_Page(G_Gakunen).HYOSHI.Jido.KintoWarituke = Me.cmbJidoKintoWari.SelectedIndex - 1
            UpdateEntity(False, G_Gakunen, False, USERSHURUI1.民情, _
                "表紙_児童情報_児童名,表紙_児童名", True)
        ElseIf sender Is Me.cmbJidoFuriganaKintoWari Then
            G_Page(G_Gakunen).HYOSHI.JidoFurigana.KintoWarituke = Me.cmbJidoFuriganaKintoWari.SelectedIndex - 1
            UpdateEntity(False, G_Gakunen, False, USERSHURUI1.民情, _
                "表紙_児童情報_児童ふりがな,表紙_児童ふりがな", True)
        ElseIf sender Is Me.cmbTanninKintoWari Then
            G_Page(G_Gakunen).HYOSHI.Tannin.KintoWarituke = Me.cmbTanninKintoWari.SelectedIndex - 1
            UpdateEntity(False, G_Gakunen, False, USERSHURUI1.民情, _
                "表紙_児童情報_担任名,表紙_担任名", True)
        Else
            G_Page(G_Gakunen).HYOSHI.Kocho.KintoWarituke = Me.cmbKochoKintoWari.SelectedIndex - 1
            UpdateEntity(False, G_Gakunen, False, USERSHURUI1.民情, _
                "表紙_児童情報_校長名,表紙_校長名", True)
        End If

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


End Class
