' Designer half of a form class that derives from ComControl.ComForm and lays out a settings
' screen: two classic combo boxes for alignment and frame options, several standard buttons, a
' Tsuika2Spread grid with its sheet view, and two context menus (one for clipboard actions, one
' for inserting, adding, deleting and sizing rows and columns). The constructor builds these
' controls through InitializeComponent, and Dispose releases the designer's component container
' before handing off to the base form. The class also carries the form's working state: the Entity
' property, cell and tree-item objects, row-height and column-width lists, and two Boolean flags.
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.Drawing
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports CM = ComClass.CmnClass
Imports SC = ComClass.StrClass
Imports XlsCreator = ExcelCreator.Xls.Creator
Imports AppProperties = ComClass.AppProperties
Imports ComClass.AppProperties.AppMode
Imports MD = ComClass.MessageData

''' <summary>
''' 未使用
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_Tsuika2
    Inherits ComControl.ComForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form's Dispose still runs even if releasing the
        ' component container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True) and only when
            ' it exists; it stays Nothing if the designer added no components.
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
    ''' Declared WithEvents so event handlers can attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents cmbHAlign As ComControl.ComClassicComboBox
    Friend WithEvents btnTekiyoAlign As ComControl.ComButtonStandard
    Friend WithEvents btnMake As ComControl.ComButtonStandard
    Friend WithEvents cmbWakuYoko As ComControl.ComClassicComboBox
    Friend WithEvents cmbWakuTate As ComControl.ComClassicComboBox
    Friend WithEvents btnYobi As ComControl.ComButtonStandard
    ''' <summary>
    ''' The grid is the project's own Tsuika2Spread type, and sprSettei_Sheet1 is the sheet view it
    ''' displays.
    ''' </summary>
    Friend WithEvents sprSettei As PRJ_TsutiSakusei.Tsuika2Spread
    Friend WithEvents sprSettei_Sheet1 As FarPoint.Win.Spread.SheetView
    ''' <summary>
    ''' cmsMenu holds the cut, copy, paste and clear items, while cmsMenuCells holds the row and
    ''' column insert, add, delete, width and height items.
    ''' </summary>
    Friend WithEvents cmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsMenuCells As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmRowIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRowAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRowDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmColIns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmColAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmColDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblSpreadArea As System.Windows.Forms.Label
    Friend WithEvents tsmColWidth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRowHeight As System.Windows.Forms.ToolStripMenuItem

#Region "コンストラクタ(New)"

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field is Nothing until
    ''' it has run.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "プロパティ"
    '2015.06.24 update start
    ''' <summary>
    ''' メインフォームのポインタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Entity As Entity = Nothing

    '2015.06.24 update end

    ''' <summary>
    ''' 帳票用セルオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Private _Cells As Entity.EntityCells = Nothing

    ''' <summary>
    ''' ツリービュー項目オブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Private _TreeItem As New TsuikaTreeItem

    ''' <summary>
    ''' Load flag starts True and the init flag further down starts False, so code that checks them
    ''' can tell the first pass from later ones.
    ''' </summary>
    Private _LoadFlag As Boolean = True

    ''' <summary>
    ''' 行高さ
    ''' </summary>
    ''' <remarks></remarks>
    Private _RowHeight As New List(Of Double)

    ''' <summary>
    ''' 列幅
    ''' </summary>
    ''' <remarks></remarks>
    Private _ColWidth As New List(Of Double)

    Private _InitFlag As Boolean = False

    Private ReadOnly _ColHyoji As Integer = 9999

#End Region

End Class
