' Progress dialog that shows a message label and a progress bar through properties. Setting the
' message or the value repaints the form and handles pending window messages, so changes appear
' during long work on the UI thread.
Option Strict Off
Option Explicit On

Public Class F_Progress
#Region " 定数・変数等定義 "

    'メッセージプロパティ
    Public Property Message() As String
        Get
            Message = lblMessage.Text
        End Get
        Set(ByVal value As String)
            lblMessage.Text = value
            Me.Refresh()
            System.Windows.Forms.Application.DoEvents()
        End Set
    End Property

    'プログレスバー最大値プロパティ
    Public Property MaximumValue() As Integer
        Get
            MaximumValue = pgsBar.Maximum
        End Get
        Set(ByVal value As Integer)
            ' Unlike Value and Message, this setter does not repaint the form.
            pgsBar.Maximum = value
        End Set
    End Property
    '現在位置プロパティ
    Public Property Value() As Integer
        Get
            Value = pgsBar.Value
        End Get

        Set(ByVal newValue As Integer)
            pgsBar.Value = newValue
            Me.Refresh()
            System.Windows.Forms.Application.DoEvents()
        End Set
    End Property
#End Region

End Class
