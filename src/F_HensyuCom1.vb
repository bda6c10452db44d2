''' <summary>
''' スタイル(罫線)の編集。TsutiObjectの図形プロパティ(またはTsutiObject自身)の罫線をOKで設定する
''' </summary>
Public Class F_HensyuCom1

    Public Property TsutiObject As Object
    Public Property EntityName As String
    Public Property EntityProperty As String
    Public Property StyleName As String
    Public Property SakuseiForm As Form

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = New Point(SakuseiForm.Left + (SakuseiForm.Width - Me.Width) \ 2, SakuseiForm.Top + (SakuseiForm.Height - Me.Height) \ 2)
        lblName.Text = StyleName
        For Each cmb As ComboBox In Combos()
            cmb.Items.AddRange(New String() {"なし", "実線", "太線", "点線", "二重線", "破線", "極細線", "太細線", "細太線"})
            cmb.SelectedIndex = CInt(CallByName(KeisenType, cmb.Tag, CallType.Get))
        Next
    End Sub

    Private Sub cmb_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTop.SelectedIndexChanged, cmbBottom.SelectedIndexChanged, cmbLeft.SelectedIndexChanged, cmbRight.SelectedIndexChanged, cmbLeftBottomToRightTop.SelectedIndexChanged, cmbLeftTopToRightBottom.SelectedIndexChanged
        pnlSample.Invalidate()
    End Sub

    Private Sub pnlSample_Paint(sender As Object, e As PaintEventArgs) Handles pnlSample.Paint
        Dim w() As EnumLineWeight = Combos.Select(Function(cmb) CType(Math.Max(cmb.SelectedIndex, 0), EnumLineWeight)).ToArray
        Dim objKeisen As New TsutiKeisenType(w(2), w(0), w(3), w(1), w(4), w(5))
        objKeisen.Draw(e.Graphics, New Rectangle(16, 16, pnlSample.Width - 32, pnlSample.Height - 32), False)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        For Each cmb As ComboBox In Combos()
            CallByName(KeisenType, cmb.Tag, CallType.Let, CType(cmb.SelectedIndex, EnumLineWeight))
        Next
        Me.Close()
    End Sub

    Private Function KeisenType() As TsutiKeisenType
        Return If(TypeOf TsutiObject Is TsutiKeisenType, TsutiObject, GetProperty(TsutiObject, EntityProperty))
    End Function

    ''' <summary>上・下・左・右・斜線(／)・斜線(＼)の順。Tagはプロパティ名</summary>
    Private Function Combos() As ComboBox()
        Return {cmbTop, cmbBottom, cmbLeft, cmbRight, cmbLeftBottomToRightTop, cmbLeftTopToRightBottom}
    End Function

End Class
