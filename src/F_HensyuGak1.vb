' Partial class for a form built on TsutiSubForm that edits font sizes, titles and centering
' settings, with a close button, an apply-to-all button, a default font-size field and a combo
' box. The constructor runs the base form's setup before InitializeComponent creates these
' controls, and Dispose releases the components container before the base form is disposed. The
' file also creates a ComExcel helper with a workbook name and fixes the column positions of the
' table the form works with.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_HensyuGak1
    Inherits TsutiSubForm

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets handlers written elsewhere in the class bind to their
    ''' events with a Handles clause.
    ''' </summary>
    Friend WithEvents txtGakSubjectTitleFontSize As TsutiFontSize
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtGakSubjectTitle As TsutiTextString
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtGakSubjectFontSize As TsutiFontSize
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pnlGakKanten As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtGakKantenFontSize As TsutiFontSize
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtGakKantenTitleFontSize As TsutiFontSize
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtGakKantenTitle As TsutiTextString
    Friend WithEvents chkGakKantenCentering As TsutiCheckBox
    Friend WithEvents pnlGakKomoku As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtGakKomokuTitleFontSize As TsutiFontSize
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtGakKomokuTitle As TsutiTextString
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents btnAllSet As ComControl.ComButtonStandard
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numDefault As TsutiFontSize
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmbKintoWari As System.Windows.Forms.ComboBox

    Private _LoadFlag As Boolean = True
    Private _CheckOnly As Boolean = False

    ''' <summary>
    ''' A new ComExcel object is created with each form instance, so separate forms do not share it.
    ''' </summary>
    Private XlsCreator1 As New ComControl.ComExcel
    Private ReadOnly EXL_TMP_FILE As String = "学習のようす.xlsx"

    '列定数の設定
    Private ReadOnly _ColRenban As Integer = 0      '列番連番
    Private ReadOnly _ColHyoji As Integer = 1       '列番表示有無
    Private ReadOnly _ColSubjectNm As Integer = 2   '列番科目名
    Private ReadOnly _ColKantenCd As Integer = 3    '列番観点コード
    Private ReadOnly _ColKanten1 As Integer = 4     '列番観点1
    Private ReadOnly _ColKanten2 As Integer = 5     '列番観点2
    Private ReadOnly _ColKomoku As Integer = 6      '列番項目数
    Private ReadOnly _ColFontSize As Integer = 7    '列番フォントサイズ

    Public Sub New()

        ' The base constructor must come first so that TsutiSubForm is set up before
        ' InitializeComponent adds controls to it.
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call, not from the finalizer,
            ' and only if it was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
