' Lets the user pick, save or delete a report form, where each form is one XML file under
' ComShare.GL.Path.P_XmlPass and is listed by its file name without extension. 処理タイプ, set before
' the dialog is shown, picks the mode: 保存 lets the user type a name and save with btnOK, while 選択
' locks the name box and offers Next, Back, Delete and lblGakisei, which open follow-up forms.
' Load fills the list through ProcInit. Every action first runs InputCheck, which syncs the name
' box with the list and rejects blank or invalid names and forms flagged IsGroup = 1. Actions on
' an existing file also read its SYSTEM GroupName and stop when it is non-empty.
Imports System.ComponentModel

Public Class F_SyoshikiSave

    ''' <summary>
    ''' ProcInit reads these values: 選択 gives the wizard-step layout with the name box disabled, and
    ''' 保存 gives the save layout with the name box editable.
    ''' </summary>
    Public Enum EnumLoadSave
        選択 = 0
        保存 = 1
    End Enum

    ''' <summary>書式名</summary>
    Public Property 書式名 As String = String.Empty

    ''' <summary>処理タイプ</summary>
    Public Property 処理タイプ As EnumLoadSave = EnumLoadSave.選択

    ''' <summary>
    ''' Stays True until ProcInit has run in Load, so list selection events raised while the list is
    ''' being filled do not copy text into txtSyoshiki.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    '*******************************************************************************
    '* 処理　：ロード処理
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Sub F_CLASS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '画面初期化
        ProcInit()

        ' Cleared only after ProcInit, so from here on list selections update the name box.
        _LoadFlag = False

    End Sub


    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)

        ' Runs after Load, so ProcInit has already set the box's Enabled state; in 選択 mode the box
        ' is disabled and cannot take focus.
        txtSyoshiki.Focus()
        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：書式名の変更
    '* 戻り値：
    '* 備考　：入力不可の場合、一覧を取消す
    '*******************************************************************************
    Private Sub txtSyoshiki_Validating(sender As Object, e As CancelEventArgs) Handles txtSyoshiki.Validating

        ' CheckString is given the box's MaxLength; when it returns False, cancelling the event
        ' keeps focus in the box until the text passes.
        If CheckString(Me, txtSyoshiki.Text, txtSyoshiki.MaxLength, "入力") = False Then
            e.Cancel = True
            Exit Sub
        End If


    End Sub

    '*******************************************************************************
    '* 処理　：書式一覧変更
    '* 戻り値：
    '* 備考　：選択を解除した場合の制御
    '*******************************************************************************
    Private Sub lstSyoshiki_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstSyoshiki.SelectedIndexChanged

        '********************************
        'コンボ未設定による誤動作を防ぐ
        '********************************
        If _LoadFlag Then Exit Sub

        ' Copies the chosen list entry into the name box, which InputCheck and the button handlers
        ' read as the form name.
        txtSyoshiki.Text = lstSyoshiki.Text

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：書式一覧ダブルクリック
    '* 戻り値：
    '* 備考　：選択を解除した場合の制御
    '*******************************************************************************
    Private Sub lstSyoshiki_DoubleClick(sender As Object, e As EventArgs) Handles lstSyoshiki.DoubleClick

        ' Next is visible only in 選択 mode, so double-clicking an entry acts as Next there and does
        ' nothing in 保存 mode.
        If btnNext.Enabled And btnNext.Visible Then
            Call btnNext_Click(btnNext, e)
        End If

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：書式一覧キー押下
    '* 戻り値：
    '* 備考　：選択を解除した場合の制御
    '*******************************************************************************
    Private Sub lstSyoshiki_KeyDown(sender As Object, e As KeyEventArgs) Handles lstSyoshiki.KeyDown

        ' Same shortcut as the double-click: Enter on the list triggers Next only when Next is
        ' enabled and shown.
        If e.KeyCode = Keys.Enter Then
            If btnNext.Enabled And btnNext.Visible Then
                Call btnNext_Click(btnNext, e)
            End If
        End If

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：OKボタンクリック：下書き保存
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        ' There is no Catch, so an error in the save steps propagates to the caller; Finally only
        ' restores the cursor.
        Try

            'Check
            If InputCheck() = False Then Exit Sub

            With ComShare.GL.Path
                ' Only a name other than 書式名 is checked, so saving under the current name skips
                ' this test; any other existing file whose SYSTEM GroupName is set counts as in
                ' use and blocks the save.
                If txtSyoshiki.Text <> 書式名 AndAlso System.IO.File.Exists(System.IO.Path.Combine(.P_XmlPass, txtSyoshiki.Text & ".xml")) Then
                    Dim TsutiSystem As New TsutiSystemMain
                    TsutiXml.LoadXML(System.IO.Path.Combine(.P_XmlPass, txtSyoshiki.Text & ".xml"), Nothing, Nothing, Nothing, Nothing, TsutiSystem, New String() {"SYSTEM"}, Nothing, -1)
                    If String.IsNullOrEmpty(TsutiSystem.SYSTEM.GroupName) = False Then
                        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._書式は既に他の人が使用中でしばらくお待ち下さい_, txtSyoshiki.Text)
                        Exit Sub
                    End If
                End If
            End With

            ' The choice between overwrite and new compares the name with the selected entry after
            ' StrConv to full-width. InputCheck has already selected a matching entry, so a typed
            ' "ABC" against a listed "ＡＢＣ" asks about overwriting.
            Dim IsVal As Boolean = False

            '********************
            '選択時の操作確認
            '********************
            If StrConv(txtSyoshiki.Text, vbWide) = StrConv(lstSyoshiki.Text, vbWide) And lstSyoshiki.SelectedIndex > -1 Then
                If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._選択した書式を上書きしますがよろしいですか_) = Windows.Forms.DialogResult.No Then

                    Exit Sub

                End If
            Else
                If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._書式を新規登録しますがよろしいですか_) = Windows.Forms.DialogResult.No Then

                    Exit Sub

                End If
            End If

            ' The steps below run in this order: back up the named form's master, clear its
            ' backup-table data, then either keep the loaded file or delete the target before
            ' writing.
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            '現在保存中の書式のマスターをバックアップ
            mdlCommon.BackupSyoshiki(txtSyoshiki.Text)

            '現在保存中のバックアップテーブル全ての関連データを削除
            mdlCommon.DeleteBackupData(txtSyoshiki.Text)

            ' When the name equals the form loaded in G_System, IsVal becomes True and the file is
            ' not deleted first. Otherwise G_System's GroupName is cleared and the target form is
            ' deleted before saving.
            If G_System.SYSTEM.TsutiName = txtSyoshiki.Text Then
                '起動中の書式のXML
                IsVal = True
            Else
                '他書式のXML
                G_System.SYSTEM.GroupName = String.Empty
                Call DeleteSyoshiki(txtSyoshiki.Text)
            End If

            ' IsVal tells SaveSyoshiki which of the two branches above was taken.
            Call SaveSyoshiki(txtSyoshiki.Text, IsVal)

            '終了
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._保存完了しました_)
            ' OK is the only result that reports a completed save.
            Me.DialogResult = Windows.Forms.DialogResult.OK

            Me.Close()


        Finally
            Me.Cursor = Cursors.Default
        End Try

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：キャンセルボタンクリック
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：戻るボタンクリック
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click

        ' Retry means going back a step, the same meaning btnNext_Click and lblGakisei_Click give
        ' to Retry from their child forms.
        Me.DialogResult = Windows.Forms.DialogResult.Retry
        Me.Close()

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：次へボタンクリック
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        'Check
        If InputCheck() = False Then Exit Sub

        ' The child form gets the chosen name and EnumSyoshikiKbn.Update; Using disposes it
        ' whether this form reopens or closes.
        Using F As New F_TsutiSakusei

            F.書式名 = txtSyoshiki.Text
            F.書式区分 = EnumSyoshikiKbn.Update

            ' Hidden rather than closed, so it can be shown again if the child returns Retry; any
            ' other result closes this form with Cancel.
            Me.Hide()

            If F.ShowDialog(Me) = DialogResult.Retry Then
                Me.Show()
                Exit Sub
            End If
        End Using

        '終了
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：削除ボタンクリック
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Try

            'Check
            If InputCheck() = False Then Exit Sub

            'Check
            Dim FileSyoshiki As String = System.IO.Path.Combine(ComShare.GL.Path.P_XmlPass, txtSyoshiki.Text & ".xml")

            ' In 選択 mode InputCheck has already copied the selected entry into the name box, so
            ' this is the selected form's file, and deletion needs it to exist.
            If System.IO.File.Exists(FileSyoshiki) = False Then

                ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._が存在しないため削除は出来ません_, "書式ファイル")
                txtSyoshiki.Focus()

                Exit Sub

            Else

                ' A set SYSTEM GroupName means the form is in use, and the refusal message shows
                ' that group name.
                Dim TsutiSystem As New TsutiSystemMain
                TsutiXml.LoadXML(FileSyoshiki, Nothing, Nothing, Nothing, Nothing, TsutiSystem, New String() {"SYSTEM"}, Nothing, -1)
                If String.IsNullOrEmpty(TsutiSystem.SYSTEM.GroupName) = False Then
                    ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.呼び出し元で使用中のため破棄することができません, TsutiSystem.SYSTEM.GroupName)
                    txtSyoshiki.Focus()
                    Exit Sub
                End If

            End If

            '削除の確認メッセージ
            If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._書式の全データが削除されます_よろしいですか_) = Windows.Forms.DialogResult.No Then

                Exit Sub

            End If

            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            Call DeleteSyoshiki(txtSyoshiki.Text)

            '削除したメッセージ
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._削除しました_)

            ' Reselects a neighbour of the removed entry. With 3 items and index 2 removed, 2 >=
            ' 2, so index 1 is selected; removing index 0 keeps index 0, now the former second
            ' item; removing the only item sets -1. InputCheck rejects this call when the enabled
            ' list has no selection.
            Dim cnt As Integer = lstSyoshiki.SelectedIndex
            lstSyoshiki.Items.RemoveAt(cnt)

            If cnt >= lstSyoshiki.Items.Count Then
                lstSyoshiki.SelectedIndex = lstSyoshiki.Items.Count - 1
            Else
                lstSyoshiki.SelectedIndex = cnt
            End If
            txtSyoshiki.Text = lstSyoshiki.Text

            '終了

        Catch ex As Exception
            ' A failure in the checks, the deletion or the list update ends here, and the error
            ' description is shown.
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._保存が出来ませんでした_, Err.Description)

        Finally
            Me.Cursor = Cursors.Default

        End Try

    End Sub


    ''' <summary>
    ''' Shown only in 選択 mode because ProcInit hides it for 保存. It opens F_WizardStep2 with the same
    ''' hide, return-on-Retry, otherwise-close-with-Cancel flow as btnNext_Click.
    ''' </summary>
    Private Sub lblGakisei_Click(sender As Object, e As EventArgs) Handles lblGakisei.Click

        'Check
        If InputCheck() = False Then Exit Sub

        '書式にグループ名が設定されている場合エラー
        Dim TsutiSystem2 As New TsutiSystemMain
        TsutiXml.LoadXML(System.IO.Path.Combine(ComShare.GL.Path.P_XmlPass, txtSyoshiki.Text & ".xml"), Nothing, Nothing, Nothing, Nothing, TsutiSystem2, New String() {"SYSTEM"}, Nothing, -1)
        ' A set GroupName means the form is in use, and the wizard is not opened.
        If String.IsNullOrEmpty(TsutiSystem2.SYSTEM.GroupName) = False Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.書式は既に他の人が使用中です)
            Exit Sub
        End If

        Using F As New F_WizardStep2

            F.書式名 = txtSyoshiki.Text

            Me.Hide()

            If F.ShowDialog(Me) = DialogResult.Retry Then
                Me.Show()
                Exit Sub
            End If
        End Using

        '終了
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

        Exit Sub

    End Sub

    '*******************************************************************************
    '* 処理　：入力チェック
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Function InputCheck() As Boolean

        '書式名未記入チェック
        If txtSyoshiki.Enabled Then
            ' In VB, comparing a String with Nothing treats Nothing as an empty string, so this
            ' catches an empty or all-space name; it applies only when the box is editable.
            If Trim(txtSyoshiki.Text) = Nothing Then

                ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._が入力されていません_, "書式名")
                txtSyoshiki.Focus()

                Return False

            End If
        End If

        ' In 保存 mode, a typed name that matches an entry after full-width conversion selects that
        ' entry, which btnOK_Click treats as an overwrite. In 選択 mode the selected entry's text
        ' becomes the name instead.
        If txtSyoshiki.Enabled Then
            '書式名入力の場合
            For cnt As Integer = 0 To lstSyoshiki.Items.Count - 1
                Dim S As String = lstSyoshiki.Items(cnt).Content.ToString
                If StrConv(S, vbWide) = StrConv(txtSyoshiki.Text, vbWide) Then
                    lstSyoshiki.SelectedIndex = cnt
                    Exit For
                End If
            Next
        ElseIf lstSyoshiki.Enabled Then
            '書式名一覧の場合
            txtSyoshiki.Text = lstSyoshiki.Text
        End If

        ' A disabled name box means the name comes only from the list, so a missing selection is
        ' reported against the list.
        If txtSyoshiki.Enabled = False Then
            '削除モードの場合
            If lstSyoshiki.Enabled And lstSyoshiki.SelectedIndex < 0 Then

                ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._が入力されていません_, "書式一覧")
                lstSyoshiki.Focus()

                Return False

            End If
        End If


        'ファイル名として不正な文字のチェック
        Dim s2 As String = txtSyoshiki.Text & ".xml"

        ' Appending ".xml" first tests the full file name the handlers will build; the first
        ' invalid character found is named in the message and ends the check.
        For Each c As Char In System.IO.Path.GetInvalidFileNameChars()
            If s2.IndexOf(c) > -1 Then

                ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._は使用できません_, c.ToString)
                If txtSyoshiki.Enabled Then txtSyoshiki.Focus()
                Return False

            End If
        Next

        'wizard中の書式チェック
        If System.IO.File.Exists(System.IO.Path.Combine(ComShare.GL.Path.P_XmlPass, txtSyoshiki.Text & ".xml")) Then

            Dim TsutiSystem As New TsutiSystemMain
            TsutiXml.LoadXML(System.IO.Path.Combine(ComShare.GL.Path.P_XmlPass, txtSyoshiki.Text & ".xml"), Nothing, Nothing, Nothing, Nothing, TsutiSystem, New String() {"SYSTEM"}, Nothing, -1)

            ' Forms with IsGroup = 1 are refused here, the same flag ProcInit uses to leave them
            ' out of the list; a typed name can still reach such a file, which this check stops.
            If TsutiSystem.SYSTEM.IsGroup = 1 Then

                ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._作成中の書式のため使用できません_)
                If txtSyoshiki.Enabled Then txtSyoshiki.Focus()

                Return False

            End If
        End If

        Return True

    End Function

    '*******************************************************************************
    '* 処理　：初期化
    '* 戻り値：
    '* 備考　：
    '*******************************************************************************
    Private Sub ProcInit()

        ' Save mode places the dialog 112 pixels below the owner, so an owner at (100, 50) puts it
        ' at (100, 162). This reads Me.Owner, so in this mode the form needs an owner.
        If 処理タイプ = EnumLoadSave.保存 Then
            Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + 112)
            lblGakisei.Visible = False
        Else
            lblGakisei.Visible = True
        End If

        'コーンボックスに書式一覧を読み込む
        Try
            ' Each *.xml file in the form folder is a candidate, and its SYSTEM section is loaded
            ' to read IsGroup.
            Dim FileList() As String = System.IO.Directory.GetFiles(ComShare.GL.Path.P_XmlPass, "*.xml")

            lstSyoshiki.Items.Clear()


            For Each filename As String In FileList

                Dim TsutiSystem As New TsutiSystemMain
                TsutiXml.LoadXML(filename, Nothing, Nothing, Nothing, Nothing, TsutiSystem, New String() {"SYSTEM"}, Nothing, -1)

                If TsutiSystem.SYSTEM.IsGroup = 1 Then
                    Continue For
                End If

                ' The list text is the file name without ".xml", and the handlers rebuild the path
                ' by appending ".xml".
                lstSyoshiki.Items.Add(System.IO.Path.GetFileNameWithoutExtension(filename))
            Next


            ' The layout for each mode is applied inside the Try. If reading the folder or a file
            ' throws, the exception is swallowed and these Visible and Enabled settings are not
            ' applied.
            Select Case 処理タイプ
                Case EnumLoadSave.選択
                    Text = "通知表作成ウィザード"
                    BackColor = Color.LemonChiffon
                    lblMsg2.Visible = False
                    lblMsg.Visible = True
                    btnOK.Visible = False
                    btnDelete.Visible = True
                    btnClose.Visible = False
                    btnNext.Visible = True
                    btnBack.Visible = True
                    txtSyoshiki.Enabled = False

                    'タイトルの設定
                    lblMsg.Text = "ひまわり先生" & ComShare.GL.clsGlobal.G_Nendo.ToString & vbNewLine & "通知表作成ウィザード" & vbNewLine & "STEP2 書式の選択"

                Case EnumLoadSave.保存
                    Text = "保存方法"
                    BackColor = Color.White
                    lblMsg2.Visible = True
                    lblMsg.Visible = False
                    btnOK.Visible = True
                    btnDelete.Visible = False
                    btnClose.Visible = True
                    btnNext.Visible = False
                    btnBack.Visible = False
                    txtSyoshiki.Enabled = True

            End Select


        Catch ex As Exception

        End Try


    End Sub

End Class
