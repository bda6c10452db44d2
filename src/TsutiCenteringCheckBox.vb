''' <summary>
''' A checkbox that edits one alignment property of a drawing item, where checked means MiddleCenter
''' and unchecked means MiddleLeft. The properties only store the target item, property, grade,
''' page, scope flags and redraw flag, and OnCheckedChanged passes them to
''' mdlCommon.SetSyosikiProperty. SetInitialValue loads the box from the current item, and its
''' _Initialize flag keeps that load from being written back.
''' </summary>
Public Class TsutiCenteringCheckBox
    Inherits ComControl.ComCheckBox

    Protected _Initialize As Boolean = False
    Protected _initialValue As Boolean = False
    '図形プロパティ
    Protected _Gakunen As Integer = -1
    Protected _PageNo As Integer = 1
    Protected _AllGakunen As Boolean = False
    Protected _AllPage As Boolean = False
    Protected _RealTimeRedraw As Boolean = True
    Protected _EntityProperty As String = String.Empty
    Protected _EntityName As String = String.Empty

    ''' <summary>
    ''' With -1, SetInitialValue reads from mdlGlobals.G_Gakunen, while SetSyosikiProperty receives
    ''' -1 unchanged.
    ''' </summary>
    <ComponentModel.DefaultValue(-1)>
    Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(value As Integer)
            _Gakunen = value
        End Set
    End Property

    <ComponentModel.DefaultValue(1)>
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(value As Integer)
            _PageNo = value
        End Set
    End Property

    <ComponentModel.DefaultValue(False)>
    Public Property 全学年更新対象() As Boolean
        Get
            Return _AllGakunen
        End Get
        Set(value As Boolean)
            _AllGakunen = value
        End Set
    End Property

    <ComponentModel.DefaultValue(False)>
    Public Property 全ページ更新対象() As Boolean
        Get
            Return _AllPage
        End Get
        Set(value As Boolean)
            _AllPage = value
        End Set
    End Property

    <ComponentModel.DefaultValue(True)>
    Public Property リアルタイム再描画() As Boolean
        Get
            Return _RealTimeRedraw
        End Get
        Set(value As Boolean)
            _RealTimeRedraw = value
        End Set
    End Property

    <ComponentModel.DefaultValue("")>
    Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(value As String)
            _EntityProperty = value
        End Set
    End Property

    <ComponentModel.DefaultValue("")>
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(value As String)
            _EntityName = value
        End Set
    End Property

    Protected Overrides Sub OnCheckedChanged(e As EventArgs)
        ' The base call comes first, so CheckedChanged handlers fire even when the write below is
        ' skipped.
        MyBase.OnCheckedChanged(e)

        Dim align As System.Drawing.ContentAlignment

        If Me._Initialize Then
            Return
        End If

        If String.IsNullOrEmpty(_EntityProperty) Then
            Return
        End If

        align = System.Drawing.ContentAlignment.MiddleLeft
        If Me.Checked Then
            align = System.Drawing.ContentAlignment.MiddleCenter
        End If

        mdlCommon.SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, align, _EntityName, _RealTimeRedraw)

    End Sub

    Public Sub SetInitialValue()

        ' This is recorded even when no property is named and loading is skipped.
        Me._initialValue = Me.Checked

        If String.IsNullOrEmpty(_EntityProperty) Then
            Return
        End If

        Dim intGakunen As Integer

        If Me._Gakunen <> -1 Then
            intGakunen = Me._Gakunen
        Else
            intGakunen = mdlGlobals.G_Gakunen
        End If

        Dim entItem As Object
        ' 図形の取得
        entItem = mdlGlobals.G_Page.Item(intGakunen, Me._PageNo)

        If Not entItem Is Nothing Then

            Try
                ' A Checked change made while this flag is set returns early from
                ' OnCheckedChanged, so the loaded value is not written straight back.
                Me._Initialize = True  '初期化中

                Dim Value As System.Drawing.ContentAlignment

                ' Any result other than MiddleCenter, including TopCenter, unchecks the box.
                Value = mdlCommon.GetProperty(entItem, _EntityProperty)

                If Value = System.Drawing.ContentAlignment.MiddleCenter Then
                    Me.Checked = True
                Else
                    Me.Checked = False
                End If

                Me._initialValue = Me.Checked

                ' This raises the event even when Checked did not change; the flag still
                ' suppresses the write.
                Me.OnCheckedChanged(EventArgs.Empty)

            Catch ex As Exception

            Finally
                ' The flag is cleared even after a read fails, and the failure is swallowed, so
                ' later clicks write again.
                Me._Initialize = False  '初期化終了
            End Try
        End If
    End Sub

End Class
