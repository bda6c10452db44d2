' Hosts up to four Entity shapes in a Panel and paints them as one scaled preview. It also gathers
' the Tsuti input controls nested inside it so they can be initialised, checked for changes and
' reset together. Setting any Entity property, or an EntityUpdated event from one, runs Calculate.
' Calculate sizes the panel (and the optional background panel) to the union of the visible shapes
' and stores the offset and centring position that OnPaint later uses. Entity1 must be set before
' the others, since Calculate does nothing while it is Nothing and its setter records the panel's
' starting size. InitializeSet must run before IsModified, Reset or SetSyosikiProperty, which
' iterate the list it builds.
Imports System.ComponentModel
Partial Public Class TsutiPanel
    Inherits System.Windows.Forms.Panel

    ''' <summary>
    ''' Optional panel behind this one; Calculate grows or shrinks it by the same width and height
    ''' change it applies to this panel.
    ''' </summary>
    Private _BackgroundPanel As Panel

#Region "プロパティ"
    ''' <summary>背景用パネル</summary>
    ''' <remarks>アプリケーションの帳票デザイナーから設定しておく</remarks>
    <DefaultValue(GetType(Panel), "Nothing")> _
    Public Property BackgroundPanel() As Panel
        Get
            Return _BackgroundPanel
        End Get
        Set(ByVal value As Panel)
            _BackgroundPanel = value
            ' The background's starting location and size are recorded only when a panel is
            ' assigned; assigning Nothing keeps the earlier recorded values.
            If Not _BackgroundPanel Is Nothing Then
                _InitialBackgroundLocation = _BackgroundPanel.Location
                _InitialBackgroundSize = _BackgroundPanel.Size
            End If
        End Set
    End Property
    ''' <summary>
    ''' Declared WithEvents so that assigning a new Entity through the properties re-targets the
    ''' EntityUpdated handler at the end of the class automatically.
    ''' </summary>
    Private WithEvents _Entity1 As Entity
    Private WithEvents _Entity2 As Entity
    Private WithEvents _Entity3 As Entity
    Private WithEvents _Entity4 As Entity

    ''' <summary>表示する図形1</summary>
    <Browsable(False)> _
    Public Property Entity1() As Entity
        Get
            Return _Entity1
        End Get
        Set(ByVal value As Entity)

            Me.DoubleBuffered = True

            ' The current size becomes the floor Calculate will not shrink below; it is
            ' re-captured on every assignment of Entity1, so assigning after the panel has grown
            ' keeps the larger size as the floor.
            _InitialLocation = Me.Location
            _InitialSize = Me.Size

            _Entity1 = value
            Calculate(True)
        End Set
    End Property

    ''' <summary>表示する図形2</summary>
    <Browsable(False)> _
    Public Property Entity2() As Entity
        Get
            Return _Entity2
        End Get
        Set(ByVal value As Entity)
            _Entity2 = value
            ' Has no effect on size until Entity1 is set, because Calculate exits early while
            ' Entity1 is Nothing.
            Calculate(True)
        End Set
    End Property

    ''' <summary>表示する図形3</summary>
    <Browsable(False)> _
    Public Property Entity3() As Entity
        Get
            Return _Entity3
        End Get
        Set(ByVal value As Entity)
            _Entity3 = value
            Calculate(True)
        End Set
    End Property

    ''' <summary>表示する図形4</summary>
    <Browsable(False)> _
    Public Property Entity4() As Entity
        Get
            Return _Entity4
        End Get
        Set(ByVal value As Entity)
            _Entity4 = value
            Calculate(True)
        End Set
    End Property

    Private _DisplayPosition As Point
    ''' <summary>表示位置</summary>
    <Browsable(False)> _
    Public Property DisplayPosition() As Point
        Get
            Return _DisplayPosition
        End Get
        Set(ByVal value As Point)
            ' Calculate overwrites this on every recalculation, so a value set here lasts only
            ' until the next entity change.
            _DisplayPosition = value
        End Set
    End Property

    Private _Rate As Integer
    ''' <summary>表示倍率</summary>
    ''' <returns>1,2,4</returns>
    <DefaultValue(2)> _
    Public Property Rate() As Integer
        Get
            Return _Rate
        End Get
        Set(ByVal value As Integer)
            ' Only stored; no recalculation or repaint follows, so a changed rate shows after the
            ' next Calculate or paint.
            _Rate = value
        End Set
    End Property

    ''' <summary>
    ''' Negated top-left corner of the shapes' union rectangle, added when drawing so the union
    ''' starts at the bitmap origin.
    ''' </summary>
    Private _Offset As Point
    Private _InitialLocation As Point
    Private _InitialSize As Size
    Private _InitialBackgroundLocation As Point
    Private _InitialBackgroundSize As Size
    ''' <summary>
    ''' Width and height of that union rectangle before any scaling.
    ''' </summary>
    Private _Size As Size

