Imports PRJ_TsutiSakusei

' The designer opened as the wizard opens it for a new layout, and the file and folder dialogs answered.
Public Module DesignerSupport

    ''' <summary>
    ''' Opens the designer on a new A4×4 layout, runs the steps, then leaves it without saving. The steps
    ''' run posted, outside the step timer, which under Mono fires no step while one of its own runs.
    ''' </summary>
    Public Sub InDesigner(ByVal steps As Action(Of F_TsutiSakusei), Optional ByVal queueInner As Action = Nothing)
        WhenShown(Of F_TsutiSakusei)(Sub(d) d.BeginInvoke(Sub()
                                                               steps(d)
                                                               d.btnCancel.PerformClick()
                                                           End Sub))
        If queueInner IsNot Nothing Then queueInner()
        Answer(DialogResult.No)
        Using d As New F_TsutiSakusei With {.書式区分 = EnumSyoshikiKbn.AddNew, .用紙タイプ = EnumPaperType.A4_4, .学期制 = EnumGakisei.Gakki3}
            d.ShowDialog()
        End Using
    End Sub

    Private Function Field(ByVal obj As Object, ByVal name As String) As Object
        Dim t As Type = obj.GetType
        While t.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) Is Nothing
            t = t.BaseType
        End While
        Return t.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(obj)
    End Function

    ''' <summary>
    ''' Answers the next file or folder dialog with the path. Mono shows it as a private CommonDialog form,
    ''' which a step can't name, so a timer of its own waits for it.
    ''' </summary>
    Public Sub WhenFileDialog(ByVal path As String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso x.GetType.Name = "DialogForm")
                               If f Is Nothing Then Return
                               t.Dispose()
                               Dim dlg As Object = Field(f, "owner")
                               If TypeOf dlg Is FolderBrowserDialog Then
                                   DirectCast(dlg, FolderBrowserDialog).SelectedPath = path
                                   DirectCast(Field(dlg, "okButton"), Button).PerformClick()
                               Else
                                   DirectCast(Field(dlg, "fileNameComboBox"), ComboBox).Text = path
                                   DirectCast(Field(dlg, "openSaveButton"), Button).PerformClick()
                               End If
                           End Sub
        t.Start()
    End Sub

End Module
