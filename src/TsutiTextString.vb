' A text box bound to one named property of a page object chosen by grade and page number.
' SetInitialValue loads that property into the text and records it as the baseline; IsModified
' compares the current text with that baseline, and Reset restores it. On validation the text is
' written back through SetSyosikiProperty, along with the grade, page, all-grade and all-page
' flags, entity name and redraw setting held in the fields. Those fields must therefore be set
' before the user edits. An empty property name turns off both loading and writing.
Option Strict On
Option Explicit On

Imports ComControl
Imports System.ComponentModel

Public Class TsutiTextString
    Inherits ComEdit

    ''' <summary>
    ''' -1 means no fixed grade, and SetInitialValue then falls back to the global G_Gakunen.
    ''' </summary>
    Private _Gakunen As Integer = -1    '学年番号
    Private _PageNo As Integer = 1      'ページ番号
    Protected _AllGakunen As Boolean = False '全学年更新するかどうか
    Protected _AllPage As Boolean = False   '全ページ更新するかどうか
    Private _EntityProperty As String = "Text" '図形のプロパティ名
    Private _EntityName As String = String.Empty    '図形名称
    Private _RealTimeRedraw As Boolean = True  '再描画するかどうか
    Private _InitialValue As String = String.Empty  '初期値

    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        ' &HF is the Win32 WM_PAINT message, so a gray border is drawn after the base control has
        ' painted. Width and height are reduced by one because DrawRectangle covers one pixel more
        ' than the size it is given.
        If m.Msg = &HF Then
            Using gr As Graphics = Me.CreateGraphics()
                Dim rectBorder As Rectangle = New Rectangle(Me.DisplayRectangle.Location, New Size(Me.DisplayRectangle.Width - 1, Me.DisplayRectangle.Height - 1))
                Using borderPen As New Pen(Color.Gray)
                    gr.DrawRectangle(borderPen, rectBorder)
                End Using
            End Using
        End If
    End Sub

    <DefaultValue(CType(-1, Integer))> Public Property 学年() As Integer
        Get
            Return _Gakunen
        End Get
        Set(ByVal Value As Integer)
            _Gakunen = Value
        End Set
    End Property

    <DefaultValue(CType(1, Integer))> Public Property ページ番号() As Integer
        Get
            Return _PageNo
        End Get
        Set(ByVal Value As Integer)
            _PageNo = Value
        End Set
    End Property

    <DefaultValue(CType(False, Boolean))> Public Property 全学年更新対象() As Boolean
        Get
            Return _AllGakunen
        End Get
        Set(ByVal Value As Boolean)
            _AllGakunen = Value
        End Set
    End Property

    <DefaultValue(CType(False, Boolean))> Public Property 全ページ更新対象() As Boolean
        Get
            Return _AllPage
        End Get
        Set(ByVal Value As Boolean)
            _AllPage = Value
        End Set
    End Property

    <DefaultValue(CType("Text", String))> Public Property 図形プロパティ() As String
        Get
            Return _EntityProperty
        End Get
        Set(value As String)
            _EntityProperty = value
        End Set
    End Property

    <DefaultValue(CType("", String))> Public Property 図形名() As String
        Get
            Return _EntityName
        End Get
        Set(value As String)
            _EntityName = value
        End Set
    End Property

    <DefaultValue(CType(True, Boolean))> Public Property リアルタイム再描画() As Boolean
        Get
            Return _RealTimeRedraw
        End Get
        Set(value As Boolean)
            _RealTimeRedraw = value
        End Set
    End Property

    Protected Overrides Sub OnValidating(e As CancelEventArgs)
        MyBase.OnValidating(e)

        ' With no property name there is nothing to write back, so validation ends after the base
        ' handler has run.
        If String.IsNullOrEmpty(_EntityProperty) = True Then
            Exit Sub
        End If

        SetSyosikiProperty(_AllGakunen, _Gakunen, _AllPage, _PageNo, _EntityProperty, Me.Text, _EntityName, _RealTimeRedraw)
    End Sub

    ''' <summary>
    ''' 初期値を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetInitialValue()
        ' The baseline is taken from the current text first, so it still holds when there is no
        ' property name or no page object, or when the read fails.
        _InitialValue = Me.Text
        If String.IsNullOrEmpty(_EntityProperty) = True Then
            Exit Sub
        End If

        Dim Nen As Integer
        ' Example: with 学年 left at -1 and G_Gakunen = 3, the value is read from G_Page(3, ページ番号).
        If _Gakunen <> -1 Then
            Nen = _Gakunen
        Else
            Nen = G_Gakunen
        End If

        Dim tmp As Object
        tmp = G_Page(Nen, _PageNo)
        If tmp IsNot Nothing Then
            ' Any exception while reading or converting the property is swallowed, and the text
            ' and baseline stay as they were before the read.
            Try
                Me.Text = CType(GetProperty(tmp, _EntityProperty), String)
                _InitialValue = Me.Text
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 初期値からプロパティ内容が書き換えられているか(Validatingされたか)を調べる
    ''' </summary>
    ''' <returns>True:書き換えられている/False:書き換えらていない</returns>
    ''' <remarks></remarks>
    Public Function IsModified() As Boolean
        ' Compares against the baseline from the last SetInitialValue, so text that is changed and
        ' then changed back counts as unmodified.
        If _InitialValue = Me.Text Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Restores the text captured by SetInitialValue and leaves the stored baseline unchanged.
    ''' </summary>
    Public Sub Reset()
        Me.Text = _InitialValue
    End Sub

End Class
