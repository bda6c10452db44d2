''' <summary>
''' 通知表の印刷：学年・学期・用紙と児童を選び、児童ごとの通知表を学校DBの値で印刷するか、EXCELに出力する
''' </summary>
Public Class F_Insatsu

    Public Enum PrintType
        通知表印刷
        通知表EXCEL
    End Enum

    ''' <summary>選んだ児童（児童選択をもう一度開くと選ばれている）</summary>
    Private ReadOnly L_SELECT_JD As New List(Of JD_BASE)
    Private _Gakunen As Integer
    Private _Gaki As Integer
    ' 印刷する用紙（GetPageList）と、次に印刷する頁の番号（児童ごとに用紙を順に）
    Private _PrintPage As List(Of Integer())
    Private _PrintNo As Integer

    Private ReadOnly Property 印刷タイプ As PrintType
        Get
            Return If(rdbExcel.Checked, PrintType.通知表EXCEL, PrintType.通知表印刷)
        End Get
    End Property

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _Gakunen = G_Gakunen
        _Gaki = G_Gaki

        For i As Integer = 1 To 6
            cmbGakunen.Items.Add(StrConv(i.ToString, VbStrConv.Wide) & "年")
        Next
        cmbGakunen.SelectedIndex = G_Gakunen - 1
        SetGakiComboBox(cmbGaki, False, False)
        cmbGaki.SelectedIndex = G_Gaki - 1

        ' A4_3 は学習と生活が１枚の用紙、A3_1 は全ページが１枚の用紙
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.A4_3
                chkGakusyu.Text = "学習・生活のようす"
                chkSeikatsu.Visible = False
            Case EnumPaperType.A3_1
                chkHyoshi.Text = "通知表（Ａ３）"
                chkGakusyu.Visible = False
                chkSeikatsu.Visible = False
                chkSyuryosyo.Visible = False
        End Select
    End Sub

    Private Sub rdbExcel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbExcel.CheckedChanged
        lblExcelPath.Visible = rdbExcel.Checked
        txtExcelPath.Visible = rdbExcel.Checked
        btnExcelPath.Visible = rdbExcel.Checked
        btnOK.Text = If(rdbExcel.Checked, "出力", "印刷")
        Me.IconImage = If(rdbExcel.Checked, "アイコン_Excel出力", "アイコン_印刷")
    End Sub

    Private Sub chkBlank_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBlank.CheckedChanged
        btnBlank.Enabled = chkBlank.Checked
    End Sub

    Private Sub btnBlank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBlank.Click
        Using frm As New F_InsatsuBlank
            frm.印刷タイプ = Me.印刷タイプ
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnExcelPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcelPath.Click
        Using dlg As New SaveFileDialog With {.Filter = "EXCELファイル (*.xls)|*.xls", .FileName = cmbGakunen.Text & cmbGaki.Text & ".xls"}
            If dlg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then txtExcelPath.Text = dlg.FileName
        End Using
    End Sub

    ''' <summary>
    ''' 用紙を確かめ、児童を選ばせて（F_InsatsuSelectJido）出力する。児童選択を閉じたときは戻る
    ''' </summary>
    Protected Overrides Function OnOkButton() As Boolean
        Dim lstPage As List(Of Integer()) = GetPageList()
        If lstPage.Count = 0 Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.未選択エラー, "用紙")
            Return False
        End If
        If rdbExcel.Checked AndAlso String.IsNullOrEmpty(txtExcelPath.Text.Trim) Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID._が入力されていません_, "出力先")
            Return False
        End If

        Dim intGakunen As Integer = cmbGakunen.SelectedIndex + 1
        Dim lstJido As New LIST_JD_BASE
        Dim objManager As TsutiValueManager = LoadClass(intGakunen, lstJido)
        Using frm As New F_InsatsuSelectJido
            frm.L_JD_BASE = lstJido
            frm.L_SELECT_JD = L_SELECT_JD
            If frm.ShowDialog(Me) <> System.Windows.Forms.DialogResult.OK Then Return False
        End Using

        Dim objSave As TsutiValueManager = G_Manager
        Dim typeSave As EnumExecuteType = G_ExecuteType
        Try
            Cursor.Current = Cursors.WaitCursor
            If rdbExcel.Checked Then
                ' 児童のシートの元は、配布と同じく値を空にして書き出したその学年・学期の書式
                Dim strDir As String = IO.Path.Combine(ComShare.GL.Path.P_TemporaryPath, "Insatsu")
                MakeExcel(Me, strDir, String.Empty)
                IO.File.Copy(IO.Path.Combine(strDir, StrConv(intGakunen.ToString, VbStrConv.Wide) & "年" & GetGakiMei(cmbGaki.SelectedIndex + 1) & ".xls"), txtExcelPath.Text, True)
            End If

            G_Gakunen = intGakunen
            G_Gaki = cmbGaki.SelectedIndex + 1
            G_Manager = objManager
            G_ExecuteType = EnumExecuteType.通知表
            UpdateEntity(False, G_Gakunen, True, -1)

            If rdbExcel.Checked Then
                MakeExcel(Me, txtExcelPath.Text, L_SELECT_JD, lstPage)
            Else
                ' 用紙は種類か名前で探す（CUPS の用紙は種類が Custom）
                With PrintDocument1.DefaultPageSettings
                    .Landscape = (G_System.SYSTEM.PaperType = EnumPaperType.A3_1)
                    Dim kind As PaperKind = If(.Landscape, PaperKind.A3, PaperKind.A4)
                    For Each ps As PaperSize In PrintDocument1.PrinterSettings.PaperSizes
                        If ps.Kind = kind OrElse ps.PaperName = kind.ToString Then .PaperSize = ps
                    Next
                End With
                _PrintPage = lstPage
                _PrintNo = 0
                PrintDocument1.Print()
            End If
        Finally
            G_ExecuteType = typeSave
            G_Manager = objSave
            G_Gakunen = _Gakunen
            G_Gaki = _Gaki
            UpdateEntity(True, -1, True, -1)
            Cursor.Current = Cursors.Default
        End Try

        If rdbExcel.Checked Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.Excelファイル出力完了)
        Else
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.MSG_ID_514, "印刷")
        End If
        Return True
    End Function

    ''' <summary>
    ''' 児童ごとに、選んだ用紙を１頁ずつ描く。書式は用紙の大きさで、座標は 1/100 インチ。
    ''' 単位はポイント：Mono の印刷ではほかの単位だと文字の切り抜きがずれて文字が消える
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        G_Manager.P_JD_BASE = L_SELECT_JD(_PrintNo \ _PrintPage.Count)
        Dim lst() As Integer = _PrintPage(_PrintNo Mod _PrintPage.Count)

        Dim sz As Size = If(G_System.SYSTEM.PaperType = EnumPaperType.A3_1, C_用紙サイズA3, C_用紙サイズA4)
        Dim r As New Rectangle(0, 0, sz.Width * 2, sz.Height * 2)
        e.Graphics.PageUnit = GraphicsUnit.Point
        e.Graphics.ResetTransform()
        e.Graphics.ScaleTransform(0.72F, 0.72F)
        For i As Integer = 1 To lst.Length - 1
            G_Entities(G_Gakunen)(lst(i)).Draw(e.Graphics, r, Point.Empty, 1)
        Next

        _PrintNo += 1
        e.HasMorePages = _PrintNo < L_SELECT_JD.Count * _PrintPage.Count
    End Sub

    ''' <summary>
    ''' 選んだ用紙。各要素は先頭がEXCELの書式のシート番号、続いてその用紙に描くページ（MakeExcel の lstPage）
    ''' </summary>
    Private Function GetPageList() As List(Of Integer())
        Dim lst As New List(Of Integer())
        If chkHyoshi.Checked Then lst.Add({1, 1})
        Select Case G_System.SYSTEM.PaperType
            Case EnumPaperType.A4_4
                If chkGakusyu.Checked Then lst.Add({2, 2})
                If chkSeikatsu.Checked Then lst.Add({3, 3})
                If chkSyuryosyo.Checked Then lst.Add({4, 4})
            Case EnumPaperType.A4_3
                If chkGakusyu.Checked Then lst.Add({3, 2})
                If chkSyuryosyo.Checked Then lst.Add({2, 4})
        End Select
        Return lst
    End Function

    ''' <summary>
    ''' 学年の学級・担任と児童の記録を学校DBから読み込む（児童一覧は lstJido に）
    ''' </summary>
    Private Function LoadClass(ByVal intGakunen As Integer, ByVal lstJido As LIST_JD_BASE) As TsutiValueManager
        Dim objManager As New TsutiValueManager With {.ブランク印刷実行 = chkBlank.Checked, .ブランク印刷フラグ = G_Manager.ブランク印刷フラグ}
        Dim cDB As New ComLib.DB.clsDB
        cDB.Connect(If(ComShare.GL.P_LanDBFlg, ComShare.GL.Path.P_LanDBPass, ComShare.GL.Path.P_DBPass), False)
        Try
            With objManager
                .P_CL_INFO = If(CL_INFO.Load(cDB, intGakunen), New CL_INFO With {.Nen = intGakunen})
                Dim strKumi As String = .P_CL_INFO.Kumi
                .P_TC_INFO = If(ComTeacher.TC_INFO.Load(cDB, intGakunen, strKumi), New ComTeacher.TC_INFO)
                .P_TC_FNC = If(ComTeacher.TC_FNC.Load(cDB), New ComTeacher.TC_FNC)
                .P_JD_INFO = New LIST_JD_INFO
                .P_JD_AYUMI_HYOKA = New LIST_JD_AYUMI_HYOKA
                .P_JD_AYUMI_HYOTEI = New LIST_JD_AYUMI_HYOTEI
                .P_JD_AYUMI_JIDO = New LIST_JD_AYUMI_JIDO
                .P_JD_AYUMI_SEIKATSU = New LIST_JD_AYUMI_SEIKATSU
                .P_JD_AYUMI_TOKUGAKU = New LIST_JD_AYUMI_TOKUGAKU
                .P_JD_SYUSSEKI_M = New LIST_JD_SYUSSEKI_M
                .P_JD_SYUSSEKI_S = New LIST_JD_SYUSSEKI_S
                .P_JD_SYUSSEKI_D = New LIST_JD_SYUSSEKI_D
                lstJido.Load(cDB, intGakunen, strKumi)
                .P_JD_INFO.Load(cDB, intGakunen, strKumi)
                .P_JD_AYUMI_HYOKA.Load(cDB, intGakunen, strKumi)
                .P_JD_AYUMI_HYOTEI.Load(cDB, intGakunen, strKumi)
                .P_JD_AYUMI_JIDO.Load(cDB, intGakunen, strKumi)
                .P_JD_AYUMI_SEIKATSU.Load(cDB, intGakunen, strKumi)
                .P_JD_AYUMI_TOKUGAKU.Load(cDB, intGakunen, strKumi)
                .P_JD_SYUSSEKI_M.Load(cDB, intGakunen, strKumi)
                .P_JD_SYUSSEKI_S.Load(cDB, intGakunen, strKumi)
                .P_JD_SYUSSEKI_D.Load(cDB, intGakunen, strKumi)
            End With
        Finally
            cDB.DisConnect(False)
        End Try
        Return objManager
    End Function

End Class
