' Holds the fields and lifetime code of a sub-form derived from TsutiSubForm. The constructor sets
' up the form through InitializeComponent, and Dispose releases the component container before the
' base form. The class keeps an initial-load flag that starts True, an Excel helper object, and
' the name of the workbook used for printing. It also fixes the spread-grid column indexes 0 to 8,
' where each font-size column is followed by its guideline column.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_HensyuGak7
    Inherits TsutiSubForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit dispose, and only when the
            ' container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this call sits in Finally, the base form is disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtGakSyokenMojiSu As TsutiMojiSu
    Friend WithEvents lblSeiMojiSu1 As System.Windows.Forms.Label
    Friend WithEvents lblSeiMojiSu As System.Windows.Forms.Label
    Friend WithEvents chkKobetuOption As TsutiCheckBox
    Friend WithEvents TsutiMojiSu1 As TsutiMojiSu
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnAllSet As ComControl.ComButtonStandard
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numDefault As TsutiFontSize
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label

    '初期データ読込制御フラグ
    Private _LoadFlag As Boolean = True

    ''' <summary>エクセルクリエータオブジェクト</summary>
    Dim XlsCreator1 As New ComControl.ComExcel

    '印刷シート名
    Private ReadOnly EXL_TMP_FILE As String = "学習のようす所見評価.xlsx"

    'スプレッド表示データ
    Private ReadOnly _ColHyoji As Integer = 0           '表示区分
    Private ReadOnly _ColSubjectNm As Integer = 1       '教科名称
    Private ReadOnly _ColKomoku As Integer = 2          '項目五十音
    Private ReadOnly _ColSubjectCd As Integer = 3       '教科コード
    Private ReadOnly _ColKyokaSort As Integer = 4       '教科ソート順
    ''' <summary>
    ''' Columns 5 and 6 hold the font size and guideline for items, and columns 7 and 8 hold the
    ''' same pair for evaluations.
    ''' </summary>
    Private ReadOnly _ColKomokuFontSize As Integer = 5  '項目
    Private ReadOnly _ColKomokuMeyasu As Integer = 6    '項目
    Private ReadOnly _ColHyokaFontSize As Integer = 7   '評価
    Private ReadOnly _ColHyokaMeyasu As Integer = 8     '評価

End Class
