' A combo box that lists installed font families and writes the chosen font name to a named
' property of the page entity for the current year G_Gakunen. That property is FontName unless
' 図形プロパティ is changed. SetComboBox fills the list. SetInitialValue loads the current name and
' records it as the baseline for IsModified and Reset, using _Initialize to keep that load from
' being written back.
Imports System.ComponentModel
Imports ComControl

Public Class TsutiFontCombo
    Inherits ComClassicComboBox

#Region "変数定義"
    Private _Initialize As Boolean = False                  '初期化中Flag
    Private _InitialValue As String = String.Empty          '初期値
    Private _EntityProperty As String = "FontName"
    Private _EntityName As String = String.Empty            'エンティティー名称
    Private _PageNo As Integer = 1                              'ページ
    Private _RealTimeRedraw As Boolean = True                   'リアルタイム再描画設定
#End Region

    <DefaultValue("FontName")> _
    Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(ByVal value As String)
            _EntityProperty = value
        End Set
    End Property

    ''' <summary>
    '''  エンティティー名称
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue("")> _
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(ByVal value As String)
            _EntityName = value
        End Set
    End Property

    <DefaultValue(1)> _
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal value As Integer)
            _PageNo = value
        End Set
    End Property

    ''' <summary>
    ''' リアルタイム再描画設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DefaultValue(True)> _
    Public Property リアルタイム再描画() As Boolean
        Get
            Return _RealTimeRedraw
        End Get
        Set(ByVal value As Boolean)
            _RealTimeRedraw = value
        End Set
    End Property

    Protected Overrides Sub OnSelectedIndexChanged(ByVal e As System.EventArgs)
        MyBase.OnSelectedIndexChanged(e)

        '初期化中は、終了する（減ページ時の設定でエラー）
        If _Initialize = True Then Exit Sub

        'エンティティプロパティの設定
        If String.IsNullOrEmpty(_EntityProperty) = True Then Exit Sub
        ' Unlike the check box and size controls, this always passes G_Gakunen as the year and
        ' False for both the all-year and all-page flags; the value written is the displayed Text.
        SetSyosikiProperty(False, G_Gakunen, False, _PageNo, _EntityProperty, Me.Text, _EntityName, _RealTimeRedraw)
    End Sub

    ''' <summary>
    ''' フォント一覧の取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetComboBox()
        Using fcColls As New System.Drawing.Text.InstalledFontCollection

            ' Clearing first keeps repeated calls from duplicating entries; only families that
            ' have a regular style are added, and Using disposes the collection.
            Me.Items.Clear()
            For Each fc As FontFamily In fcColls.Families
                If fc.IsStyleAvailable(FontStyle.Regular) = True Then
                    Me.Items.Add(fc.Name)
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' 初期値取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetInitialValue()
        ' The baseline is taken before the early exits, so IsModified works even without a bound
        ' entity.
        _InitialValue = Me.Text

        If String.IsNullOrEmpty(_EntityProperty) = True Then Exit Sub

        Dim wkEntity As Object = G_Page(G_Gakunen, _PageNo)
        If wkEntity IsNot Nothing Then
            Try
                _Initialize = True
                ' While _Initialize is True, any SelectedIndexChanged raised by this assignment
                ' skips the write back; a read or conversion failure is swallowed and the earlier
                ' baseline remains.
                Me.Text = CStr(GetProperty(wkEntity, _EntityProperty))
                _InitialValue = Me.Text

            Catch ex As Exception

            Finally
                _Initialize = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 変更有無の判定
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Public Function IsModified() As Boolean
        If _InitialValue = Me.Text Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Control値の復元
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Reset()
        ' If this changes the selection, OnSelectedIndexChanged writes the restored name, since
        ' _Initialize is False here.
        Me.Text = _InitialValue
    End Sub

End Class