#End Region

#Region "その他初期設定"

    Private _LIST As List(Of Control)

    ''' <summary>
    ''' Calls each collected control's SetInitialValue by name through reflection; only
    ''' TsutiCheckBox receives the blnMain flag, the rest are called with no arguments, and a
    ''' control without a matching method raises MissingMethodException.
    ''' </summary>
    Public Sub InitializeSet(blnMain As Boolean)
        'コントロールをコレクションに追加する
        _LIST = GetControls()
        '各コントロールの初期設定を行う
        For Each control As Control In _LIST
            If TypeOf control Is TsutiCheckBox Then
                control.GetType.InvokeMember("SetInitialValue", Reflection.BindingFlags.InvokeMethod, Nothing, control, New Object() {blnMain})
            Else
                control.GetType.InvokeMember("SetInitialValue", Reflection.BindingFlags.InvokeMethod, Nothing, control, Nothing)
            End If
        Next
    End Sub
    
    'すべてのコントロールの変更状況を更新する
    Public Function IsModified() As Boolean
        ' Stops at the first control reporting a change; an empty list gives False.
        For Each control As Control In _LIST
            Dim blnRet As Boolean = control.GetType.InvokeMember("IsModified", Reflection.BindingFlags.InvokeMethod, Nothing, control, Nothing)
            If blnRet Then
                Return True
            End If
        Next
        Return False
    End Function
    'すべてのコントロールの値をリセットする
    Public Sub Reset()
        For Each control As Control In _LIST
            ' Calls each control's own Reset in the depth-first order GetControls produced.
            control.GetType.InvokeMember("Reset", Reflection.BindingFlags.InvokeMethod, Nothing, control, Nothing)
        Next
    End Sub
    Public Sub SetSyosikiProperty()
        For Each control As Control In _LIST
            control.GetType.InvokeMember("SetSyosikiProperty", Reflection.BindingFlags.InvokeMethod, Nothing, control, Nothing)
        Next
    End Sub

    Private Function GetControls() As List(Of Control)
        Dim lst As New List(Of Control)

        GetControls(Me, lst)
        Return lst

    End Function

    ''' <summary>
    ''' Walks prmParent's children depth-first in Controls order. Panels and GroupBoxes, including a
    ''' nested TsutiPanel, are descended into but not added themselves. A TabControl is entered
    ''' through each TabPage, and any other child is added only if it is one of the six listed Tsuti
    ''' types.
    ''' </summary>
    Private Sub GetControls(ByVal prmParent As Control, ByVal prmList As List(Of Control))

        Dim childControl As Control

        For Each childControl In prmParent.Controls
            'Panel、GroupBoxの場合は再帰呼び出し
            If TypeOf childControl Is Panel OrElse _
                TypeOf childControl Is GroupBox Then
                GetControls(childControl, prmList)

                'TabControlの場合は各TabPageで再帰呼び出し
            ElseIf TypeOf childControl Is TabControl Then
                Dim tab As TabControl = CType(childControl, TabControl)
                For Each tabPage As TabPage In tab.TabPages
                    GetControls(tabPage, prmList)
                Next
            Else
                '指定したControlはコレクションに追加
                If TypeOf childControl Is TsutiCheckBox OrElse TypeOf childControl Is TsutiFontSize OrElse TypeOf childControl Is TsutiTextString OrElse _
                    TypeOf childControl Is TsutiRadioButtonInt OrElse _
                    TypeOf childControl Is TsutiFontCombo OrElse _
                    TypeOf childControl Is TsutiLabel Then
                    prmList.Add(childControl)
                End If
            End If
        Next
    End Sub

#End Region
#Region "描画"
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        Dim intDoubleBuffer As Integer = 1 '倍率が２の場合、ダブルバッファ用に２倍、なのでこういう変数にする
        Dim intDivision As Integer = 1
        ' Rate 2 draws at scale 1 and halves the bitmap on output; Rate 4 draws at scale 2 and
        ' halves it; any other rate draws at scale 1 unhalved. Example with a 100x60 union: Rate 2
        ' gives a 102x62 bitmap shown at 51x31, Rate 4 a 202x122 bitmap shown at 101x61.
        Select Case _Rate
            Case 2 '文字サイズの問題で、倍率２の場合は、すべてのものを２倍して描き、それを最後に1/2にする　1/4にすると文字が細くなりすぎるため
                intDivision = 2
            Case 4 '倍率が４の場合それぞれのものは２倍、それを最後に1/2にする　それで１/２の８/4になる　これは納得
                intDivision = 2
                intDoubleBuffer = 2
        End Select

        ' Scaled like the drawing so the shapes stay anchored at the bitmap origin.
        Dim offset As New Point(_Offset.X * intDoubleBuffer, _Offset.Y * intDoubleBuffer)

        If Not _Entity1 Is Nothing Then
            ' G_Gaki is shared state that Entity1 may override for this paint (a DrawGaki of -1
            ' keeps it); the prior value is put back after drawing.
            Dim KEEP_G_Gaki As Integer = G_Gaki
            If Not _Entity1.DrawGaki = -1 Then
                G_Gaki = _Entity1.DrawGaki
            End If

            ' The +2 margin matches the +2 Calculate adds to the needed panel size.
            Dim tmp As New Bitmap(_Size.Width * intDoubleBuffer + 2, _Size.Height * intDoubleBuffer + 2)
            Using g As Graphics = Graphics.FromImage(tmp)
                ' Entity1 is drawn whatever its Visible value; entities 2 to 4 only when visible,
                ' in order, so later ones paint over earlier ones.
                _Entity1.Draw(g, offset, intDoubleBuffer)
                If Not _Entity2 Is Nothing AndAlso _Entity2.Visible Then
                    _Entity2.Draw(g, offset, intDoubleBuffer)
                End If
                If Not _Entity3 Is Nothing AndAlso _Entity3.Visible Then
                    _Entity3.Draw(g, offset, intDoubleBuffer)
                End If
                If Not _Entity4 Is Nothing AndAlso _Entity4.Visible Then
                    _Entity4.Draw(g, offset, intDoubleBuffer)
                End If
            End Using

            e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            ' Placed at DisplayPosition so the scaled image sits centred as Calculate planned.
            e.Graphics.DrawImage(tmp, _DisplayPosition.X, _DisplayPosition.Y, CInt(tmp.Size.Width / intDivision), CInt(tmp.Size.Height / intDivision))
            tmp.Dispose()

            G_Gaki = KEEP_G_Gaki
        End If
    End Sub
#End Region
#Region "再計算"

    ''' <summary>
    ''' 図形1～4を囲む範囲から描画サイズとオフセットを求め、パネル(と背景パネル)を表示サイズに合わせる
    ''' </summary>
    Private Sub Calculate(ByVal blnInitialize As Boolean)
        If _Entity1 Is Nothing Then Exit Sub
        Dim rect As New Rectangle(_Entity1.Location, _Entity1.Size)
        For Each ent As Entity In New Entity() {_Entity2, _Entity3, _Entity4}
            If ent IsNot Nothing AndAlso ent.Visible Then rect = Rectangle.Union(rect, New Rectangle(ent.Location, ent.Size))
        Next
        _Offset = New Point(-rect.X, -rect.Y)
        _Size = rect.Size
        ' Needed panel size is the union plus the paint margin, halved for Rate 2 to match the
        ' halved output.
        Dim intW As Integer = _Size.Width + 2, intH As Integer = _Size.Height + 2
        If _Rate = 2 Then intW = CInt(intW / 2) : intH = CInt(intH / 2)
        ' Example: floor 200x100, Rate 2, union 300x80 gives 151x41 needed, so the size stays
        ' 200x100.
        Dim newSize As New Size(Math.Max(_InitialSize.Width, intW), Math.Max(_InitialSize.Height, intH))
        If blnInitialize OrElse newSize <> Me.Size Then
            ' The change is measured before Me.Size is assigned so the background panel can be
            ' adjusted by the same amount.
            Dim intDW As Integer = newSize.Width - Me.Size.Width, intDH As Integer = newSize.Height - Me.Size.Height
            Me.Size = newSize
            If _BackgroundPanel IsNot Nothing Then _BackgroundPanel.Size = New Size(_BackgroundPanel.Width + intDW, _BackgroundPanel.Height + intDH)
        End If
        ' Centres the drawing; in the example above ((200-151)\2, (100-41)\2) = (24, 29).
        _DisplayPosition = New Point((newSize.Width - intW) \ 2, (newSize.Height - intH) \ 2)
    End Sub

    ''' <summary>
    ''' Recalculates without forcing the resize, then Refresh repaints at once rather than waiting
    ''' for a queued paint.
    ''' </summary>
    Private Sub _Entity_EntityUpdated() Handles _Entity1.EntityUpdated, _Entity2.EntityUpdated, _Entity3.EntityUpdated, _Entity4.EntityUpdated
        Calculate(False)
        Me.Refresh()
    End Sub

#End Region
End Class
