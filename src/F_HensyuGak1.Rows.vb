' Fills the grade and term selectors, enables subject buttons per grade, and saves or filters the
' rows of the learning-progress sheet. CreateComboBox seeds the selectors from the shared
' G_Gakunen and G_Gaki values. SaveGakusyuYosu and ShowRows read those selections and the sheet's
' cells. Both sheet loops start at row 1, leaving row 0 untouched.
Imports ComTeacher

Partial Public Class F_HensyuGak1
    Inherits TsutiSubForm

#Region "変数・定数の宣言"
    'Spread

#End Region

#Region "入力チェック等"
    Private Sub CreateComboBox()
        With cmbGakNen
            .Items.Clear()
            For i As Integer = 1 To 6
                ' Items are full-width digits plus "年", so 3 becomes "３年". Index i-1 holds grade
                ' i, which the +1 conversions elsewhere rely on.
                .Items.Add(StrConv(i.ToString, VbStrConv.Wide) & "年")
            Next i

            ' G_Gakunen must be 1 to 6 for this index to be in range.
            .SelectedIndex = G_Gakunen - 1

        End With

        SetGakiComboBox(cmbGakGaki, False, False)
        cmbGakGaki.SelectedIndex = G_Gaki - 1

        ' For a yearly report the term selector is locked to its first entry, so later saves pass
        ' term 1.
        If G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan Then
            cmbGakGaki.Enabled = False
            cmbGakGaki.SelectedIndex = 0
        Else
        End If
    End Sub

    Private Sub EnbaleSubjectButton()
        ' Index 2 gives grade 3. With no selection the grade is 0, no case matches, and the
        ' buttons keep their state.
        Dim tmpGakunen As Integer = cmbGakNen.SelectedIndex + 1

        Select Case tmpGakunen
            Case 1, 2
                btnSubject1.Enabled = True
                btnSubject2.Enabled = False
                btnSubject3.Enabled = True
                btnSubject4.Enabled = False
                btnSubject5.Enabled = True
                btnSubject6.Enabled = True
                btnSubject7.Enabled = True
                btnSubject8.Enabled = False
                btnSubject9.Enabled = True
                btnSubject10.Enabled = True
            Case 3, 4
                btnSubject1.Enabled = True
                btnSubject2.Enabled = True
                btnSubject3.Enabled = True
                btnSubject4.Enabled = True
                btnSubject5.Enabled = False
                btnSubject6.Enabled = True
                btnSubject7.Enabled = True
                btnSubject8.Enabled = False
                btnSubject9.Enabled = True
                btnSubject10.Enabled = True
            Case 5, 6
                btnSubject1.Enabled = True
                btnSubject2.Enabled = True
                btnSubject3.Enabled = True
                btnSubject4.Enabled = True
                btnSubject5.Enabled = False
                btnSubject6.Enabled = True
                btnSubject7.Enabled = True
                btnSubject8.Enabled = True
                btnSubject9.Enabled = True
                btnSubject10.Enabled = True
        End Select

    End Sub
#End Region

#Region "Fpスプレッド制御"
    Private Sub SaveGakusyuYosu()

        With sprGakusyu_Sheet1
            Dim intIndex As Integer = -1
            Dim intKanten2Count As Integer = 0

            For i As Integer = 1 To .RowCount - 1
                Dim udtFp As TC_GAKUSYU_YOSU_SAVE = .Cells(i, _ColRenban).Tag

                ' The counter restarts whenever SubjectCd changes, so KantenSort numbers each run
                ' of consecutive same-subject rows from zero. For example, subjects A, A, B give
                ' 0, 1, 0.
                If udtFp.SubjectCd <> intIndex Then
                    intKanten2Count = 0
                    intIndex = udtFp.SubjectCd
                Else
                End If

                If CBool(.Cells(i, _ColHyoji).Value) Then
                    udtFp.HyojiFlg = 1
                Else
                    udtFp.HyojiFlg = 0
                End If

                udtFp.KantenNm = CStr(.Cells(i, _ColKanten2).Value)
                udtFp.Komoku = CStr(.Cells(i, _ColKomoku).Value)
                udtFp.FontSize = CInt(.Cells(i, _ColFontSize).Value)

                udtFp.KantenSort = intKanten2Count
                intKanten2Count += 1
            Next i

            ' Sorting uses the selected grade and term as 1-based values.
            G_GAKUSYU_YOSU.Sort(cmbGakNen.SelectedIndex + 1, cmbGakGaki.SelectedIndex + 1)

        End With

        'DBへ保存
        UpdateEntity(False, cmbGakNen.SelectedIndex + 1, False, 2, "学習_学習のようす", True)
    End Sub

    Private Sub ShowRows()

        For i As Integer = 1 To sprGakusyu_Sheet1.RowCount - 1
            ' In check-only mode, rows whose display checkbox is unticked are hidden. Otherwise
            ' every row from 1 on is shown again.
            If _CheckOnly = True Then
                If CBool(sprGakusyu_Sheet1.Cells(i, _ColHyoji).Value) Then
                    sprGakusyu_Sheet1.Rows(i).Visible = True
                Else
                    sprGakusyu_Sheet1.Rows(i).Visible = False
                End If
            Else
                sprGakusyu_Sheet1.Rows(i).Visible = True
            End If
        Next i

    End Sub
#End Region

End Class
