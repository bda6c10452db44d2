' Stand-in for the InputMan library (GrapeCity.Win.Input.Interop): the number box and the
' setting types and enums that the designers set on the edit and number boxes.
Imports System.ComponentModel

Namespace GrapeCity.Win.Input.Interop

    Public Enum ValueSign : Both : Positive : AbsoluteNumber : Plus : Unsigned : Validate : PositiveSign : PositiveOnly : NoSet : All : None : Minus : End Enum
    Public Enum Visibility : NotShown : Auto : Popup : Automatic : Inherit : NoSet : Focusable : End Enum
    Public Enum ButtonPosition : Right : RightInside : ExtremeRight : Inside : Outside : End Enum
    Public Enum WrapMode : None : NoWrap : AutoWordWrap : NoSet : End Enum
    Public Enum EllipsisMode : None : [Default] : Auto : NoSet : End Enum
    Public Enum LineStyle : None : Continuous : NoSet : End Enum
    Public Enum AlignHorizontal : Left : Center : End Enum

    ''' <summary>Spin setting: while enabled, the Up/Down keys step the value by 1.</summary>
    Public Class Spin
        Public Property Enabled As Boolean = True
    End Class

    ''' <summary>Drop-down button setting (the box shows no drop-down of its own).</summary>
    Public Class DropDown
        Public ReadOnly Position As ButtonPosition, Enabled As Boolean, Visible As Visibility
        Public Sub New(position As ButtonPosition, enabled As Boolean, visible As Visibility)
            Me.Position = position : Me.Enabled = enabled : Me.Visible = visible
        End Sub
    End Class

    Public Class Line
        Public ReadOnly Style As LineStyle, Color As Color
        Public Sub New(style As LineStyle, color As Color)
            Me.Style = style : Me.Color = color
        End Sub
    End Class

    Public Class Margins
        Public ReadOnly Value As Padding
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Value = New Padding(left, top, right, bottom)
        End Sub
    End Class

    Public Class Calculator
        Public Property Value As Decimal
    End Class

    ''' <summary>Display format: a .NET number pattern, then positive prefix/suffix, negative prefix/suffix.</summary>
    Public Class NumberDisplayFormat
        Private ReadOnly _pattern As String, _affix As String()
        Public Sub New(pattern As String, ParamArray affixes As String())
            _pattern = pattern : _affix = affixes
        End Sub
        Private Function Part(i As Integer) As String
            Return If(i < _affix.Length, _affix(i), "")
        End Function
        Public Function Format(value As Decimal) As String
            If value < 0 Then Return Part(2) & Math.Abs(value).ToString(_pattern) & Part(3)
            Return Part(0) & value.ToString(_pattern) & Part(1)
        End Function
    End Class

    ''' <summary>Number box: a text box holding a Decimal (Nothing when empty) kept within MinValue..MaxValue.</summary>
    Public Class Number
        Inherits TextBox
        Implements ISupportInitialize

        Private _value As Decimal?, _showing, _editing As Boolean
        Public Event ValueChanged As EventHandler
        Public Property MinValue As Decimal = Decimal.MinValue
        Public Property MaxValue As Decimal = Decimal.MaxValue
        Public Property ValueSign As ValueSign
        Public Property Spin As Spin
        Public Property DropDown As DropDown
        Public Property HighlightText As Boolean
        Public ReadOnly Property PopUpCalculator As New Calculator
        Private _format As NumberDisplayFormat
        Public Property DisplayFormat As NumberDisplayFormat
            Get
                Return _format
            End Get
            Set(value As NumberDisplayFormat)
                _format = value : ShowValue()
            End Set
        End Property

        Public Property Value As Decimal?
            Get
                Return _value
            End Get
            Set(value As Decimal?)
                Dim changed As Boolean = Not Nullable.Equals(_value, value)
                _value = value
                ShowValue()
                If changed Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Shows the plain number while focused, the display format otherwise.</summary>
        Private Sub ShowValue()
            _showing = True
            If _value Is Nothing Then
                Text = ""
            ElseIf _editing OrElse _format Is Nothing Then
                Text = _value.Value.ToString("0.############################")
            Else
                Text = _format.Format(_value.Value)
            End If
            _showing = False
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _showing Then Return
            Dim d As Decimal
            If Text.Trim() = "" Then
                SetTyped(Nothing)
            ElseIf Decimal.TryParse(Text, d) Then
                SetTyped(d)
            End If
        End Sub

        Private Sub SetTyped(v As Decimal?)
            If Nullable.Equals(_value, v) Then Return
            _value = v
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Spin IsNot Nothing AndAlso Spin.Enabled AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) Then
                Value = Clamp(_value.GetValueOrDefault() + If(e.KeyCode = Keys.Up, 1, -1))
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Private Function Clamp(d As Decimal) As Decimal
            Return Math.Min(MaxValue, Math.Max(MinValue, d))
        End Function

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            _editing = True : ShowValue()
            If HighlightText Then SelectAll()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            _editing = False : ShowValue()
        End Sub

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            If _value IsNot Nothing Then Value = Clamp(_value.Value)
            ShowValue()
            MyBase.OnValidating(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
