Imports PRJ_TsutiSakusei
Imports NPOI.SS.UserModel

' The school-life item list exported to Excel from F_HensyuSei1 (opened from the designer).
Public Class ExcelTests

    <Fact>
    Public Sub ItemListExportWritesOneSheetPerGrade()
        NewDataRoot()
        DataTests.Query("UPDATE TC_SEIKATSU_YOSU_SAVE SET Komoku = Komoku || Nen")
        Dim path As String = IO.Path.Combine(ComShare.GL.Path.P_TemporaryPath, "items.xlsx")
        InDesigner(Sub(d)
                       d.tcrShoshiki.SelectedTab = d.TabPage3
                       d.btnSeiHensyu1.PerformClick()
                   End Sub,
                   Sub()
                       WhenShown(Of F_HensyuSei1)(Sub(f) f.BeginInvoke(Sub()
                                                                           f.btnSeiExSave.PerformClick()
                                                                           f.btnClose.PerformClick()
                                                                       End Sub))
                       WhenFileDialog(path)
                       Answer(DialogResult.OK)
                   End Sub)
        Assert.True(AllDone)
        Using fs As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
            Dim book As IWorkbook = WorkbookFactory.Create(fs)
            Assert.Equal(6, book.NumberOfSheets)
            For nen As Integer = 1 To 6
                Dim sh As ISheet = book.GetSheetAt(nen - 1)
                For gaki As Integer = 1 To 3
                    Dim items = L_SEIKATSU_YOSU.FindListEx(nen, gaki)
                    Assert.NotEmpty(items)
                    For i As Integer = 0 To items.Count - 1
                        Dim row As IRow = sh.GetRow(2 + i)
                        Assert.Equal(gaki & "学期", row.GetCell(gaki * 3 - 3).StringCellValue)
                        Assert.Equal(items(i).Komoku, row.GetCell(gaki * 3 - 2).StringCellValue)
                        Assert.Equal(items(i).Yosu, row.GetCell(gaki * 3 - 1).StringCellValue)
                    Next
                Next
                Assert.EndsWith(nen.ToString, sh.GetRow(2).GetCell(1).StringCellValue)
            Next
        End Using
    End Sub

End Class
