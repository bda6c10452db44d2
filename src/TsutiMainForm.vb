''' <summary>
''' Resets the form's input controls to their initial values. GetControls walks the control tree
''' depth-first and collects only the listed Tsuti control types. InitializeSet then calls each
''' collected control's SetInitialValue method by reflection, with layout suspended during the loop.
''' </summary>
Public Class TsutiMainForm
    Inherits ComControl.ComForm1

    ''' <summary>コントロールを初期値に戻します</summary>
    Public Sub InitializeSet()
        ' Suspends layout so the many value changes cause one layout pass at ResumeLayout, not one
        ' per control.
        Me.SuspendLayout()

        Dim lst As List(Of Control) = GetControls()

        For Each con As Control In lst
            ' TsutiCheckBox's SetInitialValue is called with the single argument True, and every
            ' other type's with no arguments. A collected type without a matching method makes
            ' InvokeMember throw.
            If TypeOf con Is TsutiCheckBox Then
                con.GetType().InvokeMember("SetInitialValue", Reflection.BindingFlags.InvokeMethod, Nothing, con, New Object() {True})
            Else
                con.GetType().InvokeMember("SetInitialValue", Reflection.BindingFlags.InvokeMethod, Nothing, con, New Object() {})
            End If
        Next

        Me.ResumeLayout()

    End Sub

    ''' <summary>初期値を保持するコントロールのみリストに追加します</summary>
    Private Function GetControls() As List(Of Control)
        Dim lst As List(Of Control) = New List(Of Control)
        GetControls(Me, lst)
        Return lst
    End Function

    ''' <summary>初期値を保持するコントロールのみリストに追加します（再帰的）</summary>
    Private Sub GetControls(ByVal prmParent As Control, ByVal prmList As List(Of Control))

        ' Only Panel, GroupBox and TabControl pages are descended into, so a listed control inside
        ' any other container is not collected and is not reset.
        For Each con As Control In prmParent.Controls

            If TypeOf con Is Panel OrElse TypeOf con Is GroupBox Then
                GetControls(con, prmList)
            ElseIf TypeOf con Is TabControl Then
                ' Every tab page is visited, not only the selected one.
                For Each p As TabPage In DirectCast(con, TabControl).TabPages
                    GetControls(p, prmList)
                Next
            ElseIf TypeOf con Is TsutiCheckBox OrElse TypeOf con Is TsutiFontSize OrElse TypeOf con Is TsutiTextString OrElse _
                TypeOf con Is TsutiRadioButtonInt OrElse TypeOf con Is TsutiFontCombo OrElse TypeOf con Is TsutiLabel OrElse _
                TypeOf con Is TsutiMojiSu Then
                prmList.Add(con)
            End If

        Next con

    End Sub

End Class
