''' <summary>
''' Creates a group (新規作成) or changes its members: the group file holds SYSTEM/IsGroup = 1 and
''' the member names tab-separated in Children; each member holds the group's name in GroupName.
''' OK closes the caller too; Retry (戻る) returns to it.
''' </summary>
Public Class F_GroupEdit
    Inherits ComControl.ComForm

    Public Property グループ名 As String = String.Empty
    Public Property 新規作成 As Boolean = True

    ''' <summary>Members when the form opened.</summary>
    Private ReadOnly _Members As New List(Of String)

    Private Sub F_CLASS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = If(新規作成, "書式グループの作成", "書式グループの変更")
        txtGroup.Text = グループ名
        txtGroup.Enabled = 新規作成
        ' Layouts only, either free or already in this group.
        For Each fname In Directory.GetFiles(GL.Path.P_XmlPass, "*.xml")
            Dim name = Path.GetFileNameWithoutExtension(fname)
            Dim X As New TsutiSystemMain
            TsutiXml.LoadXML(fname, Nothing, Nothing, Nothing, Nothing, X, New String() {"SYSTEM"}, Nothing, -1)
            If X.SYSTEM.IsGroup = 1 OrElse (X.SYSTEM.GroupName <> "" AndAlso X.SYSTEM.GroupName <> グループ名) Then Continue For
            If X.SYSTEM.GroupName <> "" Then _Members.Add(name)
            chkSyoshiki.Items.Add(name, X.SYSTEM.GroupName <> "")
        Next
    End Sub

    Private Sub txtGroup_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtGroup.Validating
        If CheckString(Me, txtGroup.Text, txtGroup.MaxLength, "入力") = False Then e.Cancel = True
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.DialogResult = Windows.Forms.DialogResult.Retry
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mode = If(新規作成, "作成", "変更")
        If InputCheck() = False Then Return
        If clsMsg.ShowMessage(Me, clsMsg.メッセージID.MSG_ID_213, mode) = Windows.Forms.DialogResult.No Then Return
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim name = txtGroup.Text
            Dim members = chkSyoshiki.CheckedItems.Cast(Of String).ToList
            ' The group file comes first, so that 解除 can undo a change that fails part way.
            Dim X As New TsutiSystemMain
            X.SYSTEM.TsutiName = name
            X.SYSTEM.IsGroup = 1
            X.SYSTEM.Children = String.Join(ControlChars.Tab, members)
            Dim xml As New TsutiXml
            X.WriteXML(xml)
            xml.SaveXML(TsutiXml.GetXmlFileName(False, name))
            For Each val As String In members.Except(_Members)
                SetGroupName(val, name)
            Next
            For Each val As String In _Members.Except(members)
                SetGroupName(val, String.Empty)
            Next
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.MSG_ID_514, mode)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.MSG_ID_515, Err.Description, mode)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>Writes the member's SYSTEM/GroupName, as F_GroupManagement.DeleteGroup clears it.</summary>
    Private Sub SetGroupName(ByVal name As String, ByVal value As String)
        Dim fname = Path.Combine(GL.Path.P_XmlPass, name & ".xml")
        Dim doc As New XmlDocument With {.XmlResolver = Nothing}
        doc.Load(fname)
        doc.DocumentElement.GetElementsByTagName("GroupName")(0).InnerText = value
        Dim fi As New FileInfo(fname)
        If (fi.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then fi.Attributes = FileAttributes.Normal
        doc.Save(fname)
    End Sub

    Private Function InputCheck() As Boolean
        If Trim(txtGroup.Text) = "" Then
            clsMsg.ShowMessage(Me, clsMsg.メッセージID._が入力されていません_, "グループ名")
            txtGroup.Focus()
            Return False
        End If
        For Each c As Char In Path.GetInvalidFileNameChars()
            If txtGroup.Text.IndexOf(c) > -1 Then
                clsMsg.ShowMessage(Me, clsMsg.メッセージID._は使用できません_, c.ToString)
                txtGroup.Focus()
                Return False
            End If
        Next
        ' A new group must not overwrite a layout or another group.
        If 新規作成 AndAlso File.Exists(TsutiXml.GetXmlFileName(False, txtGroup.Text)) Then
            clsMsg.ShowMessage(Me, clsMsg.メッセージID._は使用できません_, txtGroup.Text)
            txtGroup.Focus()
            Return False
        End If
        If chkSyoshiki.CheckedItems.Count = 0 Then
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.MSG_ID_150, "書式")
            chkSyoshiki.Focus()
            Return False
        End If
        Return True
    End Function
End Class
