''' <summary>
''' Records that one page's image is cleared. On click it works out the grade: 学年 is used, or the
''' global G_Gakunen when 学年 is -1. It fetches that page's settings object from G_Page. If the
''' property named by イメージ文言プロパティ already reads 設定済, it asks for confirmation first. It then writes
''' 未設定 and 2 into the named properties and sets the bound label's text. Next it calls UpdateEntity
''' for the figure named by 図形名, and clears, redraws and refreshes G_Panel only when the grade it
''' worked out is G_Gakunen. An empty property name skips the matching write.
''' </summary>
Public Class TsutiImageClearButton
    Inherits ComControl.ComButtonStandard

    ''' <summary>
    ''' -1 is a sentinel that makes the click handler fall back to the global G_Gakunen.
    ''' </summary>
    Private _Gakunen As Integer = -1
    Private _PageNo As Integer = 1
    Private _ImageText As String = ""
    Private _Setting As String = ""
    Private _EntityName As String = String.Empty
    Private _TextLabel As System.Windows.Forms.Label = Nothing

    ''' <summary>
    ''' 学年(見開き対応)
    ''' </summary>
    <System.ComponentModel.DefaultValue(-1)> _
    Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(ByVal value As Integer)
            _Gakunen = value
        End Set
    End Property

    ''' <summary>
    ''' ページ番号
    ''' </summary>
    <System.ComponentModel.DefaultValue(1)> _
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal value As Integer)
            _PageNo = value
        End Set
    End Property

    ''' <summary>
    ''' イメージ文言プロパティ
    ''' </summary>
    <System.ComponentModel.DefaultValue("")> _
    Public Property イメージ文言プロパティ() As String
        Get
            Return _ImageText
        End Get
        Set(ByVal value As String)
            _ImageText = value
        End Set
    End Property

    ''' <summary>
    ''' イメージ設定プロパティ
    ''' </summary>
    <System.ComponentModel.DefaultValue("")> _
    Public Property イメージ設定プロパティ() As String
        Get
            Return _Setting
        End Get
        Set(ByVal value As String)
            _Setting = value
        End Set
    End Property

    ''' <summary>
    ''' 図形名
    ''' </summary>
    <System.ComponentModel.DefaultValue("")> _
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(ByVal value As String)
            _EntityName = value
        End Set
    End Property

    ''' <summary>
    ''' 文言ラベル
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Windows.Forms.Label), "Nothing")> _
    Public Property 文言ラベル() As System.Windows.Forms.Label
        Get
            Return _TextLabel
        End Get
        Set(ByVal value As System.Windows.Forms.Label)
            _TextLabel = value
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        Dim gakunen As Integer
        Dim setting_info As Object
        Dim msg_value As String
        Dim def_point As Point

        ' Example: with 学年 = 3 and G_Gakunen = 2, page (3, ページ番号) is read and written, but the
        ' redraw at the end is skipped because 3 <> 2.
        If _Gakunen <> -1 Then
            gakunen = _Gakunen
        Else
            gakunen = G_Gakunen
        End If
        setting_info = G_Page.Item(gakunen, _PageNo)

        If Not String.IsNullOrEmpty(_ImageText) Then
            msg_value = DirectCast(GetProperty(setting_info, _ImageText), String)
            ' Only the exact string 設定済 triggers the prompt. Answering No leaves the settings,
            ' label and figure untouched, because nothing has been written yet.
            If msg_value = "設定済" Then
                If ComShare.MS.clsMsg.ShowMessage(FindForm(), ComShare.MS.clsMsg.メッセージID.確定の上書き確認) = System.Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If

        End If

        ' Every write comes after the prompt, so refusing it never leaves a half-cleared page.
        If Not String.IsNullOrEmpty(_ImageText) Then
            SetProperty(setting_info, _ImageText, "未設定")
        End If
        If Not String.IsNullOrEmpty(_Setting) Then
            SetProperty(setting_info, _Setting, 2)
        End If
        If 文言ラベル IsNot Nothing Then
            文言ラベル.Text = "未設定"
        End If


        ' Called for every grade, including one that is not displayed, so the figure data is
        ' updated even when no redraw follows.
        UpdateEntity(False, gakunen, False, _PageNo, _EntityName, False)

        ' The redraw is limited to a grade equal to G_Gakunen, and a missing panel also ends the
        ' handler here.
        If G_Panel Is Nothing OrElse gakunen <> G_Gakunen Then Exit Sub

        G_Panel.ClearSelection()
        def_point = New Point(0, 0)
        G_Panel.DrawEntity(def_point)

        G_Panel.Refresh()

    End Sub
End Class
