' Helpers for FarPoint Spread controls. SetSpreadSize resizes a control to fit its active sheet's
' rows and columns. EnabledSpreadCell locks or unlocks one cell and shows the state with the
' shared colours G_CLR_Normal or G_CLR_Locked.
Option Strict On
Option Explicit On
Imports System.Linq
Imports System.Windows.Forms

Module mdlSpread
    ''' <summary>スプレッドサイズ自動設定</summary>
    ''' <param name="objSpread">スプレッドオブジェクト</param>
    ''' <param name="intMaxDispRows">最大表示行数</param>
    Public Sub SetSpreadSize(ByRef objSpread As FarPoint.Win.Spread.FpSpread, Optional ByVal intMaxDispRows As Integer = -1)
        Dim intRows As Integer
        Dim intCnt_Row As Integer
        Dim intCnt_Col As Integer
        Dim sngRowHeight As Single = 0
        Dim sngColWidth As Single = 0

        intRows = objSpread.ActiveSheet.RowCount

        ' The default of -1 counts every row, and a cap larger than RowCount changes nothing.
        ' Example: 30 rows of height 20 with intMaxDispRows 10 give a height of 200 before the
        ' border allowance.
        If intMaxDispRows <> -1 Then
            intRows = Math.Min(objSpread.ActiveSheet.RowCount, intMaxDispRows)
        End If

        '行・列の合計からスプレッドサイズを設定
        sngRowHeight = 0F
        For intCnt_Row = 0 To intRows - 1
            sngRowHeight += objSpread.ActiveSheet.Rows(intCnt_Row).Height
        Next
        sngColWidth = 0F
        For intCnt_Col = 0 To objSpread.ActiveSheet.ColumnCount - 1
            sngColWidth += objSpread.ActiveSheet.Columns(intCnt_Col).Width
        Next

        '縦スクロールバーを表示する設定の場合、縦スクロールバー分列幅を増やす
        If objSpread.VerticalScrollBarPolicy <> FarPoint.Win.Spread.ScrollBarPolicy.Never Then
            ' 17 pixels are added as room for the vertical scroll bar whenever its policy is not
            ' Never, so the bar does not cover the last column.
            sngColWidth += 17
        End If

        ' The border adds 4 pixels for Fixed3D and 2 for FixedSingle, and CInt rounds the Single
        ' sums to whole pixels.
        Select Case objSpread.BorderStyle
            Case System.Windows.Forms.BorderStyle.Fixed3D
                objSpread.Height = CInt(sngRowHeight + 4)
                objSpread.Width = CInt(sngColWidth + 4)
            Case System.Windows.Forms.BorderStyle.FixedSingle
                objSpread.Height = CInt(sngRowHeight + 2)
                objSpread.Width = CInt(sngColWidth + 2)
            Case System.Windows.Forms.BorderStyle.None
                objSpread.Height = CInt(sngRowHeight)
                objSpread.Width = CInt(sngColWidth)
        End Select
    End Sub

    ''' <summary>スプレッドセルの使用制限</summary>
    ''' <param name="objSpread">対象となるスプレッドオブジェクト</param>
    ''' <param name="intRow">対象行</param>
    ''' <param name="intCol">対象列</param>
    ''' <param name="blnEnabled">可否フラグ</param>
    Public Sub EnabledSpreadCell(ByVal objSpread As FarPoint.Win.Spread.FpSpread, ByVal intRow As Integer, ByVal intCol As Integer, ByVal blnEnabled As Boolean)
        With objSpread.ActiveSheet
            If blnEnabled = True Then
                .Cells(intRow, intCol).Locked = False
                .Cells(intRow, intCol).BackColor = G_CLR_Normal
            Else
                .Cells(intRow, intCol).Locked = True
                .Cells(intRow, intCol).BackColor = G_CLR_Locked
            End If
        End With
    End Sub
End Module
