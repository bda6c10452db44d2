' Radio button bound to one integer or enum property of a page: when checked it writes its TRUE値
' there, and SetInitialValue reads the property to decide whether it starts checked. Up to nine
' related controls follow its state, enabled only while it is checked. SetInitialValue must run
' before any check is written, since it alone records the property's type, and IsModified and
' Reset compare against the state it captures. Three drawing properties add an optional ruled line
' painted over the button.
Imports System.ComponentModel
Public Class TsutiRadioButtonInt
    Inherits ComControl.ComRadioButton

    ''' <summary>
    ''' Pre-fills ten empty slots so the 関連コントロール properties can assign by index 0 to 8 without
    ''' growing the list; the field initializer has already created the list when this body runs.
    ''' </summary>
    Sub New()
        For i As Integer = 0 To 9
            _RelatedControls.Add(Nothing)
        Next

        MoveType = ComControl.ComRadioButton.遷移タイプ.コントロールの移動

    End Sub


#Region "プロパティ"

    Private _RelatedControls As New List(Of Control)
    ''' <summary>
    ''' True only while SetInitialValue applies the stored value, so OnCheckedChanged then syncs
    ''' related controls without writing back.
    ''' </summary>
    Private _Initialize As Boolean = False
    Private _ValueType As Type = Nothing
    ''' <summary>
    ''' Checked state captured by SetInitialValue; baseline for IsModified and Reset.
    ''' </summary>
    Private _InitialValue As Boolean = False

    '学年
    Private _Gakunen As Integer = -1
    ''' <summary>
    ''' -1 means use the current grade held in G_Gakunen.
    ''' </summary>
    <DefaultValue(-1)> _
    Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(ByVal value As Integer)
            _Gakunen = value
        End Set
    End Property

    '表示ページ番号
    Private _PageNo As Integer = 1
    <DefaultValue(1)> _
    Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal value As Integer)
            _PageNo = value
        End Set
    End Property

    '全学年更新対象
    Protected _AllGakunen As Boolean = False
    ''' <summary>
    ''' This flag and 全ページ更新対象 are passed unchanged to SetSyosikiProperty when a check is written.
    ''' </summary>
    <DefaultValue(False)> _
    Public Property 全学年更新対象() As Boolean
        Get
            Return _AllGakunen
        End Get
        Set(ByVal value As Boolean)
            _AllGakunen = value
        End Set
    End Property

    '全ページ更新対象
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

    '関連コントロール
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール1() As Control
        Get
            Return _RelatedControls(0)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(0) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール2() As Control
        Get
            Return _RelatedControls(1)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(1) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール3() As Control
        Get
            Return _RelatedControls(2)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(2) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール4() As Control
        Get
            Return _RelatedControls(3)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(3) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール5() As Control
        Get
            Return _RelatedControls(4)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(4) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール6() As Control
        Get
            Return _RelatedControls(5)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(5) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール7() As Control
        Get
            Return _RelatedControls(6)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(6) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール8() As Control
        Get
            Return _RelatedControls(7)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(7) = value
        End Set
    End Property
    <DefaultValue(GetType(Control), "Nothing")> _
    Public Property 関連コントロール9() As Control
        Get
            Return _RelatedControls(8)
        End Get
        Set(ByVal value As Control)
            _RelatedControls(8) = value
        End Set
    End Property

    '図形プロパティ名
    Private _EntityProperty As String = String.Empty
    ''' <summary>
    ''' Name of the page property read by SetInitialValue and written on check; empty disables both.
    ''' </summary>
    <DefaultValue("")> _
    Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(ByVal value As String)
            _EntityProperty = value
        End Set
    End Property

    '図形名
    Private _EntityName As String = String.Empty
    <DefaultValue("")> _
    Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(ByVal value As String)
            _EntityName = value
        End Set
    End Property

    'TRUE時の値
    Private _TrueValue As Integer = 0
    ''' <summary>
    ''' Value the property holds when this button should be checked; written as-is for Int32
    ''' properties, otherwise parsed into the recorded enum type.
    ''' </summary>
    <DefaultValue(0)> _
    Public Property TRUE値() As Integer
        Get
            Return _TrueValue
        End Get
        Set(ByVal value As Integer)
            _TrueValue = value
        End Set
    End Property

    '変更時に再描画するか否か
    Private _RealTimeRedraw As Boolean = True
    ''' <summary>
    ''' Passed through to SetSyosikiProperty.
    ''' </summary>
    <DefaultValue(True)> _
    Public Property リアルタイム再描画() As Boolean
        Get
            Return _RealTimeRedraw
        End Get
        Set(value As Boolean)
            _RealTimeRedraw = value
        End Set
    End Property

#End Region


    Private _LineWeight As mdlDefine.EnumLineWeight = mdlDefine.EnumLineWeight.None
    <DefaultValue(GetType(mdlDefine.EnumLineWeight), "None")>
    Public Property LineWeight() As mdlDefine.EnumLineWeight
        Get
            Return _LineWeight
        End Get
        Set(ByVal value As mdlDefine.EnumLineWeight)
            _LineWeight = value
            ' Each drawing setter invalidates so the line repaints with the new value.
            Me.Invalidate()
        End Set
    End Property

    Private _DrawPosition As Integer = 0
    <DefaultValue(0)> _
    Public Property DrawPosition() As Integer
        Get
            Return _DrawPosition
        End Get
        Set(ByVal value As Integer)
            _DrawPosition = value
            Me.Invalidate()
        End Set
    End Property

    Private _DrawLength As Integer = 10
    <DefaultValue(10)> _
    Public Property DrawLength() As Integer
        Get
            Return _DrawLength
        End Get
        Set(ByVal value As Integer)
            _DrawLength = value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(pevent)
        ' Drawn only when a weight is chosen; the rectangle starts at DrawPosition - 3 and spans
        ' DrawLength over the lower half. Example: height 20, DrawPosition 0, DrawLength 10 gives
        ' Rectangle(-3, 9, 10, 10).
        If Not _LineWeight = mdlDefine.EnumLineWeight.None Then
            Dim Keisen As New TsutiKeisenType(mdlDefine.EnumLineWeight.None, _LineWeight, mdlDefine.EnumLineWeight.None, mdlDefine.EnumLineWeight.None, mdlDefine.EnumLineWeight.None, mdlDefine.EnumLineWeight.None)
            Dim Rectangle As New Rectangle(_DrawPosition - 3, CInt(Me.Size.Height / 2 - 1), _DrawLength, CInt(Me.Size.Height / 2))
            Dim cLine As Color
            ' Hairlines are dark gray, every other weight black.
            If _LineWeight = mdlDefine.EnumLineWeight.HairLine Then
                cLine = Color.DarkGray
            Else
                cLine = Color.Black
            End If
            Keisen.Draw(pevent.Graphics, Rectangle, cLine, False)
        End If
    End Sub

    Protected Overrides Sub OnCheckedChanged(ByVal e As System.EventArgs)
        MyBase.OnCheckedChanged(e)
        ' Each assigned related control is enabled exactly when this button is checked; a related
        ' TsutiCheckBox is then asked to pass the new state on to its own related controls.
        For Each rc As Control In _RelatedControls
            If Not rc Is Nothing Then
                rc.Enabled = Me.Checked

                If TypeOf (rc) Is TsutiCheckBox Then
                    Dim o As TsutiCheckBox = CType(rc, TsutiCheckBox)
                    o.RelatedControlEnabled()
                ElseIf TypeOf (rc) Is TsutiRadioButtonInt Then
                End If
            End If
        Next

        ' Stops here during SetInitialValue so loading the stored value never writes it back.
        If _Initialize Then
            Exit Sub
        End If

        ' Only the button becoming checked writes; when a sibling is checked and this one is
        ' cleared, nothing is written from here, so the group's value comes from the checked
        ' button alone.
        If Me.Checked Then
            If String.IsNullOrEmpty(_EntityProperty) Then
                Exit Sub
            End If
            Dim newObj As Object

            ' _ValueType is set only by SetInitialValue; until that has read the property, nothing
            ' is written. For an enum type, TRUE値 3 is parsed as Enum.Parse(type, "3").
            If _ValueType Is Nothing Then
                Exit Sub
            End If
            ' Only System.Int32 gets the raw integer; any other recorded type is treated as an
            ' enum, and Enum.Parse throws if it is not one.
            If _ValueType.Name = "Int32" Then
                newObj = _TrueValue
            Else
                newObj = [Enum].Parse(_ValueType, _TrueValue.ToString())
            End If

            ' Hands scope flags, grade, page, property name, new value, shape name and redraw flag
            ' to SetSyosikiProperty.
            SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, newObj, _EntityName, _RealTimeRedraw)
        End If
    End Sub

    Public Sub SetInitialValue()
        ' Taken on entry, before the page value is applied.
        _InitialValue = Me.Checked

        If String.IsNullOrEmpty(_EntityProperty) Then
            Exit Sub
        End If


        Dim intGakunen As Integer
        ' -1 falls back to the global current grade.
        If Not _Gakunen = -1 Then
            intGakunen = _Gakunen
        Else
            intGakunen = G_Gakunen
        End If

        Dim Page As Object = G_Page(intGakunen, _PageNo)
        ' With no page for that grade and number, _ValueType stays unset and later checks write
        ' nothing.
        If Page Is Nothing Then
            Exit Sub
        End If

        ' Any exception in this block is swallowed; Finally still clears _Initialize so later user
        ' changes write normally.
        Try

            _Initialize = True

            Dim objValue As Object = GetProperty(Page, _EntityProperty)
            ' Kept for OnCheckedChanged; a Nothing value throws here and is swallowed.
            _ValueType = objValue.GetType

            ' CType turns both Int32 and integer-backed enum values into their number.
            Dim intValue As Integer = CType(objValue, Integer)

            If intValue = _TrueValue Then
                Me.Checked = True
            Else
                Me.Checked = False
            End If
            ' Called directly because assigning Checked its existing value raises no
            ' CheckedChanged, yet related controls must still be synced; _Initialize is still
            ' True, so nothing is written.
            OnCheckedChanged(System.EventArgs.Empty)
        Catch ex As Exception

        Finally
            _Initialize = False
        End Try

    End Sub


    ''' <summary>
    ''' When this button is itself disabled every related control is disabled; otherwise they follow
    ''' Checked.
    ''' </summary>
    Public Sub RelatedControlEnabled()
        For Each rc As Control In _RelatedControls
            If Not rc Is Nothing Then
                If Me.Enabled Then
                    rc.Enabled = Me.Checked
                Else
                    rc.Enabled = False
                End If
            End If
        Next
    End Sub
    Public Function IsModified() As Boolean
        ' True when the checked state differs from the SetInitialValue snapshot.
        If Me.Checked <> _InitialValue Then
            Return True
        End If
        Return False
    End Function
    Public Sub Reset()
        ' Assigning a different value raises CheckedChanged, so restoring a checked state writes
        ' TRUE値 to the page again once the type is recorded.
        Me.Checked = _InitialValue
    End Sub

End Class
