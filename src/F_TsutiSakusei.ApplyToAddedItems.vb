' Applies the font picked in cmbFont to every header item and every added item on pages 1 through
' 6 once the user confirms, then refreshes and redraws the preview. For table-type added items the
' font is also set on each cell of the table's ENT grid. G_Page and G_Tsuika are both indexed 1 to
' 6 here.
Imports ExcelCreator.Xls
Imports ExcelCreator.Xls.Ver97_2003
Imports ExcelCreator.Graphic
Imports ExcelCreator
Imports ExcelCreator.Shared
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.Input.FarPointABS
Imports GrapeCity.Win.Input.SPDProviders
Imports System.Runtime.InteropServices.Marshal

Partial Public Class F_TsutiSakusei
    Inherits PRJ_TsutiSakusei.TsutiMainForm

    Private Sub btnApplyTsuika_Click(sender As Object, e As EventArgs) Handles btnApplyTsuika.Click
        ' While _LoadFlag is True the handler returns before asking or changing anything.
        If _LoadFlag = True Then
            Exit Sub
        End If

        ' Message 659 asks for confirmation, and answering No leaves every font unchanged.
        If ComShare.MS.clsMsg.ShowMessage(Me, 659) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim i As Integer
        Dim j As Integer
        Dim OldFontName As String 'フォント名を退避

        'ヘッダーへフォント設定
        For i = 1 To 6

            'ヘッダー全体
            G_Page(i).HYOSHI.Ayumi.FontName = cmbFont.Text
            G_Page(i).SYURYOSYO.SyuBunsyo.TitleFontName = cmbFont.Text
            G_Page(i).SYURYOSYO.Mikata.FontName = cmbFont.Text

            '追加全体
            For j = 0 To G_Tsuika(i).TsuikaDetail.Count - 1
                G_Tsuika(i).TsuikaDetail.Item(j).FontName = cmbFont.Text
                G_Tsuika(i).TsuikaDetail.Item(j).UpdateEntity()
                If G_Tsuika(i).TsuikaDetail.Item(j).Type = EnumTsuikaType.Table Then
                    '追加テーブルの場合、セル単位でもフォント設定
                    Dim RowIdx As Integer
                    Dim ColIdx As Integer
                    ' The bounds come from CellsEx while the cells are written through ENT.Cells,
                    ' so both must describe the same grid size.
                    For RowIdx = 0 To G_Tsuika(i).TsuikaDetail.Item(j).CellsEx.Rows - 1
                        For ColIdx = 0 To G_Tsuika(i).TsuikaDetail.Item(j).CellsEx.Cols - 1
                            OldFontName = G_Tsuika(i).TsuikaDetail.Item(j).ENT.Cells(RowIdx, ColIdx).FontName
                            G_Tsuika(i).TsuikaDetail.Item(j).ENT.Cells(RowIdx, ColIdx).FontName = cmbFont.Text
                        Next
                    Next
                    ' UpdateEntity runs again after the cell loop, so the per-cell fonts are
                    ' applied after the item-level call above.
                    G_Tsuika(i).TsuikaDetail.Item(j).UpdateEntity()
                End If
            Next
        Next

        ' Once every item is changed, the form-level update runs once, and then the preview panel
        ' is redrawn from point (0, 0).
        UpdateEntity(True, -1, True, -1, "", False)

        '枠のフォント更新
        pnlPreview1.DrawEntity(New System.Drawing.Point(0, 0))

    End Sub
End Class
