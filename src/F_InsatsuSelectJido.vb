' A dialog that lets the user pick children from a list box. On load it binds one row per entry of
' L_JD_BASE.LIST, showing a padded roster number followed by the name and holding JidoId as the
' value. It then preselects the rows whose JidoId appears in L_SELECT_JD. The select-all and clear
' buttons change only the list box selection. OK refills L_SELECT_JD from the selected rows, so
' both properties must be set before the form loads.
Option Explicit On

Imports ComVB.Sys
Imports ComVB.JidoSys
Imports ComVB.Excel
Imports ComVB.Com
Imports ComVB.Con
Imports ComVB.DB
Imports System.Drawing.Printing
Imports ComVB.Bsh
Imports ComVB.Graph
Imports GrapeCity.Win.Input.Interop

Imports ComVB.Map
Imports ComVB.Sen
Imports ComVB.Net
Imports System.Drawing
Imports ComVB.XB

Public Class F_InsatsuSelectJido

    '---------------------------------------------------
    'クラス変数宣言
    '---------------------------------------------------
    Public Property L_JD_BASE As ComClass.LIST_JD_BASE
    ''' <summary>
    ''' Serves as both input and output: its entries preselect rows on load, and OK clears and
    ''' refills this same list instance.
    ''' </summary>
    Public Property L_SELECT_JD As List(Of ComClass.JD_BASE)

    Dim _LoadFlag As Boolean = True

#Region " 初期処理 "

    'メイン画面処理
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try
            _LoadFlag = True

            If Me.ProcInit() = False Then
                Exit Sub
            End If

        Finally
            ' Runs even when ProcInit throws, so the flag never stays raised after loading.
            _LoadFlag = False
        End Try
    End Sub

    'OKボタン押下時処理
    Protected Overrides Function OnOkButton() As Boolean

        ' An empty selection shows the not-selected message for "児童" and returns False, leaving
        ' L_SELECT_JD unchanged.
        If Me.lstJido.SelectedIndices.Count = 0 Then

            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.未選択エラー, "児童")
            Return False

        Else

            Me.L_SELECT_JD.Clear()

            ' Walking L_JD_BASE rather than the selection keeps the original list order and adds
            ' each entry at most once.
            For Each _JD_BASE As ComClass.JD_BASE In Me.L_JD_BASE.LIST

                Dim chkFlg As Boolean = False

                For count As Integer = 0 To Me.lstJido.SelectedIndices.Count - 1
                    ' Each selected item is a bound DataRowView, so its DSPVAL column holds the
                    ' JidoId written in fncNameSet.
                    If _JD_BASE.JidoId = Me.lstJido.SelectedItems(count)("DSPVAL") Then
                        chkFlg = True
                        Exit For
                    End If
                Next

                If chkFlg = True Then
                    Me.L_SELECT_JD.Add(_JD_BASE)
                End If

            Next

            Return True

        End If

    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Me._LoadFlag = True

            Dim index As Integer
            For index = 0 To Me.lstJido.Items.Count - 1

                ' The flag is lowered just before the final item is selected, so only that last
                ' selection change happens with _LoadFlag False.
                If index = Me.lstJido.Items.Count - 1 Then
                    Me._LoadFlag = False
                End If


                Me.lstJido.SetSelected(index, True)

            Next
        Catch ex As Exception
            Throw ex
        Finally
            Me._LoadFlag = False
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub btnUnselect_Click(sender As Object, e As EventArgs) Handles btnUnselect.Click

        Try

            Cursor.Current = Cursors.WaitCursor
            Me.lstJido.ClearSelected()

        Catch ex As Exception

            Throw ex

        Finally
            Cursor.Current = Cursors.Default

        End Try
    End Sub

    Private Function ProcInit() As Boolean

        If fncNameSet() = False Then
            Return False
        End If
        Return True
    End Function

    Private Function fncNameSet() As Boolean

        Try
            ' The binding is removed first because Items cannot be cleared while a DataSource is
            ' set.
            Me.lstJido.DataSource = Nothing
            Me.lstJido.Items.Clear()

            'データテーブル作成
            Dim dtT01 As New DataTable
            dtT01.Columns.Add("DSPNAME")
            dtT01.Columns.Add("DSPVAL")

            For Each JD_BS As ComClass.JD_BASE In Me.L_JD_BASE.LIST
                Dim drT01 As DataRow = dtT01.NewRow()
                drT01("DSPNAME") = fncFormatIntSyuseki(JD_BS.MeiboNo) + JD_BS.Name
                drT01("DSPVAL") = JD_BS.JidoId
                dtT01.Rows.Add(drT01)
            Next
            Me.lstJido.DataSource = dtT01
            Me.lstJido.DisplayMember = "DSPNAME"
            Me.lstJido.ValueMember = "DSPVAL"

            ' Binding can leave a row selected, so the selection is cleared before the matches
            ' from L_SELECT_JD are applied.
            Me.lstJido.ClearSelected()

            For i As Integer = 0 To dtT01.Rows.Count - 1
                Dim row As DataRow
                row = dtT01.Rows(i)

                For Each JD_BS As ComClass.JD_BASE In Me.L_SELECT_JD
                    ' The JidoId is compared as text, and the first match ends the inner loop.
                    If row("DSPVAL").ToString = JD_BS.JidoId Then
                        Me.lstJido.SetSelected(i, True)
                        Exit For
                    End If
                Next
            Next

            Return True

        Catch ex As Exception
            Throw ex
        Finally

        End Try

    End Function

    ''' <summary>
    ''' 出席番号を整形する
    ''' </summary>
    ''' <param name="intSyuseki"></param>
    ''' <returns>整形後の文字列</returns>
    ''' <remarks></remarks>
    Private Function fncFormatIntSyuseki(ByVal intSyuseki As Integer) As String

        Try
            Dim strSyuseki As String = String.Empty

            ' Numbers below 10 get one leading space, and every value gets four trailing spaces.
            ' For example, 7 becomes " 7    ", 12 becomes "12    " and 123 becomes "123    ".
            If intSyuseki < 10 Then
                strSyuseki = String.Format(" {0}    ", intSyuseki.ToString)
            Else
                strSyuseki = String.Format("{0}    ", intSyuseki.ToString)
            End If
            Return strSyuseki

        Catch ex As Exception
            Throw ex
        Finally

        End Try

    End Function

#End Region

End Class
