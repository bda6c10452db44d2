''' <summary>
''' Lets the user pick an image file and records it as one page's image setting. On click it shows
''' an OpenFileDialog that starts at the desktop and is filtered to gif, jpg, jpeg, bmp and png
''' files; Cancel changes nothing. Otherwise it works out the grade (学年, or G_Gakunen when 学年 is -1)
''' and fetches that page's settings object from G_Page. Into the properties named by the three name
''' properties it writes the chosen path, 設定済 and 1, skipping any whose name is empty, and it sets
''' the bound label. It then calls UpdateEntity for 図形名 and redraws G_Panel only for the grade
''' currently shown, mirroring the clear button, which writes 未設定 and 2.
''' </summary>
Public Class TsutiImageOpenButton
    Inherits ComControl.ComButtonStandard

    ''' <summary>
    ''' -1 makes the click handler use the global G_Gakunen instead of a fixed grade.
    ''' </summary>
    Private _Gakunen As Integer = -1
    Private _PageNo As Integer = 1
    Private _ImageFileName As String = ""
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
    ''' イメージファイル名プロパティ
    ''' </summary>
    <System.ComponentModel.DefaultValue("")> _
    Public Property イメージファイル名プロパティ() As String
        Get
            Return _ImageFileName
        End Get
        Set(ByVal value As String)
            _ImageFileName = value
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
        ' The dialog is created before the Try, so the Finally disposes it on every exit,
        ' including the two Exit Sub paths inside the Try.
        Dim image_file_dlg As System.Windows.Forms.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Dim gakunen As Integer
        Dim setting_info As Object
        Dim def_point As Point

        Try

            image_file_dlg.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            image_file_dlg.Filter = "イメージファイル(*.gif;*.jpg;*.jpeg;*.bmp;*.png)|*.gif;*.jpg;*.jpeg;*.bmp;*.png"
            image_file_dlg.FilterIndex = 1
            image_file_dlg.Title = "画像ファイルを選択してください。"
            ' With CheckFileExists set, the dialog refuses a typed name for a file that does not
            ' exist, so FileName names an existing file once the dialog returns OK.
            image_file_dlg.CheckFileExists = True

            ' The grade and settings lookup come after the dialog, so cancelling touches neither
            ' G_Page nor the label.
            If image_file_dlg.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub

            If _Gakunen <> -1 Then
                gakunen = _Gakunen
            Else
                gakunen = G_Gakunen
            End If
            setting_info = G_Page.Item(gakunen, _PageNo)

            ' Unlike the clear button, this path has no overwrite prompt: an entry that already
            ' reads 設定済 gets the new path at once.
            If Not String.IsNullOrEmpty(_ImageFileName) Then
                SetProperty(setting_info, _ImageFileName, image_file_dlg.FileName)
            End If

            If Not String.IsNullOrEmpty(_ImageText) Then
                SetProperty(setting_info, _ImageText, "設定済")
            End If
            If Not String.IsNullOrEmpty(_Setting) Then
                SetProperty(setting_info, _Setting, 1)
            End If
            If 文言ラベル IsNot Nothing Then
                文言ラベル.Text = "設定済"
            End If


            ' UpdateEntity receives the same grade and page that were just written, whether or not
            ' that grade is on screen.
            UpdateEntity(False, gakunen, False, _PageNo, _EntityName, False)

            ' As in the clear button, a page of another grade is saved and passed to UpdateEntity
            ' but not redrawn here.
            If G_Panel Is Nothing OrElse gakunen <> G_Gakunen Then Exit Sub

            G_Panel.ClearSelection()
            def_point = New Point(0, 0)
            G_Panel.DrawEntity(def_point)

            G_Panel.Refresh()

        Finally
            If image_file_dlg IsNot Nothing Then
                image_file_dlg.Dispose()
            End If
        End Try
    End Sub
End Class
