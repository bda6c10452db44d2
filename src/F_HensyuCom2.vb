Option Explicit On
Option Strict On

Imports ClassModule.clsCom通知票_学期年間
Imports ClassModule.clsCom通知票_学期年間.ItemNameConst
Imports ClassModule.clsCom通知票_WordDefine
Imports ClassModule.mod文字列
Imports FarPoint.Win.Spread

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_HensyuCom2
    Inherits TsutiSubForm

    Public Sub New()

        ' The form starts in term (Gakki) mode. This value is assigned before InitializeComponent,
        ' so anything that reads it while the controls are being built already sees term mode, not
        ' the enum default.
        Me.学期年間 = EnumReport.Gakki

        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws. Otherwise the form's own handle and controls would not be released.
        Try
            ' The container is disposed only on an explicit Dispose call and only if the designer
            ' created one. Finalizer-driven calls skip it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are designer-managed controls declared WithEvents, so their events can be wired with
    ''' Handles clauses. Renaming or removing one here breaks any Handles clause that names it.
    ''' </summary>
    Friend WithEvents gpbHensyuCom2 As System.Windows.Forms.GroupBox
    Friend WithEvents gpbComBiko As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton3 As ComControl.ComButtonStandard
    Friend WithEvents ComButton4 As ComControl.ComButtonStandard
    Friend WithEvents chkComBikoUmu As TsutiCheckBox
    Friend WithEvents rdbComSyukeiType1 As TsutiRadioButtonInt
    Friend WithEvents rdbComSyukeiType2 As TsutiRadioButtonInt
    Friend WithEvents txtComBikoTitle As TsutiTextString
    Friend WithEvents cmbComHanniGakki As ComControl.ComClassicComboBox
    Friend WithEvents chkComBikoGakkiHyoji As TsutiCheckBox
    Friend WithEvents txtComBikoFontSize As TsutiFontSize
    Friend WithEvents lblHyoGakunenKumiTitleFontSizeUnit As System.Windows.Forms.Label
    Friend WithEvents txtComTitleFontSize As TsutiFontSize
    Friend WithEvents lblHyoGakunenKumiTitleFontSize As System.Windows.Forms.Label
    Friend WithEvents txtComTitle As TsutiTextString
    Friend WithEvents lblHyoGakunenKumiTitle As System.Windows.Forms.Label
    Friend WithEvents gpbComSyukeiType As System.Windows.Forms.GroupBox
    Friend WithEvents lblComGakkiFontSize As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtComGakkiFontSize As TsutiFontSize
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnDefault As ComControl.ComButtonStandard
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkComTenkaiHoko As TsutiCheckBox
    Friend WithEvents gpbComTenkaiHoko As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton2 As ComControl.ComButtonStandard
    Friend WithEvents ComButton5 As ComControl.ComButtonStandard
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdbComTenkaiHoko1 As TsutiRadioButtonInt
    Friend WithEvents rdbComTenkaiHoko2 As TsutiRadioButtonInt
    Friend WithEvents chkComMonthHyoji As TsutiCheckBox
    Friend WithEvents chkComAugustHyoki As TsutiCheckBox
    Friend WithEvents gpbComNenkan As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton6 As ComControl.ComButtonStandard
    Friend WithEvents ComButton7 As ComControl.ComButtonStandard
    Friend WithEvents chkComNenkanSumHyoji As TsutiCheckBox
    Friend WithEvents chkComNenkanSumNissuHyoji As TsutiCheckBox
    Friend WithEvents gpbComHanni As System.Windows.Forms.GroupBox
    Friend WithEvents ComButton8 As ComControl.ComButtonStandard
    Friend WithEvents ComButton9 As ComControl.ComButtonStandard
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbComHanniSyukketsu1 As ComControl.ComClassicComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cmbComHanniSyukketsu2 As ComControl.ComClassicComboBox
    Friend WithEvents cmbComHanniBiko2 As ComControl.ComClassicComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbComHanniBiko1 As ComControl.ComClassicComboBox
    Friend WithEvents chkComGakkiSumHyoji As TsutiCheckBox
    Friend WithEvents chkComGakkiSumNissuHyoji As TsutiCheckBox
    Friend WithEvents gpbComAugust As System.Windows.Forms.GroupBox
    Friend WithEvents rdbComAugustHyoki2 As TsutiRadioButtonInt
    Friend WithEvents rdbComAugustHyoki1 As TsutiRadioButtonInt
    Friend WithEvents ComButton10 As ComControl.ComButtonStandard
    Friend WithEvents ComButton11 As ComControl.ComButtonStandard
    Friend WithEvents rdbComAugustHyoki5 As TsutiRadioButtonInt
    Friend WithEvents rdbComAugustHyoki4 As TsutiRadioButtonInt
    Friend WithEvents gpbSample As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSample As System.Windows.Forms.Panel
    Friend WithEvents pnlBackGround As System.Windows.Forms.Panel
    Friend WithEvents pnlPreview As TsutiPanel
    Friend WithEvents btnClose As ComControl.ComButtonStandard
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents sprSettei As ComSpread.ComSpread
    Friend WithEvents sprSettei_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents rdbGakiNenkan1 As TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan2 As TsutiRadioButtonInt
    Friend WithEvents rdbGakiNenkan3 As TsutiRadioButtonInt

    ''' <summary>
    ''' Only the _ORG pair is declared WithEvents. Events raised by _ENT1 and _ENT2 cannot be bound
    ''' with Handles clauses in this class.
    ''' </summary>
    Private _ENT1 As Entity
    Private _ENT2 As Entity
    Friend WithEvents _ORG1 As Entity
    Friend WithEvents _ORG2 As Entity

    Private _出欠の記録 As TsutiSyuketsu
    Private _備考 As Boolean = False

    ''' <summary>
    ''' This starts True on every new instance.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    ''' <summary>
    ''' These are zero-based column positions 0 to 4 and must stay distinct. Being ReadOnly, they
    ''' can only be changed here or in a constructor.
    ''' </summary>
    Private ReadOnly _ColHyoji As Integer = 0
    Private ReadOnly _ColKomoku As Integer = 1
    Private ReadOnly _ColTitle As Integer = 2
    Private ReadOnly _ColTitleFontSize As Integer = 3
    Private ReadOnly _ColTextFontSize As Integer = 4

End Class
