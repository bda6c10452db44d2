' Manages format groups stored as XML files in the folder GL.Path.P_XmlPass. ProcInit fills the
' list with every file whose SYSTEM section has IsGroup = 1. The radio buttons set the mode
' (create, change or ungroup) and relabel btnEdit. btnEdit_Click either opens F_GroupEdit for the
' typed name or calls DeleteGroup to ungroup it. The _LoadFlag field stops code-driven list
' selections from being copied back into the text box.
Imports ComClass
Imports ComLib
Imports ComLib.LIBCommon
Imports ComLib.LIBDB
Imports ComLib.LIBSprContrl
Imports ComLib.LIBMSG_NO
Imports ComLib.LIBRCom
Imports ComShare
Imports ComShare.GL
Imports ComShare.MS
Imports ComShare.DB
Imports ComShare.CO
Imports ComShare.SP
Imports ComShare.CN
Imports System.IO
Imports System.Xml

Public Class F_GroupManagement
    Inherits ComControl.ComForm
#Region " プロパティー"
    ''' <summary>
    ''' Starts True so list changes made while the form loads are ignored; it is cleared at the end
    ''' of the Load handler.
    ''' </summary>
    Private _LoadFlag As Boolean = True
#End Region

    Private Sub F_CLASS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.txtSyoshiki.Enabled = False
        Me.lstSyoshiki.Enabled = False
        Me.btnEdit.Text = "作成"
        Call Me.ProcInit()
        _LoadFlag = False
    End Sub

    Private Sub rdbType_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles rdbType1.CheckedChanged, rdbType2.CheckedChanged, rdbType3.CheckedChanged

        ' Create mode needs no existing group, so the list is disabled and its selection cleared.
        ' Change and ungroup modes need a list selection, which InputCheck enforces.
        If rdbType1.Checked Then
            Me.txtSyoshiki.Enabled = False
            Me.lstSyoshiki.Enabled = False
            Me.btnEdit.Text = "作成"
            lblMessage.Text = "新しい書式グループを作成します。"
            lstSyoshiki.SelectedIndex = -1
        Else
            Me.txtSyoshiki.Enabled = False
            Me.lstSyoshiki.Enabled = True
            If rdbType2.Checked Then
                Me.btnEdit.Text = "変更"
                lblMessage.Text = "作成した書式グループの内容（構成）を変更します。"
            Else
                Me.btnEdit.Text = "解除"
                lblMessage.Text = "作成した書式グループのグループ化を解除します。"
            End If
        End If
    End Sub

    Private Sub txtSyoshiki_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtSyoshiki.Validating

        ' Cancelling keeps focus in the text box until the name passes CheckString.
        If CheckString(Me, txtSyoshiki.Text, txtSyoshiki.MaxLength, "入力") = False Then
            e.Cancel = True
            Return
        End If

        ' Raised while the list is synced so lstSyoshiki_SelectedIndexChanged does not overwrite
        ' the text being typed.
        _LoadFlag = True

        ' If no item matches, the selection stays at -1, so a change or ungroup attempt then fails
        ' in InputCheck.
        lstSyoshiki.SelectedIndex = -1
        For i As Integer = 0 To lstSyoshiki.Items.Count - 1
            If lstSyoshiki.Items(i).ToString = txtSyoshiki.Text Then
                lstSyoshiki.SelectedIndex = i
                Exit For
            End If
        Next

        _LoadFlag = False
    End Sub

    Private Sub lstSyoshiki_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSyoshiki.SelectedIndexChanged
        If _LoadFlag Then Return
        Me.txtSyoshiki.Text = Me.lstSyoshiki.Text
    End Sub
    Private Sub lstSyoshiki_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSyoshiki.DoubleClick
        ' Double-click and Enter run the same action as the button, using the current mode.
        Call btnEdit_Click(Me.btnEdit, e)
    End Sub

    Private Sub lstSyoshiki_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstSyoshiki.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call btnEdit_Click(Me.btnEdit, e)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If InputCheck() = False Then Return

        If rdbType1.Checked OrElse rdbType2.Checked Then
            Using F = New F_GroupEdit
                F.グループ名 = txtSyoshiki.Text
                F.新規作成 = rdbType1.Checked

                ' This form stays hidden while the editor is open. A Retry result shows it again;
                ' any other result closes it with Cancel.
                Me.Hide()
                If F.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                    Me.Show()
                    Exit Sub
                End If
            End Using
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Else
            Call Me.DeleteGroup()
        End If
    End Sub

    Private Sub DeleteGroup()
        Dim fname As String

        Try
            ' The group file name comes from the text box, which holds the selected list item.
            fname = IO.Path.Combine(GL.Path.P_XmlPass, txtSyoshiki.Text & ".xml")
            If File.Exists(fname) = False Then
                MS.clsMsg.ShowMessage(Me, clsMsg.メッセージID.MSG_ID_152, "書式ファイル")
                txtSyoshiki.Focus()
                Return
            End If
            If clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.MSG_ID_213, "解除") = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            Dim X As New TsutiSystemMain
            ' Only the SYSTEM section is loaded, which is enough to read IsGroup and Children.
            TsutiXml.LoadXML(fname, Nothing, Nothing, Nothing, Nothing, X, New String() {"SYSTEM"}, Nothing, -1)

            Dim list As New List(Of String)

            If X.SYSTEM.IsGroup = 1 Then
                ' Children holds member names separated by tabs. Duplicates are dropped here and
                ' empty entries are skipped below, so "A\tA\t" updates only A.xml, once.
                Dim vals = X.SYSTEM.Children.Split(ControlChars.Tab)
                For Each val As String In vals
                    If list.Contains(val) = False Then
                        list.Add(val)
                    End If
                Next

                For Each val As String In list
                    If String.IsNullOrEmpty(val) Then
                        Continue For
                    End If
                    Dim fname2 = IO.Path.Combine(GL.Path.P_XmlPass, val & ".xml")
                    Dim doc = New XmlDocument
                    ' With no resolver, the document does not fetch external resources while
                    ' loading.
                    doc.XmlResolver = Nothing
                    doc.Load(fname2)
                    Dim root = doc.DocumentElement
                    Dim nodeList = root.GetElementsByTagName("GroupName")
                    ' Clearing the first GroupName element detaches the member file from the
                    ' group. If a member file is missing, Load throws and the catch block runs.
                    ' Members already saved stay cleared, and the group file is not deleted.
                    nodeList(0).InnerText = String.Empty
                    Dim fileInfo As New IO.FileInfo(fname2)
                    ' A read-only member file has its attributes reset so Save can overwrite it.
                    If (fileInfo.Attributes And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly Then
                        fileInfo.Attributes = IO.FileAttributes.Normal
                    End If
                    doc.Save(fname2)
                Next
            End If

            ' The group file is deleted only after all its members are released.
            Dim fi As New FileInfo(fname)
            If (fi.Attributes And IO.FileAttributes.ReadOnly) = IO.FileAttributes.ReadOnly Then
                fi.Attributes = IO.FileAttributes.Normal
            End If
            File.Delete(fname)
            MS.clsMsg.ShowMessage(Me, clsMsg.メッセージID.MSG_ID_514, "解除")
            'リストボックス数が1以上なので以下の処理は可能
            Dim index = lstSyoshiki.SelectedIndex
            ' The selection stays at the same position, or moves to the new last item. For
            ' example, removing index 2 from 3 items leaves 2 items, so index 1 is selected.
            lstSyoshiki.Items.RemoveAt(index)
            If index >= lstSyoshiki.Items.Count Then
                lstSyoshiki.SelectedIndex = lstSyoshiki.Items.Count - 1
            Else
                lstSyoshiki.SelectedIndex = index
            End If
            txtSyoshiki.Text = lstSyoshiki.Text
        Catch ex As Exception
            ' Any failure along the way is reported with the exception text.
            MS.clsMsg.ShowMessage(Me, clsMsg.メッセージID.MSG_ID_515, Err.Description, "解除")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function InputCheck() As Boolean
        ' Create mode skips the selection check because the editor opens for a new group.
        If rdbType1.Checked Then Return True
        If Me.lstSyoshiki.SelectedIndex = -1 Then
            clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.MSG_ID_150, "グループ名")
            Me.lstSyoshiki.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 画面の初期値を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ProcInit()
        ' Every XML file in the folder is read. Only those marked as groups are listed, each by
        ' its file name without the extension.
        Dim files = Directory.GetFiles(GL.Path.P_XmlPass, "*.xml")
        Me.lstSyoshiki.Items.Clear()
        For Each fname In files
            Dim X As New TsutiSystemMain
            TsutiXml.LoadXML(fname, Nothing, Nothing, Nothing, Nothing, X, New String() {"SYSTEM"}, Nothing, -1)
            If X.SYSTEM.IsGroup = 1 Then
                Me.lstSyoshiki.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fname))
            End If
        Next
    End Sub
End Class
