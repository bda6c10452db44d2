' Builds Excel workbooks from the in-memory entity layouts in two ways: one overload writes a
' template book for every grade 1–6 and term, and the other fills a single saved book with one
' copied sheet per child and page. Both draw each visible Entity through ComExcel first. The
' template overload then reopens each book through the Excel interop object model and draws again
' on Worksheet objects. The per-child overload records child, sheet and category in lists that
' UpdateWorkbook replays on the workbook whenever ComExcel raises its event. Both use the shared
' globals G_Entities, G_Gaki, G_Gakunen and G_Manager, and both delete Work.jpg from the temporary
' folder when done.
Option Explicit On

Imports ComControl
Imports ComClass
Imports ComShare
Imports System.IO
Imports System.Runtime.InteropServices

Public Module mdlExcel

    ''' <summary>
    ''' All three paper types point at the same template file name, so the layouts differ only in
    ''' which sheets are drawn and deleted below.
    ''' </summary>
    Public Const EXCEL_TEMP_NAME_A4_4 As String = "通知表の書式設定.xls"
    Public Const EXCEL_TEMP_NAME_A4_3 As String = "通知表の書式設定.xls"
    Public Const EXCEL_TEMP_NAME_A3_1 As String = "通知表の書式設定.xls"

    Public Const EXCEL_SHEET1 As String = "表紙"
    Public Const EXCEL_SHEET2 As String = "学習"
    Public Const EXCEL_SHEET3 As String = "生活"
    Public Const EXCEL_SHEET4 As String = "修了証"

    Public Function MakeExcel(ByVal objForm As System.Windows.Forms.Form, _
                              ByVal strDir As String, _
                              strSyoshikiMei As String) '１クラス一賭けでExcelを作成する

        ' Creates the output folder when missing; output files of the same name are overwritten by
        ' File.Copy below.
        If Not System.IO.Directory.Exists(strDir) Then System.IO.Directory.CreateDirectory(strDir)

        ' Set for the whole template run and set back to False at the end of the method.
        G_Manager.ブランク印刷実行 = True

        Using objProgress As New F_Progress

            '2012/07/19 計画的 ST
            Dim intGaki As Integer = 3
            ' Number of terms: 3 when the system is set to Gakki3, otherwise 2.
            If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
                intGaki = 2
            End If

            ' Saved so the Finally block can restore the shared term after the loop has
            ' overwritten it.
            Dim intCurrentGaki As Integer = G_Gaki
            '2012/07/19 計画的 ED

            Dim strMsg As String = "EXCELテンプレート作成中は、" & vbCrLf & "他のEXCELファイルを編集しないで下さい。"

            objProgress.Message = String.Empty

            '10 ページを 8 ページに(＊13 TNo.1267 170630)
            Select Case G_System.SYSTEM.PaperType
                Case EnumPaperType.A4_4
                    ' Progress ticks twice per category per book, once in each drawing pass, so
                    ' A4_4 with 3 terms gives 6 grades × 3 terms × 4 categories × 2 = 144; A4_3
                    ' has 3 categories (×6) and A3_1 has one (×2).
                    objProgress.MaximumValue = 6 * intGaki * 8
                Case EnumPaperType.A4_3
                    objProgress.MaximumValue = 6 * intGaki * 6
                Case EnumPaperType.A3_1
                    objProgress.MaximumValue = 6 * intGaki * 2
            End Select

            objProgress.Show(objForm)

            ' Process ids are captured before this Excel instance starts so that EndProcess can
            ' compare them with the list taken after Quit.
            Dim ProcessIds As ArrayList = clsExcel.GetProcessIdList
            'Excel起動
            Dim obj As New Microsoft.Office.Interop.Excel.Application
            Dim objBooks As Microsoft.Office.Interop.Excel.Workbooks = obj.Workbooks

            Try
                ' Alerts are off so that Save and Close on the reopened books run without prompts.
                obj.DisplayAlerts = False

                obj.Visible = False

                For intGakunen As Integer = 1 To 6

                    For intGakiNo As Integer = 1 To intGaki

                        ' The shared term is overwritten for each iteration; GetGakiMei reads it
                        ' for the file name, and Finally restores the saved value.
                        G_Gaki = intGakiNo

                        UpdateEntity(False, intGakunen, True, -1, String.Empty, False)

                        ' Name is the grade as a full-width digit, then "年", then the term name
                        ' from GetGakiMei, then ".xls"; grade 1 gives "１年…".
                        Dim strFileName As String = Path.Combine(strDir, StrConv(intGakunen.ToString, VbStrConv.Wide) & "年" & GetGakiMei(G_Gaki) & ".xls")

                        If Not String.IsNullOrEmpty(strSyoshikiMei) Then
                            objProgress.Message = strSyoshikiMei & " " & Path.GetFileName(strFileName) & " 作成中・・・" & vbCrLf & strMsg
                        Else
                            objProgress.Message = Path.GetFileName(strFileName) & " 作成中・・・" & vbCrLf & strMsg
                        End If

                        '9 新規テンプレートを作成する(＊4 1263 170623)
                        Select Case G_System.SYSTEM.PaperType
                            Case EnumPaperType.A4_4
                                ' Each book starts as a fresh copy of the template, replacing any
                                ' earlier output with the same name.
                                System.IO.File.Copy(Path.Combine(GL.Path.P_ExcelPass, EXCEL_TEMP_NAME_A4_4), strFileName, True)
                            Case EnumPaperType.A4_3
                                System.IO.File.Copy(Path.Combine(GL.Path.P_ExcelPass, EXCEL_TEMP_NAME_A4_3), strFileName, True)
                            Case EnumPaperType.A3_1
                                System.IO.File.Copy(Path.Combine(GL.Path.P_ExcelPass, EXCEL_TEMP_NAME_A3_1), strFileName, True)
                        End Select
                        Dim oExcel As New ComControl.ComExcel
                        ' First pass: the copy is opened through ComExcel, and each category's
                        ' visible entities are drawn on the sheet chosen below.
                        oExcel.OpenBookSyoshiki(strFileName, "")

                        '用紙の種類ごとに作成するページを決める(＊13 TNo.1267 170630)
                        Dim arySheet() As Integer = Nothing
                        Select Case G_System.SYSTEM.PaperType
                            Case EnumPaperType.A4_4
                                ' Categories drawn per paper type; each number indexes
                                ' G_Entities(grade) and is reused unchanged in the second pass.
                                arySheet = {1, 2, 3, 4}
                            Case EnumPaperType.A4_3
                                arySheet = {1, 2, 4}
                            Case EnumPaperType.A3_1
                                arySheet = {1}
                        End Select

                        For Each intCategory As Integer In arySheet
                            '１項目一賭けでExcelに出力する
                            Dim lstOverrup As New OverrupList

                            For Each objWork As Entity In G_Entities(intGakunen)(intCategory).Buffer

                                If objWork.Visible = False Then Continue For

                                With oExcel

                                    '10 ページを 8 ページに(＊13 TNo.1267 170630)
                                    Select Case G_System.SYSTEM.PaperType
                                        Case EnumPaperType.A4_4
                                            ' Sheet indexes are 0-based here. A4_4 maps categories
                                            ' 1–4 to sheets 0–3. A4_3 sends 1 to 0, 4 to 3 and 2
                                            ' to 5 (3 is never in its list). A3_1 draws only on
                                            ' sheet 4.
                                            .SheetNo = intCategory - 1
                                        Case EnumPaperType.A4_3
                                            Select Case intCategory
                                                Case 2, 3
                                                    .SheetNo = 5
                                                Case Else
                                                    .SheetNo = intCategory - 1
                                            End Select
                                        Case EnumPaperType.A3_1
                                            .SheetNo = 4
                                    End Select

                                End With

                                objWork.ExcelDraw(oExcel)
                            Next

                            objProgress.Value = objProgress.Value + 1
                        Next

                        '不要なシートを削除する
                        '10 ページを 8 ページに(＊13 TNo.1267 170630)
                        Select Case G_System.SYSTEM.PaperType
                            ' Sheets not drawn on are removed. The second pass expects the
                            ' survivors to stay in order: for A4_3 the sheets drawn as 0, 3 and 5
                            ' become worksheets 1, 2 and 3, and for A3_1 sheet 4 becomes worksheet
                            ' 1.
                            Case EnumPaperType.A4_4
                                oExcel.DeleteSheet(4, 2)
                            Case EnumPaperType.A4_3
                                oExcel.DeleteSheet(4, 1)
                                oExcel.DeleteSheet(2, 1)
                                oExcel.DeleteSheet(1, 1)
                            Case EnumPaperType.A3_1
                                oExcel.DeleteSheet(5, 1)
                                oExcel.DeleteSheet(0, 4)
                        End Select
                        ' Saved and closed before the same file is reopened through the interop
                        ' Workbooks collection.
                        oExcel.CloseBookSyoshiki(True)

                        Try
                            ' Second pass: the saved copy is opened in the Excel instance created
                            ' above, and each visible entity is drawn again onto a Worksheet
                            ' object.
                            objBooks.Open(strFileName)

                            '10 ページを 8 ページに(＊13 TNo.1267 170630)
                            For Each intCategory As Integer In arySheet

                                For Each objWork As Entity In G_Entities(intGakunen)(intCategory).Buffer

                                    If objWork.Visible = False Then Continue For

                                    Dim objXlsSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing

                                    Try

                                        '10 ページを 8 ページに(＊13 TNo.1267 170630)
                                        Select Case G_System.SYSTEM.PaperType
                                            Case EnumPaperType.A4_4
                                                ' Worksheets here are 1-based. A4_4 uses the
                                                ' category number directly; A4_3 maps 1→1, 2→3 and
                                                ' 4→2 to match the order left after deletion; A3_1
                                                ' has only worksheet 1.
                                                objXlsSheet = objBooks.Item(1).Worksheets(intCategory)
                                            Case EnumPaperType.A4_3
                                                If intCategory = 1 Then
                                                    objXlsSheet = objBooks.Item(1).Worksheets(1)
                                                Else
                                                    Select Case intCategory
                                                        Case 2, 3
                                                            objXlsSheet = objBooks.Item(1).Worksheets(3)
                                                        Case Else
                                                            objXlsSheet = objBooks.Item(1).Worksheets(2)
                                                    End Select
                                                End If
                                            Case EnumPaperType.A3_1
                                                objXlsSheet = objBooks.Item(1).Worksheets(1)
                                        End Select

                                        objWork.ExcelDraw(objXlsSheet)
                                    Catch ex As Exception
                                        Throw
                                    Finally
                                        ' The sheet reference is released after each entity, so no
                                        ' interop reference outlives its drawing call.
                                        If Marshal.IsComObject(objXlsSheet) Then Marshal.ReleaseComObject(objXlsSheet)
                                    End Try
                                Next

                                objProgress.Value = objProgress.Value + 1

                            Next

                        Catch ex As Exception
                            Throw
                        Finally
                            '2015/02/03 (TNo.559)続けて印刷を行うと、２つめ以降のブックが書式通りに印字されない(エクセル起動数が2個以上の場合は印刷しない場合がある)
                            If objBooks.Count > 0 Then
                                ' The instance holds just the book opened above, so Item(1) is
                                ' that book; it is saved and closed here even when drawing threw.
                                objBooks.Item(1).Save()
                                objBooks.Item(1).Close()
                            End If
                        End Try

                    Next
                Next

            Catch ex As Exception
                ' Errors are rethrown unchanged; the Finally block still closes Excel and restores
                ' the term.
                Throw
            Finally

                ' Cleanup order is close the books, quit Excel, then release the Workbooks and
                ' Application references before the second process list is taken.
                objBooks.Close()
                obj.Quit()
                If Marshal.IsComObject(objBooks) Then Marshal.ReleaseComObject(objBooks)
                If Marshal.IsComObject(obj) Then Marshal.ReleaseComObject(obj)

                Dim ProcessIds2 As ArrayList = clsExcel.GetProcessIdList

                '2015/02/04 (TNo.559)エクセルの終了時間を５００ミリ秒から１５００ミリ秒へ
                System.Windows.Forms.Application.DoEvents()
                ' The UI is pumped and the thread waits 1500 ms before EndProcess receives both
                ' lists.
                System.Threading.Thread.Sleep(1500)

                clsExcel.EndProcess(ProcessIds, ProcessIds2)

                '2012/07/19 学期を元の学期に戻す
                G_Gaki = intCurrentGaki
            End Try

        End Using

        ' Work.jpg in the temporary folder is removed after the run when present.
        Dim File As String = Path.Combine(GL.Path.P_TemporaryPath, "Work.jpg")

        If System.IO.File.Exists(File) Then

            System.IO.File.Delete(File)
        End If

        G_Manager.ブランク印刷実行 = False

        ' No return type is declared, so the result is an Object; it is 0 whenever the method
        ' finishes, since every error is rethrown.
        Return 0
    End Function

    ''' <summary>
    ''' Writes one copied sheet per child per page entry into the workbook at strSavePath. In each
    ''' lstPage item, element 0 is the 1-based number of the template sheet to copy, and the
    ''' remaining elements are the category numbers drawn on that copy.
    ''' </summary>
    Public Function MakeExcel(ByVal objForm As System.Windows.Forms.Form, _
                              ByVal strSavePath As String, _
                              ByVal lstJido As List(Of JD_BASE), _
                              ByVal lstPage As List(Of Integer())) '児童単位でExcelを作成する

        Using objProgress As New F_Progress
            Dim strMsg As String = "EXCEL作成中は、" & vbCrLf & "他のEXCELファイルを編集しないで下さい。"

            objProgress.Message = String.Empty

            ' One tick per child per page entry; for example, 30 children and 2 page entries give
            ' 60.
            objProgress.MaximumValue = lstJido.Count * lstPage.Count

            objProgress.Show(objForm)

            Dim oExcel As ComExcel = Nothing
            ' Tracks whether the book is open, so the error path closes it without saving only
            ' when CloseBook(True) has not been reached.
            Dim blnOpen As Boolean = False

            Try

                ' Entities are refreshed once for G_Gakunen; that grade must stay unchanged until
                ' UpdateWorkbook has replayed the recorded entries.
                UpdateEntity(False, G_Gakunen, True, -1, String.Empty, False)

                ' Three parallel lists in which entry i pairs a child, a target sheet name and a
                ' category; UpdateWorkbook reads them by the same index.
                Dim jdLst As New List(Of JD_BASE)
                Dim sheetLst As New List(Of String)
                Dim pageLst As New List(Of Integer)

                'Excelシートを開く
                oExcel = New ComExcel
                AddHandler oExcel.UpdateWorkbook, AddressOf UpdateWorkbook

                ' The lists are passed in the order UpdateWorkbook unpacks them: children, sheet
                ' names, categories. Entries added later in this method go into these same list
                ' objects.
                oExcel.AppParams = New Object() {jdLst, sheetLst, pageLst}
                oExcel.OpenBook(strSavePath, "")
                blnOpen = True

                For Each jido As JD_BASE In lstJido

                    objProgress.Message = "出席番号 = " & jido.MeiboNo.ToString & " 出力中・・・" & vbCrLf & strMsg
                    ' The current child is published through G_Manager before drawing;
                    ' UpdateWorkbook sets it again per entry, so replayed drawing sees the same
                    ' child.
                    G_Manager.P_JD_BASE = jido

                    For intPage As Integer = 0 To lstPage.Count - 1

                        Dim lst As Integer() = lstPage(intPage)

                        ' Sheet name is MeiboNo_Name(template sheet name); for example, child 5
                        ' copying template sheet 2 gets "5_", the name, then the name of sheet
                        ' index 1 in parentheses.
                        Dim strSheetName As String = jido.MeiboNo.ToString & "_" & jido.Name & "(" & oExcel.SheetName2(lst(0) - 1) & ")"

                        ' The copy is appended at index SheetCount, so SheetCount - 1 afterwards
                        ' selects the new last sheet.
                        oExcel.CopySheet(lst(0) - 1, oExcel.SheetCount, strSheetName)  'シートをコピー
                        oExcel.SheetNo = oExcel.SheetCount - 1

                        ' Index 0 holds the template number, so categories start at index 1.
                        For intBangou As Integer = 1 To lst.Length - 1 'シートを部分、部分でデータを転送する

                            jdLst.Add(jido)
                            sheetLst.Add(strSheetName)
                            pageLst.Add(lst(intBangou))

                            '１項目一賭けでExcelに出力する
                            Dim lstOverrup As New OverrupList

                            G_Entities(G_Gakunen)(lst(intBangou)).CheckOverrap(lstOverrup)

                            For Each objWork As Entity In G_Entities(G_Gakunen)(lst(intBangou)).Buffer

                                If objWork.Visible = False Then Continue For

                                objWork.ExcelDraw(oExcel)

                            Next

                        Next

                        objProgress.Value = objProgress.Value + 1
                    Next

                Next

                '不要シートを削除
                Select Case G_System.SYSTEM.PaperType
                    ' Removes the leading template sheets (4, 3 or 1 by paper type), leaving the
                    ' per-child copies, which were all appended after them.
                    Case EnumPaperType.A4_4
                        oExcel.DeleteSheet(0, 4)
                    Case EnumPaperType.A4_3
                        oExcel.DeleteSheet(0, 3)
                    Case EnumPaperType.A3_1
                        oExcel.DeleteSheet(0, 1)
                End Select
                ' Cleared before closing, so a failure inside CloseBook(True) does not also lead
                ' to CloseBook(False) in the error path.
                blnOpen = False
                oExcel.CloseBook(True)
                RemoveHandler oExcel.UpdateWorkbook, AddressOf UpdateWorkbook
            Catch ex As Exception
                ' The error path detaches the handler and closes without saving before rethrowing.
                If oExcel IsNot Nothing Then
                    RemoveHandler oExcel.UpdateWorkbook, AddressOf UpdateWorkbook
                    If blnOpen Then oExcel.CloseBook(False)
                End If
                Throw
            End Try

            Dim File As String = Path.Combine(GL.Path.P_TemporaryPath, "Work.jpg")

            If System.IO.File.Exists(File) Then

                System.IO.File.Delete(File)
            End If

        End Using

        Return 0
    End Function

    ''' <summary>
    ''' Handler for ComExcel.UpdateWorkbook that replays every recorded entry against the given
    ''' workbook. It looks each sheet up by its recorded name and draws the recorded category for
    ''' the recorded child. An entity whose drawing throws is skipped so the rest still draw, and
    ''' each sheet reference is released after its entry.
    ''' </summary>
    Private Sub UpdateWorkbook(ByVal xlsBook As Microsoft.Office.Interop.Excel.Workbook, _
                               ByVal ParamArray AppParams() As Object)
        Dim jdList As List(Of JD_BASE) = AppParams(0)
        Dim sheetList As List(Of String) = AppParams(1)
        Dim pageList As List(Of Integer) = AppParams(2)

        For intCount As Integer = 0 To sheetList.Count - 1

            G_Manager.P_JD_BASE = jdList(intCount)

            '１項目一賭けでExcelに出力する
            Dim objXlsSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
            objXlsSheet = xlsBook.Worksheets(sheetList(intCount))
            For Each objWork As Entity In G_Entities(G_Gakunen)(pageList(intCount)).Buffer

                If objWork.Visible = False Then Continue For

                Try
                    objWork.ExcelDraw(objXlsSheet)
                Catch ex As Exception
                End Try
            Next
            If Marshal.IsComObject(objXlsSheet) Then Marshal.ReleaseComObject(objXlsSheet)
        Next
    End Sub

End Module
