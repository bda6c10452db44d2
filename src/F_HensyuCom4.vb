' Sets up a sub-form for one report page (2, 3 or 4 per the case comments) that edits how child
' information is laid out. Load picks two named entities from the current grade's entity set,
' binds them to two preview panels, and fills the even-spacing combo from the page's stored
' setting. Changing the combo writes the setting back and calls UpdateEntity for the page.
' _LoadFlag keeps the combo handler from writing while Load is still filling the form.
Option Strict On
Option Explicit On

Public Class F_HensyuCom4
    Inherits TsutiSubForm
    Public Property ページ番号 As Integer
    Private _ENT1 As Entity
    Private _ENT2 As Entity
    Private _LoadFlag As Boolean = True
    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Lines the form up with the owner's left edge and makes both bottom edges meet: Y = owner
        ' top + (owner height − own height).
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))
        '-----プレビュー部にEntityをセット-----
        'エンティティー名取得
        Select Case Me.ページ番号
            Case 2 '学習
                _ENT1 = G_Entities(G_Gakunen).Find("学習_児童情報")
                _ENT2 = G_Entities(G_Gakunen).Find("学習_学期名")
            Case 3 '生活
                _ENT1 = G_Entities(G_Gakunen).Find("生活_児童情報")
                _ENT2 = G_Entities(G_Gakunen).Find("生活_学期名")
            Case 4 '修了証
                _ENT1 = G_Entities(G_Gakunen).Find("修了証_児童情報")
                _ENT2 = G_Entities(G_Gakunen).Find("修了証_学期名")
        End Select
        Call SetEntityName(Me.ページ番号, "")
        '各オブジェクトの値セット
        Call InitializeSet()
        ' Set again because InitializeSet runs before this line; it stays True until the previews
        ' are wired, so filling and selecting in the combo below is ignored by
        ' cmb_SelectedIndexChanged.
        _LoadFlag = True

        '均等割付コンボボックス
        Me.cmbKintoWari.Items.Clear()

        For Each Scale1 As String In New String() {"児童名均等割付なし", _
                                                   "児童名均等割付(前後余白なし)", _
                                                   "児童名均等割付(前後余白1文字)", _
                                                   "児童名均等割付(前後余白2文字)", _
                                                   "児童名均等割付(前後余白3文字)", _
                                                   "児童名均等割付(前後余白4文字)", _
                                                   "児童名均等割付(前後余白5文字)", _
                                                   "児童名均等割付(前後余白6文字)", _
                                                   "児童名均等割付(前後余白7文字)", _
                                                   "児童名均等割付(前後余白8文字)"}
            Me.cmbKintoWari.Items.Add(Scale1)
        Next

        ' The stored value is one less than the combo index: −1 selects index 0 (no spacing), 0
        ' selects "no margin", and 2 selects index 3, the two-character margin.
        Select Case Me.ページ番号
            Case 2 '学習
                Me.cmbKintoWari.SelectedIndex = G_Page(G_Gakunen).GAKUSYU.JidoInfo.KintoWarituke + 1
            Case 3 '生活
                Me.cmbKintoWari.SelectedIndex = G_Page(G_Gakunen).SEIKATSU.JidoInfo.KintoWarituke + 1
            Case 4 '修了証
                Me.cmbKintoWari.SelectedIndex = G_Page(G_Gakunen).SYURYOSYO.JidoInfo.KintoWarituke + 1
        End Select

        Me.pnlPreview1.Entity1 = _ENT1
        Me.pnlPreview2.Entity1 = _ENT2
        ' Raised after both panels have their entity, so the previews show the current data as
        ' soon as the form opens.
        _ENT1.RaiseUpdatedEvent()
        _ENT2.RaiseUpdatedEvent()
        _LoadFlag = False
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click

        Try
            Cursor.Current = Cursors.WaitCursor
            Me.Close()
        Catch ex As System.Exception
        Finally
            ' In Finally, so the default cursor comes back even if Close throws.
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the combined grade/class box exclusive of the separate grade and class boxes.
    ''' Unchecking one here fires this handler again, but that call finds the box unchecked and
    ''' changes nothing, so it does not loop.
    ''' </summary>
    Private Sub chkComJidoInfoGakunenkumi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkComJidoInfoGakunenkumi.CheckedChanged, chkGakunenUmu.CheckedChanged, chkKumiUmu.CheckedChanged

        If sender Is Me.chkComJidoInfoGakunenkumi Then
            If Me.chkComJidoInfoGakunenkumi.Checked Then
                Me.chkGakunenUmu.Checked = False
                Me.chkKumiUmu.Checked = False
            End If
        ElseIf sender Is Me.chkGakunenUmu Then
            If Me.chkGakunenUmu.Checked Then
                Me.chkComJidoInfoGakunenkumi.Checked = False
            End If
        Else
            If Me.chkKumiUmu.Checked Then
                Me.chkComJidoInfoGakunenkumi.Checked = False
            End If
        End If

    End Sub

    Private Sub cmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbKintoWari.SelectedIndexChanged
        If _LoadFlag = True Then Return
        Select Case Me.ページ番号
            Case 2 '学習
                ' Reverses the +1 from Load: index 0 stores −1, and index 9 stores 8.
                G_Page(G_Gakunen).GAKUSYU.JidoInfo.KintoWarituke = Me.cmbKintoWari.SelectedIndex - 1
            Case 3 '生活
                G_Page(G_Gakunen).SEIKATSU.JidoInfo.KintoWarituke = Me.cmbKintoWari.SelectedIndex - 1
            Case 4 '修了証
                G_Page(G_Gakunen).SYURYOSYO.JidoInfo.KintoWarituke = Me.cmbKintoWari.SelectedIndex - 1
        End Select
        ' Runs only after the new value is stored, passing the page number with the name pattern
        ' for this page's child-information entity.
        Call UpdateEntity(False, G_Gakunen, False, Me.ページ番号, "{P}_児童情報", True)
    End Sub

End Class
