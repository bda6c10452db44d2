' A button that recolors itself whenever its Enabled state changes, after the base class has
' handled the change: royal blue with white text when enabled, silver with black text when
' disabled.
Imports ComControl

Public Class TsutiHensyuButton
    Inherits ComButtonStandard

    Private ReadOnly CLR_ButtonAbleBack As Color = Color.RoyalBlue
    Private ReadOnly CLR_ButtonAbleFore As Color = Color.White
    Private ReadOnly CLR_ButtonDisableBack As Color = Color.Silver
    Private ReadOnly CLR_ButtonDisableFore As Color = Color.Black

    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        MyBase.OnEnabledChanged(e)

        If Me.Enabled = True Then
            Me.BackColor = CLR_ButtonAbleBack
            Me.ForeColor = CLR_ButtonAbleFore
        Else
            Me.BackColor = CLR_ButtonDisableBack
            Me.ForeColor = CLR_ButtonDisableFore
        End If
    End Sub
End Class
