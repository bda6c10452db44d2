Imports PRJ_TsutiSakusei

' Jobs 20–22: distributing the layout, printing the chosen pupils' report cards, writing them to Excel.
Public Class PrintTests

    ' The designer on a new A4×4 layout of three terms.
    Private Function OpenDesigner() As F_TsutiSakusei
        NewDataRoot()
        Dim d As New F_TsutiSakusei With {.書式区分 = EnumSyoshikiKbn.AddNew, .用紙タイプ = EnumPaperType.A4_4, .学期制 = EnumGakisei.Gakki3}
        d.Show()
        Application.DoEvents()
        Return d
    End Function

    ' Queues the output steps: the learning page only and setup in F_Insatsu, then OK; pupils 1 and
    ' 3 of the seeded class; the closing message.
    Private Sub QueueOutput(ByVal setup As Action(Of F_Insatsu))
        WhenShown(Of F_Insatsu)(Sub(f)
                                    f.chkHyoshi.Checked = False
                                    f.chkSeikatsu.Checked = False
                                    f.chkSyuryosyo.Checked = False
                                    setup(f)
                                    f.btnOK.PerformClick()
                                End Sub)
        WhenShown(Of F_InsatsuSelectJido)(Sub(s)
                                              s.lstJido.SetSelected(0, True)
                                              s.lstJido.SetSelected(2, True)
                                              s.btnOK.PerformClick()
                                          End Sub)
        Answer(DialogResult.OK)
    End Sub

    ' A printer of the test: each page is drawn on a bitmap of 72 dpi, as on the PDF printer.
    Private Class PagePrinter : Inherits Printing.PrintController
        Public ReadOnly Pages As New List(Of Bitmap)
        Public Overrides Function OnStartPage(ByVal document As Printing.PrintDocument, ByVal e As Printing.PrintPageEventArgs) As Graphics
            Dim b As New Bitmap(595, 842)
            b.SetResolution(72, 72)
            Pages.Add(b)
            Dim g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.White)
            Return g
        End Function
        Public Function Png(ByVal i As Integer) As String
            Using ms As New IO.MemoryStream
                Pages(i).Save(ms, Imaging.ImageFormat.Png)
                Return Convert.ToBase64String(ms.ToArray)
            End Using
        End Function
    End Class

    <Fact>
    Public Sub PrintsEachChosenPupilsPageWithTheirValues()
        Dim d As F_TsutiSakusei = OpenDesigner()
        Dim pc As New PagePrinter
        Dim printed As New List(Of String)
        QueueOutput(Sub(f)
                        f.PrintDocument1.PrintController = pc
                        AddHandler f.PrintDocument1.PrintPage, Sub(s, e) printed.Add(G_Manager.P_JD_BASE.Name & G_ExecuteType.ToString)
                    End Sub)
        d.btnPrint.PerformClick()
        Assert.True(AllDone)
        Assert.Equal({"青木　健太通知表", "上田　大翔通知表"}, printed)
        Assert.NotEqual(pc.Png(0), pc.Png(1))
        Assert.Equal(EnumExecuteType.書式設定, G_ExecuteType)
        d.Close()
    End Sub

    <Fact>
    Public Sub ChoosingNoPupilPrintsNothing()
        Dim d As F_TsutiSakusei = OpenDesigner()
        Dim printed As Integer = 0
        Dim stillOpen As Boolean = False
        WhenShown(Of F_Insatsu)(Sub(f)
                                    AddHandler f.PrintDocument1.PrintPage, Sub(s, e) printed += 1
                                    f.btnOK.PerformClick()
                                    f.btnClose.PerformClick()
                                End Sub)
        WhenShown(Of F_InsatsuSelectJido)(Sub(s)
                                              s.btnOK.PerformClick()
                                              stillOpen = s.Visible
                                              s.btnClose.PerformClick()
                                          End Sub)
        Answer(DialogResult.OK)
        d.btnPrint.PerformClick()
        Assert.True(AllDone)
        Assert.Equal("児童が選択されていません。", Messages.Last)
        Assert.True(stillOpen)
        Assert.Equal(0, printed)
        d.Close()
    End Sub

    <Fact>
    Public Sub ExcelModeWritesASheetPerPupil()
        Dim d As F_TsutiSakusei = OpenDesigner()
        Dim strPath As String = IO.Path.Combine(Path.P_TemporaryPath, "通知表.xls")
        QueueOutput(Sub(f)
                        f.rdbExcel.Checked = True
                        f.txtExcelPath.Text = strPath
                    End Sub)
        d.btnPrint.PerformClick()
        Assert.True(AllDone)
        Using fs As IO.Stream = IO.File.OpenRead(strPath)
            Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook(fs)
            Assert.Equal({"1_青木　健太(学習)", "3_上田　大翔(学習)"}, Enumerable.Range(0, wb.NumberOfSheets).Select(Function(i) wb.GetSheetName(i)))
            Dim texts = From r As NPOI.SS.UserModel.IRow In wb.GetSheetAt(1) From c In r.Cells Select t = c.ToString()
            Assert.Contains("上田　大翔", texts)
        End Using
        d.Close()
    End Sub

    <Fact>
    Public Sub DistributionWritesTheFilesOfEveryGradeAndTerm()
        Dim d As F_TsutiSakusei = OpenDesigner()
        d.chkKakutei.Checked = True
        WhenShown(Of F_SyoshikiSave)(Sub(s)
                                         s.txtSyoshiki.Text = "配布用"
                                         s.btnOK.PerformClick()
                                     End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        d.btnSyoshikiSave1.PerformClick()
        Dim strDir As String = IO.Path.Combine(Path.P_TemporaryPath, "配布")
        WhenShown(Of F_SyoshikiHaifu)(Sub(h)
                                          h.txtFolder.Text = strDir
                                          h.btnOK.PerformClick()
                                      End Sub)
        Answer(DialogResult.Yes)
        Answer(DialogResult.OK)
        d.btnSyoshikiHaifu.PerformClick()
        Assert.True(AllDone)
        Dim files = From n In {"１", "２", "３", "４", "５", "６"} From g In {"１学期", "２学期", "３学期"} Select n & "年" & g & ".xls"
        Assert.Equal(files.OrderBy(Function(s) s), IO.Directory.GetFiles(IO.Path.Combine(strDir, "配布用")).Select(AddressOf IO.Path.GetFileName).OrderBy(Function(s) s))
        d.Close()
    End Sub

End Class
