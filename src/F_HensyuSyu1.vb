''' <summary>
''' Form docked along its owner's bottom edge that loads its controls through InitializeSet and runs
''' it again whenever the template dialog closes.
''' </summary>
Public Class F_HensyuSyu1
    ''' <summary>
    ''' Stays True until Form_Load completes, marking the loading phase.
    ''' </summary>
    Private _LoadFlag As Boolean = True
    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Matches the owner's left edge and bottom edge; this needs Owner to be set.
        Me.Location = New Point(Me.Owner.Location.X, (Me.Owner.Location.Y + (Me.Owner.Height - Me.Height)))
        cmbSyuTitleFont.SetComboBox()
        InitializeSet()
        _LoadFlag = False
    End Sub
    Private Sub btnSyuTemplate_Click(sender As System.Object, e As System.EventArgs) Handles btnSyuTemplate.Click
        Using frmTemplate As New F_HensyuCom6
            frmTemplate.SyuBunsyo = G_Page(G_Gakunen).SYURYOSYO.SyuBunsyo
            frmTemplate.ShowDialog(Me)
        End Using
        ' Refreshes the form from the current data after the modal dialog returns.
        InitializeSet()
    End Sub
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
