' A check box that shows one of two bitmaps as its image, enables or disables up to nine related
' controls from its checked state, unchecks up to three linked check boxes when it becomes
' checked, and writes its checked state to a named property through SetSyosikiProperty.
' SetInitialValue reads the starting state from the entity returned by G_Page and records it as
' the baseline that IsModified and Reset compare against. The _Initialize flag is raised only
' inside SetInitialValue. It lets OnCheckedChanged update images and linked controls without
' writing the value back. SetBackgroundImage runs again on every image, size or checked change.
Imports System.ComponentModel
Imports ComControl

Public Class TsutiCheckBox
    Inherits ComCheckBox

#Region "定数定義"
#End Region

#Region "変数定義"
    ''' <summary>
    ''' Slots behind 関連コントロール1 to 9, matched by index; Nothing slots are skipped wherever the list
    ''' is walked.
    ''' </summary>
    Private _RelatedControls As New List(Of Control)        '関連コントロール
    ''' <summary>
    ''' Slots behind 連動コントロール1 to 3; each entry that is not Nothing is unchecked when this box
    ''' becomes checked.
    ''' </summary>
    Private _OffControls As New List(Of TsutiCheckBox)      '連動コントロール

    ''' <summary>
    ''' Set True only while SetInitialValue loads a value, so that OnCheckedChanged skips the
    ''' SetSyosikiProperty write; the Finally block there resets it.
    ''' </summary>
    Protected _Initialize As Boolean = False                    '初期化中Flag
    ''' <summary>
    ''' Baseline for IsModified and Reset, taken from Checked in SetInitialValue.
    ''' </summary>
    Protected _initialValue As Boolean = False
#End Region

    Public Sub New()
        ' Pre-filling both lists with Nothing gives each indexed property a slot to read and
        ' assign; List.Item on a missing index throws ArgumentOutOfRangeException.
        For wkIndex As Integer = 0 To 9
            _RelatedControls.Add(Nothing)
        Next
        For wkIndex As Integer = 0 To 2
            _OffControls.Add(Nothing)
        Next
    End Sub

#Region "プロパティ定義"
    Private _OnImage As System.Drawing.Bitmap = Nothing
    Private _OffImage As System.Drawing.Bitmap = Nothing
    <DefaultValue(GetType(System.Drawing.Bitmap), "Nothing")> _
    Public Property ONイメージ() As System.Drawing.Bitmap
        Get
            Return _OnImage
        End Get
        Set(ByVal value As System.Drawing.Bitmap)
            Dim wkNewImage As System.Drawing.Bitmap = Nothing
            ' The setter keeps its own copy of the bitmap and disposes its previous copy, so the
            ' caller's bitmap is never disposed here; assigning Nothing makes SetBackgroundImage
            ' leave the last drawn image in place.
            If value IsNot Nothing Then wkNewImage = New System.Drawing.Bitmap(value)
            If _OnImage IsNot Nothing Then _OnImage.Dispose()
            _OnImage = wkNewImage

            SetBackgroundImage()
        End Set
    End Property

    <DefaultValue(GetType(System.Drawing.Bitmap), "Nothing")> _
    Public Property OFFイメージ() As System.Drawing.Bitmap
        Get
            Return _OffImage
        End Get
        Set(ByVal value As System.Drawing.Bitmap)
            Dim wkNewImage As System.Drawing.Bitmap = Nothing
            ' Same copy-and-dispose rule as ONイメージ.
            If value IsNot Nothing Then wkNewImage = New System.Drawing.Bitmap(value)
            If _OffImage IsNot Nothing Then _OffImage.Dispose()
            _OffImage = wkNewImage

            SetBackgroundImage()
        End Set
    End Property

    ''' <summary>
    ''' A value of -1 makes SetInitialValue take the year from G_Gakunen; OnCheckedChanged passes
    ''' the raw value, -1 included, to SetSyosikiProperty.
    ''' </summary>
    Protected _Gakunen As Integer = -1
    <DefaultValue(-1)> _
    Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(ByVal value As Integer)
            _Gakunen = value
        End Set
    End Property

    Protected _PageNo As Integer = 1
    <DefaultValue(1)> _
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal value As Integer)
            _PageNo = value
        End Set
    End Property

    Protected _AllGakunen As Boolean = False
    <DefaultValue(False)> _
    Public Property 全学年更新対象() As Boolean
        Get
            Return _AllGakunen
        End Get
        Set(ByVal value As Boolean)
            _AllGakunen = value
        End Set
    End Property

    Protected _AllPage As Boolean = False
    <DefaultValue(False)> _
    Public Property 全ページ更新対象() As Boolean
        Get
            Return _AllPage
        End Get
        Set(ByVal value As Boolean)
            _AllPage = value
        End Set
    End Property

    ''' <summary>
    ''' リアルタイム再描画設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected _RealTimeRedraw As Boolean = True
    <DefaultValue(True)> _
    Public Property リアルタイム再描画() As Boolean
        Get
            Return _RealTimeRedraw
        End Get
        Set(ByVal value As Boolean)
            _RealTimeRedraw = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール1() As Control
        Get
            Return _RelatedControls.Item(0)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(0) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール2() As Control
        Get
            Return _RelatedControls.Item(1)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(1) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール3() As Control
        Get
            Return _RelatedControls.Item(2)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(2) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール4() As Control
        Get
            Return _RelatedControls.Item(3)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(3) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール5() As Control
        Get
            Return _RelatedControls.Item(4)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(4) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール6() As Control
        Get
            Return _RelatedControls.Item(5)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(5) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール7() As Control
        Get
            Return _RelatedControls.Item(6)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(6) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール8() As Control
        Get
            Return _RelatedControls.Item(7)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(7) = value
        End Set
    End Property

    <DefaultValue(GetType(System.Windows.Forms.Control), "Nothing")> _
    Public Property 関連コントロール9() As Control
        Get
            Return _RelatedControls.Item(8)
        End Get
        Set(ByVal value As Control)
            _RelatedControls.Item(8) = value
        End Set
    End Property

    <DefaultValue(GetType(TsutiCheckBox), "Nothing")> _
    Public Property 連動コントロール1() As TsutiCheckBox
        Get
            Return _OffControls.Item(0)
        End Get
        Set(ByVal value As TsutiCheckBox)
            _OffControls.Item(0) = value
        End Set
    End Property

    <DefaultValue(GetType(TsutiCheckBox), "Nothing")> _
    Public Property 連動コントロール2() As TsutiCheckBox
        Get
            Return _OffControls.Item(1)
        End Get
        Set(ByVal value As TsutiCheckBox)
            _OffControls.Item(1) = value
        End Set
    End Property

    <DefaultValue(GetType(TsutiCheckBox), "Nothing")> _
    Public Property 連動コントロール3() As TsutiCheckBox
        Get
            Return _OffControls.Item(2)
        End Get
        Set(ByVal value As TsutiCheckBox)
            _OffControls.Item(2) = value
        End Set
    End Property

#Region "エンティティープロパティー"
    Protected _EntityProperty As String = String.Empty              'プロパティー名
    <DefaultValue("")> _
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
    Protected _EntityName As String = String.Empty                  'エンティティー名称
    <DefaultValue("")> _
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(ByVal value As String)
            _EntityName = value
        End Set
    End Property
#End Region
#End Region

#Region "メソッド定義"
    ''' <summary>
    ''' The background bitmap is drawn at the control's exact size, so it is rebuilt whenever the
    ''' size changes.
    ''' </summary>
    Protected Overrides Sub OnSizeChanged(ByVal e As System.EventArgs)
        MyBase.OnSizeChanged(e)

        SetBackgroundImage()
    End Sub

    ''' <summary>
    ''' Order matters here. The image and dependent controls update, and linked boxes are cleared,
    ''' before the early exits, so these steps also run during initialization. Only the property
    ''' write is skipped then, or when 図形プロパティ is empty.
    ''' </summary>
    Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
        MyBase.OnCheckedChanged(e)

        SetBackgroundImage()

        '関連するコントロールのEnabledを設定
        For Each wkControl As Control In _RelatedControls
            If wkControl IsNot Nothing Then
                ' Related controls follow the checked state. A related TsutiCheckBox or
                ' TsutiRadioButtonInt then re-applies its own related controls. For example, if A
                ' lists B and B lists C, unchecking A disables B, and B.RelatedControlEnabled then
                ' disables C whatever B's checked state.
                wkControl.Enabled = Me.Checked
                If TypeOf wkControl Is TsutiCheckBox Then
                    Dim wkCheckBox As TsutiCheckBox = CType(wkControl, TsutiCheckBox)
                    wkCheckBox.RelatedControlEnabled()
                ElseIf TypeOf wkControl Is TsutiRadioButtonInt Then
                    Dim wkRadio As TsutiRadioButtonInt = CType(wkControl, TsutiRadioButtonInt)
                    wkRadio.RelatedControlEnabled()
                End If
            End If
        Next

        '連動するコントロールのクリア
        If Me.Checked = True Then
            For Each wkCheck As TsutiCheckBox In _OffControls
                If wkCheck IsNot Nothing Then
                    ' Each cleared box runs its own OnCheckedChanged. Clearing happens only on
                    ' checking, so two boxes listing each other do not loop: checking A unchecks
                    ' B, and B's handler clears nothing.
                    wkCheck.Checked = False
                End If
            Next
        End If

        '初期化中は、終了する（減ページ時の設定でエラー）
        If _Initialize = True Then Exit Sub

        'エンティティプロパティの設定
        If String.IsNullOrEmpty(_EntityProperty) = True Then Exit Sub
        ' Passes this control's year, page and all-year/all-page flags unchanged, together with
        ' the new Checked value.
        SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, Me.Checked, _EntityName, _RealTimeRedraw)
    End Sub

    ''' <summary>
    ''' 初期値の設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Sub SetInitialValue(ByVal blnMain As Boolean)
        ' The baseline is recorded before any early exit, so IsModified and Reset work even when
        ' no property name is set or no entity is found.
        _initialValue = Me.Checked

        If String.IsNullOrEmpty(_EntityProperty) = True Then Exit Sub

        Dim wkGakunen As Integer
        ' For example, 学年 -1 with G_Gakunen 2 and ページ番号 1 looks up G_Page(2, 1).
        If _Gakunen <> -1 Then
            wkGakunen = _Gakunen
        Else
            wkGakunen = G_Gakunen
        End If
        Dim wkEntity As Object = G_Page(wkGakunen, _PageNo)
        If wkEntity IsNot Nothing Then
            Try
                _Initialize = True
                ' If reading the property or CBool fails, the exception is swallowed and Checked
                ' and the baseline keep the values they held at that point.
                Me.Checked = CBool(GetProperty(wkEntity, _EntityProperty))
                _initialValue = Me.Checked

                ' Called explicitly so that images, related controls and linked boxes are applied
                ' even when the loaded value equals the current one; _Initialize still blocks the
                ' write back.
                OnCheckedChanged(EventArgs.Empty)

            Catch ex As Exception

            Finally
                _Initialize = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlike OnCheckedChanged, this also honors this control's own Enabled state: when it is
    ''' disabled, every related control is disabled regardless of Checked. It does not cascade any
    ''' further.
    ''' </summary>
    Public Sub RelatedControlEnabled()
        '関連するコントロールのEnabledを設定
        For Each wkControl As Control In _RelatedControls
            If wkControl IsNot Nothing Then
                If Me.Enabled = True Then
                    wkControl.Enabled = Me.Checked
                Else
                    wkControl.Enabled = False
                End If
            End If
        Next
    End Sub

    Private Sub SetBackgroundImage()
        ' Both images are needed, and a zero width or height would make the Bitmap constructor
        ' throw; in either case the current Image is left as it is.
        If _OnImage Is Nothing OrElse _OffImage Is Nothing Then Exit Sub
        If Me.Size.Width <= 0 OrElse Me.Size.Height <= 0 Then Exit Sub

        ' A new bitmap is created on each call, so the previous generated image is disposed before
        ' it is replaced.
        If Me.Image IsNot Nothing Then Me.Image.Dispose()

        Dim wkImage As New System.Drawing.Bitmap(Me.Size.Width, Me.Size.Height)
        Using g As Graphics = Graphics.FromImage(wkImage)
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

            If Me.Checked = True Then
                ' The source image is scaled to fill the control; for example, a 100x100 ON image
                ' is drawn at 40x20 on a 40x20 box.
                g.DrawImage(_OnImage, 0, 0, Me.Size.Width, Me.Size.Height)
            Else
                g.DrawImage(_OffImage, 0, 0, Me.Size.Width, Me.Size.Height)
            End If
        End Using

        Me.Image = wkImage
    End Sub

    Public Function IsModified() As Boolean
        ' Modified means Checked differs from the value recorded by SetInitialValue.
        If _initialValue = Me.Checked Then
            Return False
        Else
            Return True
        End If
    End Function

    Public Sub Reset()
        ' If this changes Checked, OnCheckedChanged runs with _Initialize False, so the restored
        ' value is written through SetSyosikiProperty when 図形プロパティ is set.
        Me.Checked = _initialValue
    End Sub
#End Region

End Class
