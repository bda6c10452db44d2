' Dialog that edits the settings of one named drawing entity and shows it in a preview panel. On
' Load it places itself at the owner's lower-left edge and looks the entity up by 図形名 in the
' current grade's collection. It then sets up the entity name and the initial values, applies the
' Syoken restriction, gives the entity to pnlPreview and raises its update event. _LoadFlag stays
' True until all of this has finished. The type radio button switches between two groups of
' per-item fields.
Option Explicit On

Imports System.Windows.Forms
Imports ComControl

Public Class F_HensyuSei3
    Inherits TsutiSubForm

#Region " プロパティ "

    ''' <summary>ページ番号</summary>
    Public Property ページ番号() As Integer
    ''' <summary>図形名</summary>
    Public Property 図形名() As String

    ''' <summary>全ての罫線ＥＮＴ</summary>
    Private _ENT As Entity
    ''' <summary>読み込み中フラグ</summary>
    Private _LoadFlag As Boolean = True

#End Region

#Region "PreviewPanelイベント"

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Aligns this form's bottom edge with the owner's bottom edge. For example, an owner at
        ' Y=100 with Height 600 and this form's Height 200 gives Y=100+(600-200)=500, so both
        ' forms end at 700.
        Me.Location = New Point(Me.Owner.Location.X, Me.Owner.Location.Y + (Me.Owner.Height - Me.Height))

        '対象項目を取得
        _ENT = G_Entities(G_Gakunen).Find(図形名)

        ''図形表示用
        Call SetEntityName(ページ番号, "")

        '各設定値を初期セット
        Call InitializeSet()

        'コントロールの使用可不可をセット
        If G_Page(G_Gakunen).GAKUSYU.Gaikokugo.KantenType = EnumKantenType.Syoken Then
            ' These run after InitializeSet, so the disabling still holds if a CheckedChanged
            ' during initialisation enabled the boxes. Toggling rdbSeiKantenType1 later sets
            ' Enabled from the radio state again.
            chkSeiHyojiUmu1.Enabled = False ' 知識・技能
            chkSeiHyojiUmu2.Enabled = False ' 思考・判断・表現
            chkSeiHyojiUmu3.Enabled = False ' 主体的に学習に取り組む態度
        End If

        'pnlSetに設定
        pnlPreview.Entity1 = _ENT

        ' Raised only after the entity has been handed to pnlPreview, so the notification comes
        ' once the preview holds it.
        _ENT.RaiseUpdatedEvent()

        '読込終了
        _LoadFlag = False
    End Sub

#End Region

#Region "タブ１"
    ''' <summary>
    ''' CheckedChanged fires both when the button becomes checked and when it becomes unchecked, so
    ''' this one handler covers both states. Groups 1–3 and group 4 always get opposite visibility.
    ''' </summary>
    Private Sub rdbSeiKantenType_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSeiKantenType1.CheckedChanged
        Dim tmpbool As Boolean = rdbSeiKantenType1.Checked
        '項目別設定
        lblSeiTitle1.Visible() = tmpbool
        txtSeiTitle1.Visible() = tmpbool
        lblSeiMojiSu1.Visible() = tmpbool
        txtSeiMojiSu1.Visible() = tmpbool
        lblSeiTitleFontSize1.Visible() = tmpbool
        txtSeiTitleFontSize1.Visible() = tmpbool
        lblSeiFontSize1.Visible() = tmpbool
        txtSeiFontSize1.Visible() = tmpbool

        lblSeiTitle2.Visible() = tmpbool
        txtSeiTitle2.Visible() = tmpbool
        lblSeiMojiSu2.Visible() = tmpbool
        txtSeiMojiSu2.Visible() = tmpbool
        lblSeiTitleFontSize2.Visible() = tmpbool
        txtSeiTitleFontSize2.Visible() = tmpbool
        lblSeiFontSize2.Visible() = tmpbool
        txtSeiFontSize2.Visible() = tmpbool

        lblSeiTitle3.Visible() = tmpbool
        txtSeiTitle3.Visible() = tmpbool
        lblSeiMojiSu3.Visible() = tmpbool
        txtSeiMojiSu3.Visible() = tmpbool
        lblSeiTitleFontSize3.Visible() = tmpbool
        txtSeiTitleFontSize3.Visible() = tmpbool
        lblSeiFontSize3.Visible() = tmpbool
        txtSeiFontSize3.Visible() = tmpbool

        lblSeiTitle4.Visible() = Not tmpbool
        txtSeiTitle4.Visible() = Not tmpbool
        lblSeiMojiSu4.Visible() = Not tmpbool
        txtSeiMojiSu4.Visible() = Not tmpbool
        lblSeiTitleFontSize4.Visible() = Not tmpbool
        txtSeiTitleFontSize4.Visible = Not tmpbool
        lblSeiFontSize4.Visible() = Not tmpbool
        txtSeiFontSize4.Visible() = Not tmpbool

        '項目の表示
        chkSeiHyojiUmu1.Enabled = tmpbool
        chkSeiHyojiUmu2.Enabled = tmpbool
        chkSeiHyojiUmu3.Enabled = tmpbool

    End Sub

    ''' <summary>
    ''' クリックイベント（閉じるボタン）
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' Finally restores the default cursor whether or not Close throws.
            Cursor.Current = Cursors.WaitCursor
            'ウィンドウを閉じる
            Me.Close()
        Catch ex As Exception

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
#End Region


#Region "タブ３"

    Private Sub txtSeiMojiSu2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSeiMojiSu2.ValueChanged

    End Sub

#End Region

End Class
