' Moves the study-section records between stored objects and the rows of a spreadsheet. Each row
' keeps its record in the Tag of its display cell. ShowData copies that record into the cells and
' sets whether the row can be edited. SaveTokuGakuYosu copies the cell values back and then calls
' UpdateEntity. CreateComboBox fills the grade and term selectors, and the selected grade index
' plus one picks the G_Page entry used for row locking and saving.
Partial Public Class F_HensyuGak7
    Inherits TsutiSubForm

    '学習_学習のようすの列番号

    ''' <summary>
    ''' １行表示
    ''' </summary>
    ''' <param name="intRow"></param>
    ''' <remarks></remarks>
    Private Sub ShowData(ByVal intRow As Integer)
        Dim sv As ComTeacher.TC_TOKUGAKU_YOSU_SAVE
        'スプレッドに行に対応するレコードを取得
        sv = sprGakusyu_Sheet1.Cells(intRow, _ColHyoji).Tag
        Dim tgys As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE

        With sprGakusyu_Sheet1
            ' The subject name comes from a separate lookup keyed by grade, term and subject code,
            ' not from the saved record.
            tgys = L_TOKUGAKU_YOSU_SUBJECT.FindData(sv.Nen, sv.Gaki, sv.SubjectCd)

            '非表示チェック
            If sv.HyojiFlg = 1 Then
                .Cells(intRow, _ColHyoji).Value = True
            Else
                .Cells(intRow, _ColHyoji).Value = False
            End If

            .Cells(intRow, _ColSubjectNm).Value = tgys.Yobi1                            '教科名
            .Cells(intRow, _ColKomoku).Value = sv.Komoku                                '項目
            .Cells(intRow, _ColKomokuFontSize).Value = sv.KomokuFontSize                '項目の文字サイズ
            .Cells(intRow, _ColKomokuMeyasu).Value = sv.KomokuMeyasu                    '項目の人数目安
            .Cells(intRow, _ColHyokaFontSize).Value = sv.HyokaFontSize                  '評価の文字サイズ
            .Cells(intRow, _ColHyokaMeyasu).Value = sv.HyokaMeyasu                      '評価の人数目安
        End With

        ' Runs after the checkbox is filled because EnableSpreadRow reads that checkbox value.
        EnableSpreadRow(intRow)
    End Sub

    ''' <summary>
    ''' スプレッド1行分の制御を行う
    ''' </summary>
    ''' <param name="intRow"></param>
    ''' <remarks></remarks>
    Private Sub EnableSpreadRow(ByVal intRow As Integer)
        ' The item column is editable only when three things are true: the row's box is checked,
        ' chkGakHyokaHyoji is checked, and the selected grade's page allows editing. Index 0, the
        ' first grade, reads G_Page(1).
        If (sprGakusyu_Sheet1.Cells(intRow, _ColHyoji).Value AndAlso _
            chkGakHyokaHyoji.Checked AndAlso _
            G_Page(cmbGakNen.SelectedIndex + 1).GAKUSYU.TokuGakuHensyuUmu) = True Then
            sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).Locked = False
            sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).BackColor = G_CLR_Normal
        Else
            sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).Locked = True
            sprGakusyu.ActiveSheet.Cells(intRow, _ColKomoku).BackColor = G_CLR_Locked
        End If
        sprGakusyu.CustomSaveBackColorRow(intRow)
    End Sub


    ''' <summary>
    ''' コンボボックス作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateComboBox()
        Dim intCnt As Integer
        '対象学年コンボボックス
        With cmbGakNen
            .Items.Clear()
            ' Adds full-width digits 1 to 6 followed by 年, so a G_Gakunen of 3 selects index 2.
            For intCnt = 1 To 6
                .Items.Add(StrConv(intCnt.ToString, VbStrConv.Wide) & "年")
            Next
            .SelectedIndex = G_Gakunen - 1
        End With

        mdlCommon.SetGakiComboBox(cmbGakGaki, False, False)
        cmbGakGaki.SelectedIndex = G_Gaki - 1


        '年間の場合は学期コンボボックスを操作不可とする
        If G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan Then
            cmbGakGaki.Enabled = False
            cmbGakGaki.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' 複数人数がいる教科名を保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveTokuGakuYosu()
        Dim sv As ComTeacher.TC_TOKUGAKU_YOSU_SAVE

        With sprGakusyu_Sheet1

            ' Row 0 is skipped, so only rows 1 through RowCount-1 are written back.
            For i As Integer = 1 To .RowCount - 1

                sv = .Cells(i, _ColHyoji).Tag

                '非表示チェック
                If .Cells(i, _ColHyoji).Value Then
                    sv.HyojiFlg = 1
                Else
                    sv.HyojiFlg = 0
                End If

                sv.Komoku = .Cells(i, _ColKomoku).Value                                     'キーワード
                sv.KomokuFontSize = .Cells(i, _ColKomokuFontSize).Value                     '項目の文字サイズ
                sv.KomokuMeyasu = .Cells(i, _ColKomokuMeyasu).Value                         '項目の人数目安
                sv.HyokaFontSize = .Cells(i, _ColHyokaFontSize).Value                       '評価の文字サイズ
                sv.HyokaMeyasu = .Cells(i, _ColHyokaMeyasu).Value                           '評価の人数目安

            Next

        End With

        'データを反映
        UpdateEntity(False, cmbGakNen.SelectedIndex + 1, False, 2, "学習_学習のようす所見評価", True)

    End Sub

End Class
