' Forms derived from this class find their custom setting controls by walking nested Panels,
' GroupBoxes and TabControl pages. They then push grade, page number, entity name or initial
' values into those controls through late-bound property and method calls. GetControls builds the
' list that each public setter works on, so a control takes part only if its type is one
' GetControls accepts and it sits in a container it descends into. Because the calls go through
' reflection by member name, every collected type must expose the named member or InvokeMember
' throws. GetSyosikiObject is overridable, so a subclass can choose which page object serves a
' grade and page.
Option Strict On
Imports ComTeacher.EndPrint
Imports ComControl

Public Class TsutiSubForm
    Inherits ComForm

    ''' <summary>
    ''' When the form becomes active, any selection in the shared G_Panel is cleared if that panel
    ''' exists.
    ''' </summary>
    Protected Overrides Sub OnActivated(e As EventArgs)
        MyBase.OnActivated(e)
        If G_Panel IsNot Nothing Then
            G_Panel.ClearSelection()
        End If
    End Sub

    ''' <summary>
    ''' 登録ボタンを使用していないときプレビュー用の図形名をセットする
    ''' </summary>
    ''' <param name="intPageNo">セットするページ番号</param>
    ''' <param name="strEntityName">図形名</param>
    ''' <remarks></remarks>
    Public Sub SetEntityName(intPageNo As Integer, Optional strEntityName As String = "")
        ' Every collected control receives the page number. The entity name is set only when a
        ' non-empty name is passed, so leaving it out keeps each control's existing name.
        Dim lstControls As List(Of Control) = GetControls()
        For Each ctlCurent As Control In lstControls
            ctlCurent.GetType.InvokeMember("ページ番号", Reflection.BindingFlags.SetProperty, Nothing, ctlCurent, New Object() {intPageNo})
            If String.IsNullOrEmpty(strEntityName) = False Then
                ctlCurent.GetType.InvokeMember("図形名", Reflection.BindingFlags.SetProperty, Nothing, ctlCurent, New Object() {strEntityName})
            End If
        Next
    End Sub

    ''' <summary>
    ''' 学年をセットする
    ''' </summary>
    ''' <param name="intNen">セットする学年</param>
    ''' <remarks></remarks>
    Public Sub SetGakunen(intNen As Integer)
        ' Sets the grade through the 学年 property on every collected control, labels and style
        ' buttons included.
        Dim lstControls As List(Of Control) = GetControls()
        For Each ctlCurent As Control In lstControls
            ctlCurent.GetType.InvokeMember("学年", Reflection.BindingFlags.SetProperty, Nothing, ctlCurent, New Object() {intNen})
        Next
    End Sub

    ''' <summary>
    ''' Form上のコントロール初期値を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitializeSet()
        Dim lstControls As List(Of Control) = GetControls()
        ' Style buttons are skipped and check boxes get SetInitialValue(False). Every other
        ' collected control gets the parameterless SetInitialValue, so each of those types needs
        ' that overload.
        For Each ctlCurent As Control In lstControls
            If TypeOf ctlCurent Is TsutiStyleButton Then
            ElseIf TypeOf ctlCurent Is TsutiCheckBox Then
                ctlCurent.GetType.InvokeMember("SetInitialValue", Reflection.BindingFlags.InvokeMethod, Nothing, ctlCurent, New Object() {False})  '初期値設定
            Else
                ctlCurent.GetType.InvokeMember("SetInitialValue", Reflection.BindingFlags.InvokeMethod, Nothing, ctlCurent, New Object() {})  '初期値設定
            End If
        Next
    End Sub

    ''' <summary>
    ''' 自クラスのコントロールを取得
    ''' </summary>
    ''' <returns>Control一覧</returns>
    ''' <remarks>
    ''' タブはGroupBoxに含まれていないことに注意
    ''' </remarks>
    Private Function GetControls() As List(Of Control)
        ' Starts from the form itself, and the recursive overload fills the list in control-tree
        ' order.
        Dim lstControls As List(Of Control) = New List(Of Control)
        GetControls(Me, lstControls)
        Return lstControls
    End Function

    ''' <summary>
    ''' 自クラスのコントロールを取得
    ''' </summary>
    ''' <param name="prmParent">取得対象の親コントロール</param>
    ''' <param name="prmList">取得したコントロールを格納するリスト(参照渡し)</param>
    ''' <remarks></remarks>
    Private Sub GetControls(prmParent As Control, prmList As List(Of Control))
        For Each ctlCurrent As Control In prmParent.Controls
            ' Only Panel, GroupBox and TabControl are searched, so controls inside any other
            ' container type are never found. A TabControl is walked through its TabPages
            ' collection.
            If TypeOf ctlCurrent Is Panel OrElse TypeOf ctlCurrent Is GroupBox Then
                GetControls(ctlCurrent, prmList)    'コントロールを持っているコントロールは再帰呼び出し
            ElseIf TypeOf ctlCurrent Is TabControl Then
                Dim tabcontrolKai As TabControl = DirectCast(ctlCurrent, TabControl)
                For Each pageKai As TabPage In tabcontrolKai.TabPages
                    GetControls(pageKai, prmList)    'コントロールを持っているコントロールは再帰呼び出し
                Next
            Else
                ' A leaf control is kept only if it is one of the listed custom types; ordinary
                ' controls are ignored.
                If TypeOf ctlCurrent Is TsutiCheckBox OrElse TypeOf ctlCurrent Is TsutiCenteringCheckBox OrElse
                   TypeOf ctlCurrent Is TsutiFontSize OrElse TypeOf ctlCurrent Is TsutiNumber OrElse
                   TypeOf ctlCurrent Is TsutiMojiSu OrElse TypeOf ctlCurrent Is TsutiTextString OrElse
                   TypeOf ctlCurrent Is TsutiRadioButtonInt OrElse TypeOf ctlCurrent Is TsutiFontCombo OrElse
                   TypeOf ctlCurrent Is TsutiLabel OrElse TypeOf ctlCurrent Is TsutiStyleButton Then
                    prmList.Add(ctlCurrent)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' By default returns the global page object for the given grade and page number.
    ''' </summary>
    Public Overridable Function GetSyosikiObject(ByVal intNen As Integer, ByVal intPageNo As Integer) As Object
        Return G_Page(intNen, intPageNo)
    End Function
End Class
