' Stand-in for the ComControl library's input controls (ComEdit, ComNumber, ComCheckBox, ComRadioButton,
' ComClassicComboBox, ComButton, ComButtonStandard, ComList, ComListBox), built on the WinForms controls.
' Each 遷移タイプ lists the names the designers use; any value but 0 (ＯＦＦ/非遷移) moves the focus on Enter.
Imports System.ComponentModel
Imports GrapeCity.Win.Input.Interop

Namespace ComControl

    Friend Module ComFocus
        ''' <summary>Enter (Shift+Enter backwards) selects the next control when the move type is not 0.</summary>
        Function MoveOnEnter(c As Control, keyData As Keys, moveType As Integer) As Boolean
            If moveType = 0 OrElse (keyData And Not Keys.Shift) <> Keys.Enter Then Return False
            Dim f As Form = c.FindForm()
            Return f IsNot Nothing AndAlso f.SelectNextControl(c, (keyData And Keys.Shift) = 0, True, True, True)
        End Function

        ''' <summary>Swaps in the active back colour on Enter and back on Leave.</summary>
        Sub SwapBackColor(c As Control, active As Color, ByRef saved As Color, entering As Boolean)
            If active.IsEmpty Then Return
            If entering Then saved = c.BackColor : c.BackColor = active Else c.BackColor = saved
        End Sub
    End Module

    Public Class ComButtonStandard : Inherits Button : End Class
    Public Class ComButton : Inherits Button : End Class
    Public Class ComListBox : Inherits ListBox : End Class

    Public Class ComCheckBox
        Inherits CheckBox
        Public Enum 遷移タイプ : ＯＦＦ : 非遷移 = 0 : Enter : FalseだったらEnterで遷移 : SirDS関数 : Tabで遷移 : Tabとenter : Tabキー : Tab専用 : XからY : Auto : Ethc_Next : IF_NEXT : その他 : ウィンドウ位置による : エンター : コントロール移動 : タブキーとカーソル上下で遷移 : 上_右_左 : 上下移動 : 改行 : 改行のみ : 矢印 : 矢印前後キー : 縦無限折り返し : 詳細設定 : Ｌ横 : End Enum
        Public Property MoveType As 遷移タイプ
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return MoveOnEnter(Me, keyData, MoveType) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    Public Class ComRadioButton
        Inherits RadioButton
        Public Enum 遷移タイプ : 非遷移 : Enter : SirDS関数 : Tab専用 : Auto : Ethc_Next : コントロールの移動 : コントロール移動 : 改行 : 矢印 : 矢印前後キー : 縦無限折り返し : Ｌ横 : End Enum
        Public Property MoveType As 遷移タイプ
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return MoveOnEnter(Me, keyData, MoveType) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    ''' <summary>Combo box; FirstBrank puts an empty first item in the list, Value is its text.</summary>
    Public Class ComClassicComboBox
        Inherits ComboBox
        Public Enum 遷移タイプ : ＯＦＦ : Enter : FalseだったらEnterで遷移 : SirDS関数 : Tabとenter : Horizontal : タブキーとカーソル上下で遷移 : 上下移動 : 縦無限折り返し : End Enum
        Public Property MoveType As 遷移タイプ
        Private _firstBrank As Boolean
        Public Property FirstBrank As Boolean
            Get
                Return _firstBrank
            End Get
            Set(value As Boolean)
                Dim has As Boolean = Items.Count > 0 AndAlso "".Equals(Items(0))
                If value AndAlso Not has Then Items.Insert(0, "")
                If Not value AndAlso has AndAlso _firstBrank Then Items.RemoveAt(0)
                _firstBrank = value
            End Set
        End Property
        Public Property Value As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return (Not DroppedDown AndAlso MoveOnEnter(Me, keyData, MoveType)) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    ''' <summary>Text box with the InputMan edit settings; ActiveBackColor shows while it has the focus.</summary>
    Public Class ComEdit
        Inherits TextBox
        Implements ISupportInitialize
        Public Enum 遷移タイプ : ＯＦＦ : Enter : 開放 : F_遷移して計算 : SirDS関数 : TABタイプ : Tabで遷移 : Tabキー : Tab専用 : XからY : Auto : Ethc_Next : IF_NEXT : ウィンドウ位置による : エンター : タブキーとカーソル上下で遷移 : 上_右_左 : 改行 : 改行のみ : 矢印 : 矢印前後キー : 縦無限折り返し : End Enum
        Private _saved As Color
        Public Property MoveType As 遷移タイプ
        Public Property ActiveBackColor As Color
        Public Property NoChangeBackColor As Boolean
        Public Property HighlightText As Boolean
        Public Property TagSave As Boolean
        Public Property ScrollBarControl As Boolean
        Public Property Ellipsis As EllipsisMode
        Public Property GridLine As Line
        Public Property TextMargins As Margins
        Public Property WrapMode As WrapMode

        Public Property ShowContextMenu As Boolean
            Get
                Return ContextMenu Is Nothing
            End Get
            Set(value As Boolean)
                ContextMenu = If(value, Nothing, New ContextMenu())
            End Set
        End Property

        Public Property WordWrapEx As Boolean
            Get
                Return WordWrap
            End Get
            Set(value As Boolean)
                WordWrap = value
            End Set
        End Property

        Public Property TextHAlign As AlignHorizontal
            Get
                Return If(TextAlign = HorizontalAlignment.Center, AlignHorizontal.Center, AlignHorizontal.Left)
            End Get
            Set(value As AlignHorizontal)
                TextAlign = If(value = AlignHorizontal.Center, HorizontalAlignment.Center, HorizontalAlignment.Left)
            End Set
        End Property

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If Not NoChangeBackColor Then SwapBackColor(Me, ActiveBackColor, _saved, True)
            If HighlightText Then SelectAll()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If Not NoChangeBackColor Then SwapBackColor(Me, ActiveBackColor, _saved, False)
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return (Not Multiline AndAlso MoveOnEnter(Me, keyData, MoveType)) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Number box (InputMan Number) with the active back colour and Enter move.</summary>
    Public Class ComNumber
        Inherits Number
        Public Enum 遷移タイプ : ＯＦＦ : Enter : F_遷移して計算 : FalseだったらEnterで遷移 : SirDS関数 : Tabで遷移 : Tabキー : Tab専用 : XからY : Ethc_Next : IF_NEXT : ウィンドウ位置による : エンター : タブキーとカーソル上下で遷移 : 上_右_左 : 改行 : 改行のみ : 矢印 : 矢印前後キー : 縦無限折り返し : End Enum
        Private _saved As Color
        Public Property MoveType As 遷移タイプ
        Public Property ActiveBackColor As Color
        Public Property TagSave As Boolean

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            SwapBackColor(Me, ActiveBackColor, _saved, True)
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            SwapBackColor(Me, ActiveBackColor, _saved, False)
        End Sub

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return MoveOnEnter(Me, keyData, MoveType) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    ''' <summary>List whose items carry their value in Content; Items.Add wraps the value.</summary>
    Public Class ComList
        Inherits ListBox
        Implements ISupportInitialize

        Public Class ListItem
            Public ReadOnly Property Content As Object
            Public Sub New(content As Object)
                Me.Content = content
            End Sub
            Public Overrides Function ToString() As String
                Return If(Content Is Nothing, "", Content.ToString())
            End Function
        End Class

        Public Class ItemCollection
            Private ReadOnly _list As ObjectCollection
            Friend Sub New(list As ObjectCollection)
                _list = list
            End Sub
            Default Public ReadOnly Property Item(index As Integer) As ListItem
                Get
                    Return DirectCast(_list(index), ListItem)
                End Get
            End Property
            Public ReadOnly Property Count As Integer
                Get
                    Return _list.Count
                End Get
            End Property
            Public Sub Add(value As Object)
                _list.Add(New ListItem(value))
            End Sub
            Public Sub RemoveAt(index As Integer)
                _list.RemoveAt(index)
            End Sub
            Public Sub Clear()
                _list.Clear()
            End Sub
        End Class

        Public Class Header
            Public Property Font As Font
        End Class

        Public ReadOnly Property ListHeader As New Header
        Public Shadows ReadOnly Property Items As ItemCollection

        Public Sub New()
            Items = New ItemCollection(MyBase.Items)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
