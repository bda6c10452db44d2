' Stand-in for the ComControl library's forms and frame parts (ComForm, ComForm1, ComHimaSubFormA,
' ComHimaSubPanel, ComHimaPicture), built on the WinForms Form, Panel and PictureBox.
Namespace ComControl

    Public Class ComForm : Inherits Form
        ''' <summary>Keeps the client size when the caption is set, as the designers expect (Mono keeps the outer size, and a
        ''' caption set after ControlBox = False adds a title bar that would take its height from the client area).</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim sz As Size = ClientSize
                MyBase.Text = value
                ClientSize = sz
            End Set
        End Property

        ''' <summary>Mono docks an up-down box's text box across the whole box, under its spin buttons, which then
        ''' hide a right-aligned number; brought to the front, the text box docks beside them as on Windows.</summary>
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is UpDownBase Then e.Control.Controls.OfType(Of TextBox)().First().BringToFront()
        End Sub
    End Class

    ''' <summary>Main frame: pnlTop, pnlRight, pnlBottom and pnlFill docked, with class and term combos on top.</summary>
    Public Class ComForm1
        Inherits ComForm
        Public ReadOnly pnlTop As New Panel With {.Dock = DockStyle.Top, .Height = 50}
        Public ReadOnly pnlRight As New Panel With {.Dock = DockStyle.Right, .Width = 100}
        Public ReadOnly pnlBottom As New Panel With {.Dock = DockStyle.Bottom, .Height = 50}
        Public ReadOnly pnlFill As New Panel With {.Dock = DockStyle.Fill}
        Public ReadOnly cmbClass As New ComClassicComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 120}
        Public ReadOnly cmbGaki As New ComClassicComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 120}
        Public Property Title As String = ""
        Private _bottomMenu As Boolean = True

        Public Sub New()
            Controls.AddRange(New Control() {cmbGaki, cmbClass, pnlFill, pnlRight, pnlBottom, pnlTop})
        End Sub

        Public Property BottomVisible As Boolean
            Get
                Return pnlBottom.Visible
            End Get
            Set(value As Boolean)
                pnlBottom.Visible = value
            End Set
        End Property

        ''' <summary>Shows or hides the controls placed on the bottom panel.</summary>
        Public Property BottomMenuVisible As Boolean
            Get
                Return _bottomMenu
            End Get
            Set(value As Boolean)
                _bottomMenu = value
                For Each c As Control In pnlBottom.Controls : c.Visible = value : Next
            End Set
        End Property

        Public Property ClassVisible As Boolean
            Get
                Return cmbClass.Visible
            End Get
            Set(value As Boolean)
                cmbClass.Visible = value
            End Set
        End Property

        Public Property GakiVisible As Boolean
            Get
                Return cmbGaki.Visible
            End Get
            Set(value As Boolean)
                cmbGaki.Visible = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Dialog with a title band and a bottom panel holding OK and Close. OK closes the dialog with
    ''' DialogResult.OK only when OnOkButton returns True.
    ''' </summary>
    Public Class ComHimaSubFormA
        Inherits ComForm
        Public ReadOnly pnlBottom As New Panel With {.Location = New Point(4, 433), .Size = New Size(457, 63)}
        Public WithEvents btnOK As New ComButtonStandard With {.Text = "OK", .Location = New Point(96, 16), .Size = New Size(112, 32)}
        Public WithEvents btnClose As New ComButtonStandard With {.Text = "閉じる", .Location = New Point(249, 16), .Size = New Size(112, 32), .CausesValidation = False}
        Public Property IconImage As String = ""
        Private _title As String = ""

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterParent
            pnlBottom.Controls.AddRange(New Control() {btnOK, btnClose})
            Controls.Add(pnlBottom)
        End Sub

        Public Property TitleString As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value : Invalidate()
            End Set
        End Property

        ''' <summary>Checks before OK closes the dialog; False keeps it open.</summary>
        Protected Overridable Function OnOkButton() As Boolean
            Return True
        End Function

        Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
            If Not OnOkButton() Then Return
            DialogResult = DialogResult.OK
            If Not Modal Then Close()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using f As New Font(Font.FontFamily, 13, FontStyle.Bold), b As New SolidBrush(Color.FromArgb(90, 70, 50))
                e.Graphics.DrawString(_title, f, b, 8, 8)
                e.Graphics.DrawLine(Pens.Peru, 4, 34, ClientSize.Width - 4, 34)
            End Using
        End Sub
    End Class

    ''' <summary>Panel that draws its Title at ArrangeValue from its top-left corner.</summary>
    Public Class ComHimaSubPanel
        Inherits Panel
        Private _title As String = ""
        Public Property ArrangeValue As Integer

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property Title As String
            Get
                Return _title
            End Get
            Set(value As String)
                _title = value : Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, _title, Font, New Point(ArrangeValue, ArrangeValue), ForeColor)
        End Sub
    End Class

    Public Class ComHimaPicture
        Inherits PictureBox
        Public Property FontSize As Single
            Get
                Return Font.Size
            End Get
            Set(value As Single)
                Font = New Font(Font.FontFamily, value, Font.Style)
            End Set
        End Property
    End Class

End Namespace
