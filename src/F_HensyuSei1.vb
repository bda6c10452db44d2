' Partial form class holding the form's constructor, disposal of designer-created components, an
' Excel helper instance and the column positions used on a FarPoint Spread sheet.
Imports System.Data.OleDb
Imports FarPoint.Win
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_HensyuSei1
    Inherits TsutiSubForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base class Dispose still runs if releasing the components
        ' throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True) and only
            ' if the designer created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'アプリケーション定義変数宣言部
    Private _LoadFlag As Boolean = True
    Private XlsCreator1 As ComControl.ComExcel = New ComControl.ComExcel()

    'アプリケーション定数宣言部
    Private ReadOnly EXL_TMP_FILE As String = "学校生活のようす.xlsx"

    'スプレッドシートの列設定
    Private ReadOnly _ColRenban As Integer = 0              '列_連番
    ''' <summary>
    ''' Together with _ColRenban, these are zero-based column indexes running 0 to 7 without gaps,
    ''' so any change must keep them unique and in line with the sheet's column count.
    ''' </summary>
    Private ReadOnly _ColHyoji As Integer = 1               '列_出欠席欄表示
    Private ReadOnly _ColTsuikaRenban As Integer = 2        '列_追加連番
    Private ReadOnly _ColKanten As Integer = 3              '列_観点
    Private ReadOnly _ColKomoku As Integer = 4               '列_項目名
    Private ReadOnly _ColWrkRenban As Integer = 5               '列_連番（ワーク用）
    Private ReadOnly _ColSort As Integer = 6                '列_ソート用
    Private ReadOnly _ColFontSize As Integer = 7                '列_フォントサイズ

End Class
