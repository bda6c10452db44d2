Imports ComShare
Imports ComShare.CS

Public Class TsutiValueManager
    ''' <summary>
    ''' Every P_ property starts as Nothing, and Conversion and the helpers read these properties
    ''' without checking for Nothing. A caller must therefore assign whichever ones an item needs
    ''' before converting it. The SetDefault* methods add rows to the LIST of list objects that must
    ''' already be assigned.
    ''' </summary>
    Public Property P_CL_INFO As ComClass.CL_INFO = Nothing
    Public Property P_JD_BASE As ComClass.JD_BASE = Nothing
    ''' <summary>
    ''' The helpers search P_JD_INFO with the term first and the child id second. It supplies the
    ''' remark (Biko), the activity texts and marks, the activity comment and the body-measurement
    ''' values.
    ''' </summary>
    Public Property P_JD_INFO As ComClass.LIST_JD_INFO = Nothing
    Public Property P_TC_INFO As ComTeacher.TC_INFO = Nothing
    Public Property P_TC_PRINT_DEFAULT As ComTeacher.LIST_TC_PRINT_DEFAULT = Nothing
    ''' <summary>
    ''' The string form of Syuseki is compared with InputCharTypeExtend.ToID values. The result
    ''' decides which attendance list feeds the monthly and term figures in 通知表 runs, and whether
    ''' monthly figures exist at all.
    ''' </summary>
    Public Property P_TC_FNC As ComTeacher.TC_FNC = Nothing
    Public Property P_JD_AYUMI_HYOKA As ComClass.LIST_JD_AYUMI_HYOKA = Nothing
    Public Property P_JD_AYUMI_HYOTEI As ComClass.LIST_JD_AYUMI_HYOTEI = Nothing
    Public Property P_JD_AYUMI_JIDO As ComClass.LIST_JD_AYUMI_JIDO = Nothing
    ''' <summary>
    ''' Three attendance lists are read: _M holds rows with a Month, _S holds rows per term, and _D
    ''' is read only through MonthlyValue and GakiValue. Which list answers a query depends on
    ''' G_ExecuteType and on P_TC_FNC.Syuseki.
    ''' </summary>
    Public Property P_JD_SYUSSEKI_M As ComClass.LIST_JD_SYUSSEKI_M = Nothing
    Public Property P_JD_SYUSSEKI_S As ComClass.LIST_JD_SYUSSEKI_S = Nothing
    Public Property P_JD_SYUSSEKI_D As ComClass.LIST_JD_SYUSSEKI_D = Nothing
    Public Property P_JD_AYUMI_SEIKATSU As ComClass.LIST_JD_AYUMI_SEIKATSU = Nothing
    Public Property P_JD_AYUMI_TOKUGAKU As ComClass.LIST_JD_AYUMI_TOKUGAKU = Nothing


    '========================================================================================
    '　局部項目
    '========================================================================================
    ''' <summary>通知表の見方 出欠の記録の、合計の欄を印刷するか</summary>
    Public Property 出欠の記録合計表示 As Boolean = True
    ''' <summary>通知表の見方 出欠の記録を当該学期のみに限定するか</summary>
    Public Property 出欠の記録当該学期のみ As Boolean = False

    ''' <summary>組名</summary>
    Public Property 組名 As String = "組"
    ''' <summary>ブランク印刷を実行するか</summary>
    Public Property ブランク印刷実行 As Boolean = False

    ''' <summary>
    ''' The B_ constants are indexes into ブランク印刷フラグ. Outside 書式設定 runs, each helper checks only the
    ''' flag of its own section (some only in 通知表 runs). 書式設定 runs look at ブランク印刷実行 alone and ignore
    ''' the flags.
    ''' </summary>
    Public Const B_学習のようす As Integer = 0
    Public Const B_教科別所見 As Integer = 1
    Public Const B_学習所見 As Integer = 2
    Public Const B_総合的な学習の時間 As Integer = 3
    Public Const B_外国語活動 As Integer = 4
    Public Const B_活動のようす As Integer = 5
    Public Const B_出欠の記録 As Integer = 6
    Public Const B_学校生活のようす As Integer = 7
    Public Const B_総合所見 As Integer = 8
    Public Const B_交流級所見 As Integer = 9
    Public Const B_道徳 As Integer = 10
    Public Const B_児童名 As Integer = 11

    ''' <summary>下記項目のブランク印刷を実行するか </summary>
    Public Property ブランク印刷フラグ As Boolean() = {
                                                       False,   'B_学習のようす
                                                       False,   'B_教科別所見
                                                       False,   'B_学習所見
                                                       False,   'B_総合的な学習の時間
                                                       False,   'B_外国語活動
                                                       False,   'B_活動のようす
                                                       False,   'B_出欠の記録
                                                       False,   'B_学校生活のようす
                                                       False,   'B_総合所見
                                                       False,   'B_交流級所見
                                                       False,   'B_道徳
                                                       False,   'B_児童名
                                                       False,
                                                       False,
                                                       False
                                                       }
    ''' <summary>ブランク印刷実行及びフラグを文字列化したもので、システム共通データに保存する</summary>
    Public Property ブランク印刷() As String
        Get
            ' The getter encodes state as "1"/"0" characters. Example: ブランク印刷実行 True and only flag
            ' 6 (B_出欠の記録) set gives "1" + "000000" + "1" + "00000000" = "1000000100000000", 16
            ' characters.
            Dim strFlg As String = String.Empty

            If Me.ブランク印刷実行 = True Then
                strFlg = "1"
            Else
                strFlg = "0"
            End If

            ' For Each walks the array in index order, so character i+1 of the result always holds
            ' flag i; the setter relies on this same offset.
            For Each value As Boolean In ブランク印刷フラグ
                If value = True Then
                    strFlg = strFlg & "1"
                Else
                    strFlg = strFlg & "0"
                End If
            Next
            Return strFlg
        End Get
        Set(value As String)
            ' A null or empty value leaves both ブランク印刷実行 and every flag unchanged. Otherwise the
            ' first character sets ブランク印刷実行, and any character other than "1", not only "0",
            ' counts as False.
            If String.IsNullOrEmpty(value) = True Then Exit Property
            If value.Substring(0, 1) = "1" Then
                Me.ブランク印刷実行 = True
            Else
                Me.ブランク印刷実行 = False
            End If

            ' Character i maps to flag i-1, so the string can carry at most 15 flag characters. A
            ' shorter string updates only the leading flags and leaves the rest as they were. For
            ' example, "11" sets ブランク印刷実行 and flag 0 and changes nothing else.
            For i = 1 To value.Length - 1
                If value.Substring(i, 1) = "1" Then
                    Me.ブランク印刷フラグ(i - 1) = True
                Else
                    Me.ブランク印刷フラグ(i - 1) = False
                End If
            Next
        End Set
    End Property
    Public Sub New()
    End Sub
    ''' <summary>プレビューを実行するか</summary>
    Public Property Preview As Boolean = False
    ''' <summary>図形項目のプレビューを実行する場合の対象図形</summary>
    Public Property 対象図形 As String
    ''' <summary>図形項目のプレビューを実行する場合の対象フィールド</summary>
    Public Property 対象フィールド As String()
    ''' <summary>プレビューする連番</summary>
    Public Property 対象連番 As Integer

    ''' <summary>
    ''' Returns ImagePass of the current child's base record; P_JD_BASE must be assigned before the
    ''' call.
    ''' </summary>
    Public Function GetLinkImage() As String
        Return Me.P_JD_BASE.ImagePass
    End Function

    ''' <summary>
    ''' Maps one layout item to its printed text. prmText is the fallback: it comes back unchanged
    ''' when prmValueInfo is Nothing or when the item's Name matches no case below. intNen selects
    ''' the page settings in G_Page and also appears in the grade labels.
    ''' </summary>
    Public Function Conversion(ByVal prmText As String, ByVal intNen As Integer, ByVal prmValueInfo As TsutiValueInfo, ByVal prmCell As Entity.CellInfo) As String

        ' The preview filter runs before the Select, so an item that is filtered out returns an
        ' empty string without reading any data.
        If prmValueInfo Is Nothing = False Then            'プレビュー時の処理
            ' In preview, only the shape named in 対象図形 gets text; every other shape comes back
            ' empty. 予備項目 is exempt from this check and always goes on to the normal conversion.
            If Preview = True Then
                If 対象図形 <> "予備項目" Then
                    If 対象図形 <> prmValueInfo.Name Then
                        Return String.Empty
                    Else
                        ' When 対象フィールド is Nothing, every field of the matching shape is shown.
                        ' When it is set, only the fields listed in it are shown, and the search
                        ' stops at the first match.
                        If 対象フィールド Is Nothing = False Then
                            Dim hantei As Boolean = False
                            For i = 0 To 対象フィールド.Length - 1
                                If prmValueInfo.Field = 対象フィールド(i) Then
                                    hantei = True
                                    Exit For
                                End If
                            Next
                            If hantei = False Then
                                Return String.Empty
                            End If
                        End If
                    End If
                End If
            End If

            ' Name selects the source. Plain settings texts come straight from G_Page(intNen);
            ' label items are built here; section items go to a Get* helper that also reads the
            ' field, term and sum type from prmValueInfo.
            Select Case prmValueInfo.Name
                Case "年度"
                    prmText = G_Page(intNen).HYOSHI.Nendo.Text
                Case "通知表の名前" '冊子の名前
                    prmText = G_Page(intNen).HYOSHI.Ayumi.Text
                Case "学校名"
                    prmText = G_Page(intNen).HYOSHI.Gako.Text
                Case "学校教育目標"
                    prmText = G_Page(intNen).HYOSHI.KyoikuTarget.Text
                Case "学年目標"
                    prmText = G_Page(intNen).HYOSHI.YearTarget.Text
                ' The label items share one pattern. They concatenate intNen, the class value
                ' Kumi, the suffix 組名 and the padded SyusekiNo, then, in a 書式設定 run with ブランク印刷実行
                ' set, they swap to a version that keeps the fixed words and replaces the numbers
                ' with spaces, so the printed frame stays in place.
                Case "学年・組"
                    prmText = intNen.ToString & " 年 " & Me.P_CL_INFO.Kumi & " " & 組名
                    ' The blank check depends only on ブランク印刷実行 and on 書式設定 mode; these label items
                    ' ignore ブランク印刷フラグ and are never blanked in 通知表 runs.
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "  年   " & 組名
                    End If
                Case "第・学年・組"
                    prmText = "第 " & intNen.ToString & " 学年 " & Me.P_CL_INFO.Kumi & " " & 組名
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "第   学年   " & 組名
                    End If
                Case "第・学年・組・番号"
                    ' Worked example with intNen 3, Kumi "2", 組名 "組" and SyusekiNo 7: PadLeft(2)
                    ' turns "7" into " 7", which gives "第 3 学年 2 組   7 番". A two-digit number such
                    ' as 12 keeps the same width: "第 3 学年 2 組  12 番".
                    prmText = "第 " & intNen.ToString & " 学年 " & Me.P_CL_INFO.Kumi & " " & 組名 & "  " & P_JD_BASE.SyusekiNo.ToString.PadLeft(2, " ") & " 番"
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "第   学年   " & 組名 & "    番"
                    End If
                Case "第・学年"
                    prmText = "第 " & intNen.ToString & " 学年 "
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "第   学年 "
                    End If
                Case "第・学年・番号"
                    prmText = "第 " & intNen.ToString & " 学年   " & P_JD_BASE.SyusekiNo.ToString.PadLeft(2, " ") & " 番"
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "第   学年     番"
                    End If
                Case "番号"
                    prmText = P_JD_BASE.SyusekiNo.ToString.PadLeft(2, " ") & " 番"
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "  番"
                    End If
                Case "学年(年)"
                    prmText = intNen.ToString & " 年"
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "  年"
                    End If
                Case "学年"
                    prmText = intNen.ToString
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = String.Empty
                    End If
                Case "学期"
                    ' 学期 always uses the global G_Gaki, even when the item itself names a term.
                    prmText = GetGakiMei(G_Gaki)
                Case "組(組)"
                    prmText = P_CL_INFO.Kumi & " " & 組名
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "  " & 組名
                    End If
                Case "組(組)・番号"
                    prmText = P_CL_INFO.Kumi & " " & 組名 & "  " & P_JD_BASE.SyusekiNo.ToString.PadLeft(2, " ") & " 番"
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "  " & 組名 & "     番"
                    End If
                Case "組"
                    prmText = P_CL_INFO.Kumi
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = String.Empty
                    End If
                Case "出席番号"
                    prmText = P_JD_BASE.SyusekiNo.ToString
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = String.Empty
                    End If
                Case "出席番号(番)"
                    prmText = P_JD_BASE.SyusekiNo.ToString & " 番"
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = "  番"
                    End If
                ' 児童名 is the only label item that honours a section flag (B_児童名) outside 書式設定. In
                ' 書式設定 it blanks whenever ブランク印刷実行 is set.
                Case "児童名"
                    prmText = P_JD_BASE.Name
                    If G_ExecuteType = EnumExecuteType.書式設定 Then
                        If ブランク印刷実行 = True Then
                            prmText = String.Empty
                        End If
                    Else
                        If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_児童名) = True Then
                            prmText = String.Empty
                        End If
                    End If

                ' The furigana and guardian names are blanked only in 書式設定 runs; in 通知表 runs they
                ' always print.
                Case "児童ふりがな"
                    prmText = P_JD_BASE.FName
                    If G_ExecuteType = EnumExecuteType.書式設定 Then
                        If ブランク印刷実行 = True Then
                            prmText = String.Empty
                        End If
                    End If
                Case "保護者名"
                    prmText = P_JD_BASE.Hogo
                    If G_ExecuteType = EnumExecuteType.書式設定 Then
                        If ブランク印刷実行 = True Then
                            prmText = String.Empty
                        End If
                    End If
                Case "校長名"
                    prmText = G_Page(intNen).HYOSHI.Kocho.Text
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = String.Empty
                    End If
                Case "担任名"
                    prmText = P_TC_INFO.Tannin
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        prmText = String.Empty
                    End If
                Case "学期名"
                    ' GetGakiName picks the bracket characters by the item's PageNo rather than by
                    ' intNen.
                    prmText = GetGakiName(prmValueInfo)
                Case "年齢"
                    ' The age is intNen + 5, padded to two characters, on its own line below the
                    ' word. Example: intNen 1 gives "年齢" + CRLF + " 6才".
                    prmText = "年齢" & vbCrLf & (intNen + 5).ToString.PadLeft(2, " ") & "才"
                Case "出欠の記録"
                    ' The helpers that take prmCell may change its diagonal line. They first clear
                    ' that line, so a style left from an earlier conversion does not carry over to
                    ' this cell.
                    prmText = GetSyusseki(intNen, prmValueInfo, prmCell)
                Case "出欠備考"
                    prmText = GetSyukketuBiko(prmValueInfo)
                Case "学習所見"
                    prmText = GetGakusyuSyoken(intNen, prmValueInfo)
                Case "学習のようす"
                    prmText = GetGakusyuYosu(intNen, prmValueInfo, prmCell)
                Case "教科別所見"
                    prmText = GetTokuGakuYosu(intNen, prmValueInfo, prmCell)
                Case "学校生活のようす"
                    prmText = GetSeikatsuYosu(intNen, prmValueInfo, prmCell)
                Case "総合的な学習の時間"
                    prmText = GetSogoGakusyu(intNen, prmValueInfo)
                Case "外国語活動の記録"
                    prmText = GetGaikokugoHyoka(intNen, prmValueInfo)
                Case "特別活動の記録"
                    prmText = GetTokkatsu(intNen, prmValueInfo, prmCell)
                Case "総合所見"
                    prmText = GetSogoSyoken(intNen, prmValueInfo)
                Case "道徳"
                    prmText = GetDotoku(intNen, prmValueInfo)
                Case "交流級所見"
                    prmText = GetKoryuSyoken(intNen, prmValueInfo)
                Case "読書冊数"
                    prmText = GetDokusyo(prmValueInfo)
                Case "タイトル"
                    prmText = G_Page(intNen).SYURYOSYO.SyuBunsyo.Title
                Case "修了証の日付"
                    prmText = G_Page(intNen).SYURYOSYO.SyuBunsyo.SyuryoYMD
                Case "文面１"
                    prmText = G_Page(intNen).SYURYOSYO.SyuBunsyo.Bunsyo1
                Case "文面２"
                    prmText = G_Page(intNen).SYURYOSYO.SyuBunsyo.Bunsyo2
                Case "文面３"
                    prmText = G_Page(intNen).SYURYOSYO.SyuBunsyo.Bunsyo3
                Case "文面４"
                    prmText = G_Page(intNen).SYURYOSYO.SyuBunsyo.Bunsyo4
                Case "生年月日"
                    prmText = GetBirthday()
                Case "通知表の見方"
                    prmText = G_Page(intNen).SYURYOSYO.Mikata.Text

                Case "小学校児童の平均体位"
                    ' The average and measurement items receive intNen, so they read the settings
                    ' of that grade page.
                    prmText = GetHeikinTaii(intNen, prmValueInfo)
                Case "身体測定の記録"
                    prmText = GetShintaiSokutei(intNen, prmValueInfo)

                Case "予備項目"
                    ' 予備項目 reaches this call even during a preview that is limited to other
                    ' shapes, because the preview filter above exempts it.
                    prmText = GetYobi(intNen, prmValueInfo)

            End Select
        End If
        Return prmText
    End Function

#Region "デフォルト値の読込"
    '-----------サンプル取得-----------
    Public Sub SetDefaultAyumiHyoka()
        ' Builds sample evaluation rows for subject codes 1 to 11, four rows per subject under
        ' JidoId "2" to "5". In 書式設定 runs, GetGakusyuYosu looks these rows up with the level count
        ' Dankai as the id, so id n holds a spread of grades for an n-level layout. Ids "2" and
        ' "3" cycle A, B, C; "4" uses A to D; "5" uses A to E.
        Dim Entity As ComClass.JD_AYUMI_HYOKA
        For i = 1 To 11
            Entity = New ComClass.JD_AYUMI_HYOKA
            Entity.JidoId = "2"
            Entity.SubjectCd = i
            ' Example for subject code 4: id "2" gets A (case 1,4,7,10), id "4" gets D (case 4,9)
            ' and id "5" gets D (case 4,10). A subject code that no case lists would leave Hyoka
            ' unset, but the loop only produces codes 1 to 11, and every case list covers them
            ' all.
            Select Case Entity.SubjectCd
                Case 1, 4, 7, 10
                    Entity.Hyoka = "A"
                Case 2, 5, 8, 11
                    Entity.Hyoka = "B"
                Case 3, 6, 9
                    Entity.Hyoka = "C"
            End Select
            Me.P_JD_AYUMI_HYOKA.LIST.Add(Entity)


            Entity = New ComClass.JD_AYUMI_HYOKA
            Entity.JidoId = "3"
            Entity.SubjectCd = i
            Select Case Entity.SubjectCd
                Case 1, 4, 7, 10
                    Entity.Hyoka = "A"
                Case 2, 5, 8, 11
                    Entity.Hyoka = "B"
                Case 3, 6, 9
                    Entity.Hyoka = "C"
            End Select
            Me.P_JD_AYUMI_HYOKA.LIST.Add(Entity)

            Entity = New ComClass.JD_AYUMI_HYOKA
            Entity.JidoId = "4"
            Entity.SubjectCd = i
            Select Case Entity.SubjectCd
                Case 1, 5, 8
                    Entity.Hyoka = "A"
                Case 2, 6, 10
                    Entity.Hyoka = "B"
                Case 3, 7, 11
                    Entity.Hyoka = "C"
                Case 4, 9
                    Entity.Hyoka = "D"
            End Select
            Me.P_JD_AYUMI_HYOKA.LIST.Add(Entity)

            Entity = New ComClass.JD_AYUMI_HYOKA
            Entity.JidoId = "5"
            Entity.SubjectCd = i
            Select Case Entity.SubjectCd
                Case 1, 5, 11
                    Entity.Hyoka = "A"
                Case 2, 7
                    Entity.Hyoka = "B"
                Case 3, 8
                    Entity.Hyoka = "C"
                Case 4, 10
                    Entity.Hyoka = "D"
                Case 6, 9
                    Entity.Hyoka = "E"
            End Select
            Me.P_JD_AYUMI_HYOKA.LIST.Add(Entity)

        Next
    End Sub
    ''' <summary>
    ''' Builds sample rating rows in the same way: id n holds ratings 1 to n, matching the
    ''' HyoteiDankai value that GetGakusyuYosu passes as the id in 書式設定 runs. Example for subject 6:
    ''' "2" gets 1, "3" gets 1, "4" gets 3 and "5" gets 1.
    ''' </summary>
    Public Sub SetDefaultAyumiHyotei()
        Dim Entity As ComClass.JD_AYUMI_HYOTEI
        For i = 1 To 11
            Entity = New ComClass.JD_AYUMI_HYOTEI
            Entity.JidoId = "2"
            Entity.SubjectCd = i
            Select Case Entity.SubjectCd
                Case 1, 3, 5, 7, 9, 11
                    Entity.Hyotei = 2
                Case 2, 4, 6, 8, 10
                    Entity.Hyotei = 1
            End Select
            Me.P_JD_AYUMI_HYOTEI.LIST.Add(Entity)

            Entity = New ComClass.JD_AYUMI_HYOTEI
            Entity.JidoId = "3"
            Entity.SubjectCd = i
            Select Case Entity.SubjectCd
                Case 1, 4, 7, 10
                    Entity.Hyotei = 3
                Case 2, 5, 8, 11
                    Entity.Hyotei = 2
                Case 3, 6, 9
                    Entity.Hyotei = 1
            End Select
            Me.P_JD_AYUMI_HYOTEI.LIST.Add(Entity)

            Entity = New ComClass.JD_AYUMI_HYOTEI
            Entity.JidoId = "4"
            Entity.SubjectCd = i
            Select Case Entity.SubjectCd
                Case 1, 5, 8
                    Entity.Hyotei = 4
                Case 2, 6, 10
                    Entity.Hyotei = 3
                Case 3, 7, 11
                    Entity.Hyotei = 2
                Case 4, 9
                    Entity.Hyotei = 1
            End Select
            Me.P_JD_AYUMI_HYOTEI.LIST.Add(Entity)
            Entity = New ComClass.JD_AYUMI_HYOTEI
            Entity.JidoId = "5"
            Entity.SubjectCd = i
            Select Case Entity.SubjectCd
                Case 1, 5, 11
                    Entity.Hyotei = 5
                Case 2, 7
                    Entity.Hyotei = 4
                Case 3, 8
                    Entity.Hyotei = 3
                Case 4, 10
                    Entity.Hyotei = 2
                Case 6, 9
                    Entity.Hyotei = 1
            End Select
            Me.P_JD_AYUMI_HYOTEI.LIST.Add(Entity)
        Next
    End Sub
    Public Sub SetDefaultSyusseki()

        ' One sample column per month, January first. Index 4 (month 5) holds -1 in every array,
        ' and the loop skips it, so no month-5 row is created.
        Dim intSyusseki As Integer() = {20, 20, 20, 20, -1, 20, 20, 20, 17, 20, 20, 20}
        Dim intTeishi As Integer() = {3, 0, 0, 0, -1, 0, 0, 0, 0, 0, 0, 0}
        Dim intKibiki As Integer() = {1, 0, 0, 0, -1, 0, 0, 0, 0, 0, 0, 0}
        Dim intByouki As Integer() = {16, 20, 20, 20, -1, 20, 20, 20, 17, 20, 20, 20}

        For i = 0 To 11
            ' Skipping index 4 leaves month 5 without a monthly row. The term summaries below
            ' still request month ranges that include month 5.
            If i = 4 Then
                Continue For
            End If

            Dim EntityMonth As ComClass.JD_SYUSSEKI_M = New ComClass.JD_SYUSSEKI_M
            ' Months are grouped into terms by index. With three terms, months 1 to 5 form term 1,
            ' months 6 to 9 term 2 and months 10 to 12 term 3. With any other term setting, months
            ' 1 to 6 form term 1 and months 7 to 12 term 2.
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                If i >= 0 AndAlso i <= 4 Then
                    EntityMonth.Gaki = 1
                Else
                    If i >= 5 AndAlso i <= 8 Then
                        EntityMonth.Gaki = 2
                    Else
                        EntityMonth.Gaki = 3
                    End If
                End If
            Else
                If i >= 0 AndAlso i <= 5 Then
                    EntityMonth.Gaki = 1
                Else
                    EntityMonth.Gaki = 2
                End If
            End If
            ' Rows are stored under the current child's id, so P_JD_BASE must be assigned first.
            EntityMonth.JidoId = Me.P_JD_BASE.JidoId
            EntityMonth.Month = i + 1

            ' Jnichi and YouSyuseki take the first array; Byouki, Jiko and Syuseki take the next
            ' three arrays in order. For month 1 that gives Jnichi 20, Byouki 3, Jiko 1 and
            ' Syuseki 16, and GetMonthValue's own recalculation, 20 - 0 - 0 - 3 - 1, also gives
            ' 16.
            EntityMonth.Jnichi = intSyusseki(i)
            EntityMonth.Teishi = 0
            EntityMonth.Kibiki = 0
            EntityMonth.YouSyuseki = intSyusseki(i)
            EntityMonth.Byouki = intTeishi(i)
            EntityMonth.Jiko = intKibiki(i)
            EntityMonth.Syuseki = intByouki(i)
            EntityMonth.Chikoku = 0
            EntityMonth.Soutai = 0


            Me.P_JD_SYUSSEKI_M.LIST.Add(EntityMonth)


        Next

        ' Term rows are built by P_JD_SYUSSEKI_M.GakiValue with id "1", the term and a first and
        ' last month matching the grouping above. Each result is then given the current child's id
        ' and its term before being added to P_JD_SYUSSEKI_S.
        Dim Entity As ComClass.JD_SYUSSEKI_S
        If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
            Entity = Me.P_JD_SYUSSEKI_M.GakiValue("1", 1, 1, 5)

            Entity.JidoId = Me.P_JD_BASE.JidoId
            Entity.Gaki = 1
            Me.P_JD_SYUSSEKI_S.LIST.Add(Entity)


            Entity = Me.P_JD_SYUSSEKI_M.GakiValue("1", 2, 6, 9)
            Entity.JidoId = Me.P_JD_BASE.JidoId
            Entity.Gaki = 2
            Me.P_JD_SYUSSEKI_S.LIST.Add(Entity)
            Entity = Me.P_JD_SYUSSEKI_M.GakiValue("1", 3, 10, 12)
            Entity.JidoId = Me.P_JD_BASE.JidoId
            Entity.Gaki = 3
            Me.P_JD_SYUSSEKI_S.LIST.Add(Entity)
        Else
            ' In the two-term case the month ranges are 1 to 6 and 7 to 12, matching the grouping
            ' used for the monthly rows.
            Dim KeyEntity As ComClass.JD_SYUSSEKI_S = Me.P_JD_SYUSSEKI_M.GakiValue("1", 1, 1, 6)
            KeyEntity.JidoId = Me.P_JD_BASE.JidoId
            KeyEntity.Gaki = 1
            Me.P_JD_SYUSSEKI_S.LIST.Add(KeyEntity)
            KeyEntity = Me.P_JD_SYUSSEKI_M.GakiValue("1", 2, 7, 12)
            KeyEntity.JidoId = Me.P_JD_BASE.JidoId
            KeyEntity.Gaki = 2
            Me.P_JD_SYUSSEKI_S.LIST.Add(KeyEntity)
        End If

    End Sub
    Public Sub SetDefaultJidoInfo()

        ' Adds one sample info row and one sample reading row for child "1" for each of terms 1 to
        ' 3, whatever the term setting is.
        For intKey = 1 To 3
            Dim Entity As ComClass.JD_INFO = New ComClass.JD_INFO
            Entity.JidoId = "1"
            Entity.Gaki = intKey
            ' The remark is the 100-character sample string C_Moji, so a layout shows how a full
            ' remark wraps.
            Entity.Biko = C_Moji
            Select Case intKey
                Case 1
                    Entity.Gkatsu = "保健係"
                    Entity.Ckatsu = "サッカークラブ"
                Case 2
                    Entity.Gkatsu = "生き物係"
                    Entity.Ckatsu = "野球クラブ"
                Case 3
                    Entity.Gkatsu = "お花係"
                    Entity.Ckatsu = "バスケクラブ"
            End Select
            Entity.Jkatsu = "学級委員会"
            Entity.Gyoji = "運動会実行委員"
            Entity.GkatsuM = "○"
            Entity.CkatsuM = "○"
            Entity.JkatsuM = "○"
            Entity.GyojiM = "○"
            Me.P_JD_INFO.LIST.Add(Entity)

            Dim Entity_Jido As ComClass.JD_AYUMI_JIDO = New ComClass.JD_AYUMI_JIDO
            Entity_Jido.JidoId = "1"
            Entity_Jido.Gaki = intKey
            ' Sample reading counts are 10 times the term: 10, 20 and 30. With G_Gaki 2,
            ' GetDokusyo's 該当学期まで total for a child with these rows would be 10 + 20 = 30.
            Entity_Jido.Dokusho = intKey * 10
            Me.P_JD_AYUMI_JIDO.LIST.Add(Entity_Jido)
        Next

    End Sub
    Public Sub SetDefaultAyumiSeikatsu()

        ' Terms 1, 2, 3 and 9 each get rows 1 to 60 for child "1". Term 9 is the value that
        ' GetSeikatsuYosu treats as the overall evaluation.
        For Each Kamoku As Integer In {1, 2, 3, 9}
            For subjectCd As Integer = 1 To 60
                Dim Entity As New ComClass.JD_AYUMI_SEIKATSU
                Entity.JidoId = "1"
                Entity.RenNo = subjectCd
                Entity.Gaki = Kamoku
                ' The grade cycles with RenNo mod 3: 1 gives A, 2 gives B and 0 gives C. For
                ' example, row 7 gets A, row 8 gets B and row 9 gets C.
                Select Case subjectCd Mod 3
                    Case 1
                        Entity.Hyoka = "A"
                    Case 2
                        Entity.Hyoka = "B"
                    Case 0
                        Entity.Hyoka = "C"
                End Select
                Me.P_JD_AYUMI_SEIKATSU.LIST.Add(Entity)
            Next
        Next

    End Sub

#End Region
    ''' <summary>数値合算</summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SumNisuu(ByVal intValue1 As Integer, ByVal intValue2 As Integer) As Integer
        ' Adds two day counts in which -1 means "no value". A value of -1 on either side yields
        ' the other side unchanged, and only two -1 values yield -1. Examples: (3, 5) gives 8,
        ' (-1, 5) gives 5, (3, -1) gives 3 and (-1, -1) gives -1.
        If intValue1 = -1 Then
            intValue1 = intValue2
        Else
            If intValue2 <> -1 Then
                intValue1 = intValue1 + intValue2
            End If
        End If
        Return intValue1
    End Function

#Region "文字列取得"
    ''' <summary>
    ''' Formats the school year G_Nendo with the Japanese era calendar and converts the result to
    ''' full-width characters.
    ''' </summary>
    Private Function GetNendo() As String

        ' A JapaneseCalendar is attached to a new ja-JP culture object, so the "gg" and "yy"
        ' specifiers below produce an era name and a year within that era instead of a Gregorian
        ' year.
        Dim cultureJpJp As New System.Globalization.CultureInfo("ja-JP")
        Dim calendar As New System.Globalization.JapaneseCalendar()
        cultureJpJp.DateTimeFormat.Calendar = calendar

        ' The date is set to January 1 of G_Nendo, so the era is the one in force on that day.
        Dim result As DateTime = New DateTime(ComShare.GL.clsGlobal.G_Nendo, 1, 1)

        ' StrConv with VbStrConv.Wide turns the half-width digits of the era year into full-width
        ' ones.
        Return StrConv(result.ToString("ggyy年度", cultureJpJp), VbStrConv.Wide)
    End Function
    ''' <summary>
    ''' Builds the text for one cell of the 学習のようす table. Label fields (教科名, 観点, 項目) come from the
    ''' teacher settings. 評定 and the 評価 fields come from the child's rating and evaluation rows, or
    ''' from the sample rows in 書式設定 runs, and the blank-print and blank-style rules are applied
    ''' afterwards.
    ''' </summary>
    Private Function GetGakusyuYosu(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo, ByVal prmCell As Entity.CellInfo) As String

        Dim strText As String = String.Empty
        Dim Entity_Kihon As ComTeacher.TC_GAKUSYU_YOSU_SAVE
        ' The diagonal line is cleared first because only some later branches set it again.
        prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.None

        Dim intGaki As Integer
        Dim strKey As String
        Dim EntityHyoka As ComClass.JD_AYUMI_HYOKA
        Dim EntityHyotei As ComClass.JD_AYUMI_HYOTEI
        ' A term of 0 on the item means "the term being printed", G_Gaki.
        If prmInfo.Gaki = 0 Then
            intGaki = G_Gaki
        Else
            intGaki = prmInfo.Gaki
        End If

        ' Entity_Kihon holds the settings of the actual term and is only used for HyouteiFlg.
        Entity_Kihon = G_GAKUSYU_YOSU.FindData(intNen, intGaki, prmInfo.SubjectCd, prmInfo.KantenCd)

        Dim Entity_Default_Comp As ComTeacher.TC_GAKUSYU_YOSU_SAVE
        ' Labels come from term 1 settings when the page is a year-long report (Nenkan) or when
        ' the item is term 9, so those layouts show one fixed set of labels.
        If G_Page(intNen).GAKUSYU.Report = EnumReport.Nenkan OrElse intGaki = 9 Then
            Entity_Default_Comp = G_GAKUSYU_YOSU.FindData(intNen, 1, prmInfo.SubjectCd, prmInfo.KantenCd)
        Else
            Entity_Default_Comp = G_GAKUSYU_YOSU.FindData(intNen, intGaki, prmInfo.SubjectCd, prmInfo.KantenCd)
        End If

        ' In 書式設定 runs the child's data is ignored. The level count Dankai of the term's detail
        ' settings, and HyoteiDankai of the header, become the JidoId of the sample rows made by
        ' SetDefaultAyumiHyoka and SetDefaultAyumiHyotei.
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            strKey = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki(intGaki).Dankai.ToString
            ' The sample evaluation row is searched with -1 for the term and the viewpoint, and
            ' with the subject code taken from the label settings.
            EntityHyoka = Me.P_JD_AYUMI_HYOKA.FindData(strKey, -1, Entity_Default_Comp.SubjectCd, -1)

            strKey = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.HeaderKihon.HyoteiDankai.ToString
            EntityHyotei = Me.P_JD_AYUMI_HYOTEI.FindData(strKey, -1, prmInfo.SubjectCd)

        Else

            ' Value fields are hidden in every non-書式設定 run when their term lies after G_Gaki.
            ' Label fields are always shown, so an empty future column still has its headings.
            If prmInfo.Field <> "教科名" AndAlso prmInfo.Field <> "観点" AndAlso prmInfo.Field <> "項目" Then
                If intGaki = 9 OrElse intGaki <= G_Gaki Then
                Else
                    Return String.Empty
                End If
                ' Term 9 is shown only when G_Gaki is the final term: 3 under the three-term
                ' setting, 2 otherwise. Example: three terms with G_Gaki 2 gives an empty term-9
                ' cell.
                If intGaki = 9 Then
                    If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                        If G_Gaki <> 3 Then
                            Return String.Empty
                        End If
                    Else
                        If G_Gaki <> 2 Then
                            Return String.Empty
                        End If
                    End If
                End If
            End If
            ' Real data is looked up by the child's id, the resolved term and the subject;
            ' evaluations are also looked up by viewpoint.
            EntityHyoka = Me.P_JD_AYUMI_HYOKA.FindData(Me.P_JD_BASE.JidoId, intGaki, prmInfo.SubjectCd, prmInfo.KantenCd)
            EntityHyotei = Me.P_JD_AYUMI_HYOTEI.FindData(Me.P_JD_BASE.JidoId, intGaki, prmInfo.SubjectCd)
        End If

        Select Case prmInfo.Field
            Case "教科名"
                Dim EntityJd As ComTeacher.TC_GAKUSYU_YOSU_SUBJECT_SAVE
                ' The subject name follows the same term-1 rule as the labels above.
                If G_Page(intNen).GAKUSYU.Report = EnumReport.Nenkan OrElse intGaki = 9 Then
                    EntityJd = L_GAKUSYU_YOSU_SUBJECT.FindData(intNen, 1, prmInfo.SubjectCd)
                Else
                    EntityJd = L_GAKUSYU_YOSU_SUBJECT.FindData(intNen, intGaki, prmInfo.SubjectCd)
                End If

                strText = EntityJd.SubjectNm
            Case "評定"
                ' The rating is compared with the strings "5" to "1", and the matching HyoteiKigo
                ' symbol of the term's detail settings is used. Any other rating, including -1,
                ' leaves the text empty at this point.
                Select Case EntityHyotei.Hyotei
                    Case "5"
                        strText = G_Page(intNen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyoteiKigo.Item(5)
                    Case "4"
                        strText = G_Page(intNen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyoteiKigo.Item(4)
                    Case "3"
                        strText = G_Page(intNen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyoteiKigo.Item(3)
                    Case "2"
                        strText = G_Page(intNen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyoteiKigo.Item(2)
                    Case "1"
                        strText = G_Page(intNen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyoteiKigo.Item(1)
                End Select
                ' Blanking is checked first, from two sources: the B_学習のようす flag in 通知表 runs, or
                ' ブランク印刷実行 alone in 書式設定 runs. Only when neither applies do the missing-rating
                ' rules below run.
                If G_ExecuteType = EnumExecuteType.通知表 AndAlso ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_学習のようす) = True Then
                    strText = String.Empty
                Else
                    If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                        strText = String.Empty
                    Else
                        ' When the subject is marked for rating (HyouteiFlg 1) but the rating is
                        ' -1, the header's blank style decides: EnumBlankType.ならんだ横棒 prints "－", 空
                        ' prints nothing and 横棒 draws the diagonal hairline. A subject that is not
                        ' marked for rating always gets the hairline and no text.
                        If Entity_Kihon.HyouteiFlg = 1 Then
                            If EntityHyotei.Hyotei = -1 Then
                                Select Case CType(G_Page(intNen).GAKUSYU.GakusyuYosu.HeaderKihon.BlankHyoki_HyoteiKigo, EnumBlankType)
                                    Case EnumBlankType.ならんだ横棒
                                        strText = "－"
                                    Case EnumBlankType.空
                                        strText = String.Empty
                                    Case EnumBlankType.横棒
                                        prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                                End Select
                            End If
                        Else
                            prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            strText = String.Empty
                        End If
                    End If

                End If
            Case "観点"
                strText = Entity_Default_Comp.KantenNm
            Case "項目"
                strText = Entity_Default_Comp.Komoku
            Case "評価A"
                ' Each mark column prints "○" only when the child's grade matches that column.
                ' 評価AB and 評価BC cover two grades each, for layouts that merge columns.
                If EntityHyoka.Hyoka = "A" Then
                    strText = "○"
                End If
            Case "評価B"
                If EntityHyoka.Hyoka = "B" Then
                    strText = "○"
                End If
            Case "評価C"
                If EntityHyoka.Hyoka = "C" Then
                    strText = "○"
                End If
            Case "評価D"
                If EntityHyoka.Hyoka = "D" Then
                    strText = "○"
                End If
            Case "評価E"
                If EntityHyoka.Hyoka = "E" Then
                    strText = "○"
                End If
            Case "評価AB"
                If EntityHyoka.Hyoka = "A" OrElse EntityHyoka.Hyoka = "B" Then
                    strText = "○"
                End If
            Case "評価BC"
                If EntityHyoka.Hyoka = "B" OrElse EntityHyoka.Hyoka = "C" Then
                    strText = "○"
                End If
            Case "評価"
                ' 評価 prints a symbol taken from HyokaKigo of the G_Gakunen page settings.
                ' Two-level layouts (Dankai 2) fold the grades into symbol 5 or symbol 4, and
                ' other layouts map A to E onto symbols 5 down to 1.
                If G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).Dankai = 2 Then
                    ' With Retsu2Type AB_C, A or B gives symbol 5 and C gives symbol 4; with the
                    ' other two-level type, A gives 5 and B or C gives 4. Example: grade B prints
                    ' symbol 5 under AB_C and symbol 4 otherwise.
                    If G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).Retsu2Type = Enum2RetsuType.AB_C Then
                        If EntityHyoka.Hyoka = "A" OrElse EntityHyoka.Hyoka = "B" Then
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(5)
                        ElseIf EntityHyoka.Hyoka = "C" Then
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(4)
                        End If
                    Else
                        If EntityHyoka.Hyoka = "A" Then
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(5)
                        ElseIf EntityHyoka.Hyoka = "B" OrElse EntityHyoka.Hyoka = "C" Then
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(4)
                        End If

                    End If

                Else
                    Select Case EntityHyoka.Hyoka
                        Case "A"
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(5)
                        Case "B"
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(4)
                        Case "C"
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(3)
                        Case "D"
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(2)
                        Case "E"
                            strText = G_Page(G_Gakunen).GAKUSYU.GakusyuYosu.DetailGakki.Item(intGaki).HyokaKigo.Item(1)
                    End Select
                End If
        End Select
        ' Every evaluation field passes through the same blanking and blank-style rules; label
        ' fields and 評定 are left as computed above.
        If prmInfo.Field = "評価A" OrElse _
           prmInfo.Field = "評価B" OrElse _
           prmInfo.Field = "評価C" OrElse _
           prmInfo.Field = "評価D" OrElse _
           prmInfo.Field = "評価E" OrElse _
           prmInfo.Field = "評価AB" OrElse _
           prmInfo.Field = "評価BC" OrElse _
           prmInfo.Field = "評価" Then
            If G_ExecuteType = EnumExecuteType.通知表 AndAlso ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_学習のようす) = True Then
                strText = String.Empty
            Else
                If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                    strText = String.Empty
                Else
                    ' 評価 applies its blank style when no symbol was produced, which covers both a
                    ' missing grade and a grade with no symbol mapping. A mark column applies its
                    ' blank style only when the grade itself is empty, so a recorded grade for
                    ' another column stays plain blank.
                    If prmInfo.Field = "評価" Then
                        If String.IsNullOrEmpty(strText) = True Then

                            Select Case CType(G_Page(intNen).GAKUSYU.GakusyuYosu.HeaderKihon.BlankHyoki_HyokaKigo, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                Case EnumBlankType.空
                                    strText = String.Empty
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If
                    Else
                        If String.IsNullOrEmpty(EntityHyoka.Hyoka) = True Then

                            Select Case CType(G_Page(intNen).GAKUSYU.GakusyuYosu.HeaderKihon.BlankHyoki_HyokaText, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                Case EnumBlankType.空
                                    strText = String.Empty
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If
                    End If

                End If

            End If


        End If


        Return strText
    End Function

    ''' <summary>
    ''' Builds one attendance cell, either for a month or for a term. The result is a day count, the
    ''' empty string, or a blank-style text or hairline when no count exists. Counts are read
    ''' through GetMonthValue and GetGakiValue, and totals are added with SumNisuu so that months or
    ''' terms without data do not turn the sum into -1.
    ''' </summary>
    Private Function GetSyusseki(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo, ByVal prmCell As Entity.CellInfo) As String
        Dim strText As String = String.Empty
        prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.None
        ' intGakiMax is the last term of the system (3 under the three-term setting, else 2). Runs
        ' other than 通知表 read that term so they see the whole year's data.
        Dim intGakiMax As Integer = 3
        If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
            intGakiMax = 2
        End If

        ' Tsuki items work on months; the Else branch further down works on terms.
        If prmInfo.SyukketsuType = EnumSyukeiType.Tsuki Then

            Dim Value As Integer = -1
            ' A non-total monthly cell shows a single month, either read within its own term
            ' (合計でない) or read across the year (合計でない年間).
            If prmInfo.SumType = TsutiValueInfo.EnumSumType.合計でない _
            OrElse prmInfo.SumType = TsutiValueInfo.EnumSumType.合計でない年間 Then
                Dim blnAllData As Boolean = True

                ' In 通知表 runs a month outside the printed range returns an empty string. Term 1
                ' uses F1 to T1. Later terms use their own range when 出欠の記録当該学期のみ is set, or a
                ' range from F1 to the current term's end otherwise, so earlier months stay
                ' visible.
                If G_ExecuteType = EnumExecuteType.通知表 Then
                    Select Case G_Gaki
                        Case 1
                            If prmInfo.Month < P_TC_INFO.F1 _
                            OrElse prmInfo.Month > P_TC_INFO.T1 Then
                                Return String.Empty  '出力範囲内に含まれない
                            End If
                        Case 2
                            If 出欠の記録当該学期のみ = True Then
                                If prmInfo.Month < P_TC_INFO.F2 _
                                OrElse prmInfo.Month > P_TC_INFO.T2 Then
                                    Return String.Empty  '出力範囲内に含まれない
                                End If
                            Else
                                If prmInfo.Month < P_TC_INFO.F1 _
                                OrElse prmInfo.Month > P_TC_INFO.T2 Then
                                    Return String.Empty  '出力範囲内に含まれない
                                End If
                            End If
                        Case 3
                            If 出欠の記録当該学期のみ = True Then
                                If prmInfo.Month < P_TC_INFO.F3 _
                                OrElse prmInfo.Month > P_TC_INFO.T3 Then
                                    Return String.Empty  '出力範囲内に含まれない
                                End If
                            Else
                                If prmInfo.Month < P_TC_INFO.F1 _
                                OrElse prmInfo.Month > P_TC_INFO.T3 Then
                                    Return String.Empty  '出力範囲内に含まれない
                                End If
                            End If
                    End Select

                    ' blnAllData becomes GetMonthValue's search flag. When all terms are shown, a
                    ' month is read with the search-based lookup instead of a direct
                    ' term-and-month match.
                    blnAllData = Not 出欠の記録当該学期のみ
                End If

                ' For 合計でない年間 in 通知表 runs, the search flag is False only when 出欠の記録当該学期のみ is set;
                ' both term-setting branches pass True. Other runs read from the system's last
                ' term with searching on.
                If prmInfo.SumType = TsutiValueInfo.EnumSumType.合計でない年間 Then
                    If G_ExecuteType = EnumExecuteType.通知表 Then
                        If 出欠の記録当該学期のみ = True Then
                            Value = GetMonthValue(prmInfo.Field, G_Gaki, prmInfo.Month)
                        Else
                            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                                Value = GetMonthValue(prmInfo.Field, G_Gaki, prmInfo.Month, True)
                            Else
                                Value = GetMonthValue(prmInfo.Field, G_Gaki, prmInfo.Month, True)
                            End If
                        End If
                    Else
                        If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                            Value = GetMonthValue(prmInfo.Field, 3, prmInfo.Month, True)
                        Else
                            Value = GetMonthValue(prmInfo.Field, 2, prmInfo.Month, True)
                        End If
                    End If

                Else
                    ' For 合計でない, 通知表 runs read the month under G_Gaki, and other runs read it
                    ' under the system's last term.
                    If G_ExecuteType = EnumExecuteType.通知表 Then
                        Value = GetMonthValue(prmInfo.Field, G_Gaki, prmInfo.Month, blnAllData)
                    Else
                        Value = GetMonthValue(prmInfo.Field, intGakiMax, prmInfo.Month, blnAllData)
                    End If
                End If
                ' In 通知表 runs a month outside IsValidMonth, or any month when the input method is
                ' 授業日と欠席のみの入力, is forced to -1. Such a month then shows the blank style instead of
                ' a number.
                If G_ExecuteType = EnumExecuteType.通知表 Then
                    If IsValidMonth(prmInfo.Month) = False OrElse P_TC_FNC.Syuseki.ToString = InputCharTypeExtend.ToID(clsCst.出欠の記録入力方法.授業日と欠席のみの入力) Then
                        Value = -1
                    End If
                End If
            Else
                ' Total cells are hidden entirely when 出欠の記録合計表示 is False.
                If 出欠の記録合計表示 = False Then
                    Return String.Empty
                End If
                Dim blnAllData As Boolean = True
                If G_ExecuteType = EnumExecuteType.通知表 Then
                    blnAllData = Not 出欠の記録当該学期のみ
                End If

                Dim intMonthFrom As Integer = 1
                Dim intMonthTo As Integer = 12

                ' The month span defaults to the whole year (1 to 12). 範囲指定あり reads the span
                ' stored on the item for the current term, at index G_Gaki - 1. 範囲指定なし asks
                ' GetDefaultStartMonth and GetDefaultEndMonth for the term.
                If prmInfo.SumType = TsutiValueInfo.EnumSumType.範囲指定あり Then
                    intMonthFrom = prmInfo.ValueObject.HaniTuki(G_Gaki - 1).HanniSyukketsu1
                    intMonthTo = prmInfo.ValueObject.HaniTuki(G_Gaki - 1).HanniSyukketsu2

                ElseIf prmInfo.SumType = TsutiValueInfo.EnumSumType.範囲指定なし Then
                    intMonthFrom = GetDefaultStartMonth(G_Gaki)

                    intMonthTo = GetDefaultEndMonth(G_Gaki)
                End If
                Dim blnSum As Boolean = False
                ' Yearly totals walk terms 1 to intGakiMax and months 1 to 12 in each term,
                ' reading each month under that term with searching off.
                If prmInfo.SumType = TsutiValueInfo.EnumSumType.年間 OrElse prmInfo.SumType = TsutiValueInfo.EnumSumType.リンク年間 Then

                    For i = 1 To intGakiMax
                        If G_ExecuteType = EnumExecuteType.通知表 Then
                            ' In 通知表 runs, 年間 stops at G_Gaki, while リンク年間 keeps every term so the
                            ' total covers the whole year.
                            If prmInfo.SumType = TsutiValueInfo.EnumSumType.年間 Then
                                If i > G_Gaki Then
                                    Continue For
                                End If
                            End If
                        End If
                        For j = 1 To 12
                            If G_ExecuteType = EnumExecuteType.通知表 Then
                                ' In 通知表 runs each term contributes only the months inside its own
                                ' range. Example: with F1 4 and T1 7, term 1 adds months 4 to 7
                                ' only.
                                Select Case i
                                    Case 1
                                        If j < P_TC_INFO.F1 OrElse j > P_TC_INFO.T1 Then
                                            Continue For    '出力の範囲に含まれない
                                        End If
                                    Case 2
                                        If j < P_TC_INFO.F2 OrElse j > P_TC_INFO.T2 Then
                                            Continue For    '出力の範囲に含まれない
                                        End If
                                    Case 3
                                        If j < P_TC_INFO.F3 OrElse j > P_TC_INFO.T3 Then
                                            Continue For    '出力の範囲に含まれない
                                        End If
                                End Select
                            End If
                            ' An item with no Field adds nothing and leaves blnSum False, so the
                            ' total stays -1 and shows the blank style.
                            If String.IsNullOrEmpty(prmInfo.Field) = False Then
                                Value = SumNisuu(Value, GetMonthValue(prmInfo.Field, i, j, False))
                                blnSum = True
                            End If

                        Next
                    Next
                Else
                    ' Span totals read each month in the span under G_Gaki (通知表) or under the last
                    ' term (other runs), skipping invalid months in 通知表.
                    For i = intMonthFrom To intMonthTo
                        If G_ExecuteType = EnumExecuteType.通知表 Then
                            If IsValidMonth(i) = False Then
                                Continue For    '出力の範囲に含まれない
                            End If
                        End If
                        If String.IsNullOrEmpty(prmInfo.Field) = False Then
                            If G_ExecuteType = EnumExecuteType.通知表 Then
                                Value = SumNisuu(Value, GetMonthValue(prmInfo.Field, G_Gaki, i, blnAllData))
                            Else
                                Value = SumNisuu(Value, GetMonthValue(prmInfo.Field, intGakiMax, i, blnAllData))
                            End If
                            blnSum = True
                        End If
                    Next
                End If
                '国語で合計がOっていうのはないから
                If Value = -1 AndAlso blnSum = True Then
                    ' Once at least one lookup happened, a total of -1 is shown as 0 instead of
                    ' the blank style. For example, a span whose months all lack data prints "0".
                    Value = 0
                End If
            End If
            ' The same blanking applies to every monthly cell: the B_出欠の記録 flag in 通知表 runs, or
            ' ブランク印刷実行 alone in 書式設定 runs.
            If G_ExecuteType = EnumExecuteType.通知表 AndAlso ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_出欠の記録) = True Then
                strText = String.Empty
            Else
                If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                    strText = String.Empty
                Else
                    If Value <> -1 Then
                        strText = Value.ToString
                    Else

                        Dim blankType As EnumBlankType
                        ' The blank style is taken from the settings of the page the cell belongs
                        ' to (OriginalPage), always read on the G_Gakunen page.
                        Select Case prmCell.Cells.Entity.OriginalPage
                            Case 1
                                blankType = G_Page(G_Gakunen).HYOSHI.Syukketsu.BlankHyoki
                            Case 3
                                blankType = G_Page(G_Gakunen).SEIKATSU.Syukketsu.BlankHyoki
                            Case Else   '２と指定なし 
                                blankType = G_Page(G_Gakunen).SYURYOSYO.Syukketsu.BlankHyoki
                        End Select
                        ' EnumBlankType.ゼロ prints "0", ならんだ横棒 prints "－" and 横棒 draws the diagonal
                        ' hairline. Any other style leaves the cell empty.
                        Select Case blankType
                            Case EnumBlankType.ならんだ横棒
                                strText = "－"
                            Case EnumBlankType.ゼロ
                                strText = "0"
                            Case EnumBlankType.横棒
                                prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                        End Select
                    End If
                End If
            End If
        Else

            ' Term cells repeat the monthly logic with whole terms instead of months.
            Dim Value As Integer = -1
            ' A non-total term cell shows one term, using the item's own term or G_Gaki when the
            ' item says 0.
            If prmInfo.SumType = TsutiValueInfo.EnumSumType.合計でない Then
                '合計表示じゃないはず

                Dim intGaki As Integer = G_Gaki
                If prmInfo.Gaki <> 0 Then
                    intGaki = prmInfo.Gaki
                End If

                ' In 通知表 runs a term after G_Gaki returns an empty string, as it does in the other
                ' section helpers.
                If G_ExecuteType = EnumExecuteType.通知表 Then
                    If intGaki > G_Gaki Then
                        Return String.Empty
                    End If
                End If

                ' The 備考 field is text rather than a count, so it returns the remark directly and
                ' bypasses the count formatting below.
                If prmInfo.Field = "備考" Then
                    'クラスごとの情報
                    Return GetSyukketuBiko(prmInfo)
                Else
                    Value = GetGakiValue(prmInfo.Field, intGaki)
                End If
            Else
                ' Total term cells are hidden when 出欠の記録合計表示 is False.
                If 出欠の記録合計表示 = False Then
                    Return String.Empty
                End If
                ' In this branch intMonthFrom and intMonthTo hold term numbers, not months. The
                ' default span is every term of the system: 1 to 3 or 1 to 2.
                Dim intMonthFrom As Integer = 1
                Dim intMonthTo As Integer = 3
                If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
                    intMonthTo = 2
                End If
                ' 範囲指定あり reads the stored term span for the current term at index G_Gaki - 1.
                If prmInfo.SumType = TsutiValueInfo.EnumSumType.範囲指定あり Then
                    intMonthFrom = prmInfo.ValueObject.HaniGaki(G_Gaki - 1).HanniSyukketsu1
                    intMonthTo = prmInfo.ValueObject.HaniGaki(G_Gaki - 1).HanniSyukketsu2
                ElseIf prmInfo.SumType = TsutiValueInfo.EnumSumType.該当学期まで Then
                    ' 該当学期まで ends the span at G_Gaki, but only in 通知表 runs; other runs keep the
                    ' full span.
                    If G_ExecuteType = EnumExecuteType.通知表 Then
                        intMonthTo = G_Gaki
                    End If
                ElseIf prmInfo.SumType = TsutiValueInfo.EnumSumType.範囲指定なし Then
                    ' Without a range only the field's own term is totalled. A field term of 0
                    ' means the current term G_Gaki.
                    intMonthFrom = prmInfo.Gaki
                    If intMonthFrom = 0 Then
                        intMonthFrom = G_Gaki
                    End If
                    intMonthTo = intMonthFrom
                ElseIf prmInfo.SumType = TsutiValueInfo.EnumSumType.年間 Then
                    ' 年間 ends at G_Gaki in 通知表 runs exactly as 該当学期まで does. Example: three terms
                    ' with G_Gaki 2 sums terms 1 and 2.
                    If G_ExecuteType = EnumExecuteType.通知表 Then
                        intMonthTo = G_Gaki
                    End If
                End If
                Dim blnSum As Boolean = False

                ' Each term is read through GetGakiValue and added with SumNisuu. Example: term
                ' values 40 and -1 give 40; two values of -1 give -1, which the next step turns
                ' into 0.
                For j = intMonthFrom To intMonthTo

                    If String.IsNullOrEmpty(prmInfo.Field) = False Then
                        Value = SumNisuu(Value, GetGakiValue(prmInfo.Field, j))
                        blnSum = True
                    End If

                Next

                '国語で合計がOっていうのはないから
                If Value = -1 AndAlso blnSum = True Then
                    Value = 0
                End If
            End If

            ' Blanking and blank styles work exactly as in the monthly branch.
            If G_ExecuteType = EnumExecuteType.通知表 AndAlso ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_出欠の記録) = True Then
                strText = String.Empty
            Else
                If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                    strText = String.Empty
                Else
                    If Value <> -1 Then
                        strText = Value.ToString
                    Else

                        Dim blankType As EnumBlankType
                        Select Case prmCell.Cells.Entity.OriginalPage
                            Case 1
                                blankType = G_Page(G_Gakunen).HYOSHI.Syukketsu.BlankHyoki
                            Case 3
                                blankType = G_Page(G_Gakunen).SEIKATSU.Syukketsu.BlankHyoki
                            Case Else   '２と指定なし 
                                blankType = G_Page(G_Gakunen).SYURYOSYO.Syukketsu.BlankHyoki
                        End Select
                        Select Case blankType
                            Case EnumBlankType.ならんだ横棒
                                strText = "－"
                            Case EnumBlankType.ゼロ
                                strText = "0"
                            Case EnumBlankType.横棒
                                prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine

                        End Select
                    End If

                End If
            End If

        End If
        Return strText
    End Function


    ''' <summary>
    ''' 月毎のデータを返す
    ''' </summary>
    ''' <param name="strKomoku"></param>
    ''' <param name="intGaki"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMonthValue(ByVal strKomoku As String, ByVal intGaki As Integer, ByVal intMonth As Integer, Optional ByVal blnSearch As Boolean = False) As Integer
        ' Returns one count for one month, or -1 when none is available. The data source depends
        ' on the run type and the attendance input method. The result is -1 when no row exists,
        ' when the row records 0 lesson days, or when the field name is not recognised.
        Dim intReturn As Integer
        Dim EntityMonth As ComClass.JD_SYUSSEKI_M = Nothing
        If G_ExecuteType = EnumExecuteType.通知表 Then
            ' Under 授業日と欠席のみの入力 no monthly figures exist, so every month reads as -1.
            If Me.P_TC_FNC.Syuseki.ToString = InputCharTypeExtend.ToID(clsCst.出欠の記録入力方法.授業日と欠席のみの入力) Then
                Return -1

            End If
            ' Under 要出席日数の入力 the monthly list is used: SumValue, which is also given P_TC_INFO,
            ' when searching, or FindData for the exact term and month otherwise.
            If Me.P_TC_FNC.Syuseki.ToString = InputCharTypeExtend.ToID(clsCst.出欠の記録入力方法.要出席日数の入力) Then
                If blnSearch = True Then
                    EntityMonth = P_JD_SYUSSEKI_M.SumValue(Me.P_JD_BASE.JidoId, Me.P_TC_INFO, intGaki, intMonth)
                Else
                    EntityMonth = P_JD_SYUSSEKI_M.FindData(Me.P_JD_BASE.JidoId, intGaki, intMonth)
                End If
            Else
                ' Other input methods read the _D list month by month. When searching outside term
                ' 1, the term is passed as -1 instead of the real term.
                If blnSearch = True AndAlso intGaki <> 1 Then
                    EntityMonth = P_JD_SYUSSEKI_D.MonthlyValue(Me.P_JD_BASE.JidoId, -1, intMonth)
                Else
                    EntityMonth = P_JD_SYUSSEKI_D.MonthlyValue(Me.P_JD_BASE.JidoId, intGaki, intMonth)
                End If
            End If
        Else
            ' Runs other than 通知表 always read the monthly list, passing Nothing in place of
            ' P_TC_INFO when searching.
            If blnSearch = True Then
                EntityMonth = P_JD_SYUSSEKI_M.SumValue(Me.P_JD_BASE.JidoId, Nothing, intGaki, intMonth)
            Else
                EntityMonth = P_JD_SYUSSEKI_M.FindData(Me.P_JD_BASE.JidoId, intGaki, intMonth)
            End If
        End If

        ' An empty child id on the returned row is treated as "no row" and yields -1.
        If String.IsNullOrEmpty(EntityMonth.JidoId) = True Then
            Return -1
        End If

        ' A month with 0 lesson days reads as -1, so it adds nothing through SumNisuu and shows
        ' the blank style instead of a column of zeros.
        If EntityMonth.Jnichi = 0 Then
            Return -1
        End If

        ' YouSyuseki and Syuseki are recomputed from the other counts, so values stored for them
        ' are not used. Example: Jnichi 20, Teishi 1, Kibiki 1, Byouki 2, Jiko 0 gives YouSyuseki
        ' 18 and Syuseki 16.
        EntityMonth.YouSyuseki = EntityMonth.Jnichi - EntityMonth.Teishi - EntityMonth.Kibiki
        EntityMonth.Syuseki = EntityMonth.YouSyuseki - EntityMonth.Byouki - EntityMonth.Jiko

        intReturn = -1

        ' Combined fields go through SumNisuu, so a -1 part does not reduce the other part. With
        ' the numbers above, 出停・忌引 gives 2 and 欠席 gives 2.
        Select Case strKomoku
            Case "授業日数"
                intReturn = EntityMonth.Jnichi
            Case "出停・忌引"
                intReturn = SumNisuu(EntityMonth.Teishi, EntityMonth.Kibiki)
            Case "要出席日数"
                intReturn = EntityMonth.YouSyuseki
            Case "欠席病気"
                intReturn = EntityMonth.Byouki
            Case "欠席事故"
                intReturn = EntityMonth.Jiko
            Case "欠席"
                intReturn = SumNisuu(EntityMonth.Byouki, EntityMonth.Jiko)
            Case "出席日数"
                intReturn = EntityMonth.Syuseki
            Case "出席停止"
                intReturn = EntityMonth.Teishi
            Case "忌引"
                intReturn = EntityMonth.Kibiki
            Case "遅刻"
                intReturn = EntityMonth.Chikoku
            Case "早退"
                intReturn = EntityMonth.Soutai

        End Select
        Return intReturn
    End Function
    ''' <summary>
    ''' 学期毎のデータを返す
    ''' </summary>
    ''' <param name="strKomoku"></param>
    ''' <param name="intGaki"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetGakiValue(ByVal strKomoku As String, ByVal intGaki As Integer) As Integer
        ' Returns one count for one term, or -1, by the same rules as GetMonthValue but from
        ' term-level sources.
        Dim intReturn As Integer

        Dim EntitySyuk As ComClass.JD_SYUSSEKI_S = Nothing
        If G_ExecuteType = EnumExecuteType.通知表 Then
            ' In 通知表 runs the input method picks the source. 授業日と欠席のみの入力 reads the stored term
            ' row. 要出席日数の入力 sums the monthly rows over the term's range from P_TC_INFO. 詳細に入力 and
            ' 月ごとに入力 sum the _D rows over the same range.
            Select Case Me.P_TC_FNC.Syuseki.ToString
                Case InputCharTypeExtend.ToID(clsCst.出欠の記録入力方法.授業日と欠席のみの入力)
                    EntitySyuk = P_JD_SYUSSEKI_S.FindData(Me.P_JD_BASE.JidoId, intGaki)
                Case InputCharTypeExtend.ToID(clsCst.出欠の記録入力方法.要出席日数の入力)
                    ' The term number picks the range: term 1 uses F1 to T1, term 2 uses F2 to T2
                    ' and term 3 uses F3 to T3.
                    Select Case intGaki
                        Case 1
                            EntitySyuk = P_JD_SYUSSEKI_M.GakiValue(Me.P_JD_BASE.JidoId, intGaki, P_TC_INFO.F1, P_TC_INFO.T1)
                        Case 2
                            EntitySyuk = P_JD_SYUSSEKI_M.GakiValue(Me.P_JD_BASE.JidoId, intGaki, P_TC_INFO.F2, P_TC_INFO.T2)
                        Case 3
                            EntitySyuk = P_JD_SYUSSEKI_M.GakiValue(Me.P_JD_BASE.JidoId, intGaki, P_TC_INFO.F3, P_TC_INFO.T3)
                    End Select

                Case InputCharTypeExtend.ToID(clsCst.出欠の記録入力方法.詳細に入力), InputCharTypeExtend.ToID(clsCst.出欠の記録入力方法.月ごとに入力)

                    Select Case intGaki
                        Case 1
                            EntitySyuk = P_JD_SYUSSEKI_D.GakiValue(Me.P_JD_BASE.JidoId, intGaki, P_TC_INFO.F1, P_TC_INFO.T1)
                        Case 2
                            EntitySyuk = P_JD_SYUSSEKI_D.GakiValue(Me.P_JD_BASE.JidoId, intGaki, P_TC_INFO.F2, P_TC_INFO.T2)
                        Case 3
                            EntitySyuk = P_JD_SYUSSEKI_D.GakiValue(Me.P_JD_BASE.JidoId, intGaki, P_TC_INFO.F3, P_TC_INFO.T3)
                    End Select
            End Select
        Else
            ' Runs other than 通知表 read the stored term rows directly, which SetDefaultSyusseki
            ' fills with sample data.
            EntitySyuk = P_JD_SYUSSEKI_S.FindData(Me.P_JD_BASE.JidoId, intGaki)
        End If

        ' A missing row or a term with 0 lesson days yields -1, as in the monthly case.
        If String.IsNullOrEmpty(EntitySyuk.JidoId) = True Then
            Return -1
        End If

        If EntitySyuk.Jnichi = 0 Then
            Return -1
        End If

        ' The derived counts are recomputed here as in GetMonthValue. For example, Jnichi 60,
        ' Teishi 2, Kibiki 0, Byouki 3, Jiko 1 gives YouSyuseki 58 and Syuseki 54.
        EntitySyuk.YouSyuseki = EntitySyuk.Jnichi - EntitySyuk.Teishi - EntitySyuk.Kibiki
        EntitySyuk.Syuseki = EntitySyuk.YouSyuseki - EntitySyuk.Byouki - EntitySyuk.Jiko

        intReturn = -1
        Select Case strKomoku
            Case "授業日数"
                intReturn = EntitySyuk.Jnichi
            Case "出停・忌引"
                intReturn = SumNisuu(EntitySyuk.Teishi, EntitySyuk.Kibiki)
            Case "要出席日数"
                intReturn = EntitySyuk.YouSyuseki
            Case "欠席病気"
                intReturn = EntitySyuk.Byouki
            Case "欠席事故"
                intReturn = EntitySyuk.Jiko
            Case "欠席"
                intReturn = SumNisuu(EntitySyuk.Byouki, EntitySyuk.Jiko)
            Case "出席日数"
                intReturn = EntitySyuk.Syuseki
            Case "出席停止"
                intReturn = EntitySyuk.Teishi
            Case "忌引"
                intReturn = EntitySyuk.Kibiki
            Case "遅刻"
                intReturn = EntitySyuk.Chikoku
            Case "早退"
                intReturn = EntitySyuk.Soutai

        End Select
        Return intReturn
    End Function

    ''' <summary>
    ''' Reports whether a month belongs to the range printed for G_Gaki; the rules match the range
    ''' check at the start of GetSyusseki. Example: with F1 4, T2 12 and 出欠の記録当該学期のみ False, term 2
    ''' accepts month 8 even if it lies between T1 and F2. Any G_Gaki other than 1 to 3 accepts
    ''' every month.
    ''' </summary>
    Private Function IsValidMonth(ByVal intMonth As Integer) As Boolean
        Select Case G_Gaki
            Case 1
                If intMonth < P_TC_INFO.F1 _
                OrElse intMonth > P_TC_INFO.T1 Then
                    Return False  '出力範囲内に含まれない
                End If
            Case 2
                If 出欠の記録当該学期のみ = True Then
                    If intMonth < P_TC_INFO.F2 _
                    OrElse intMonth > P_TC_INFO.T2 Then
                        Return False  '出力範囲内に含まれない
                    End If
                Else
                    If intMonth < P_TC_INFO.F1 _
                    OrElse intMonth > P_TC_INFO.T2 Then
                        Return False  '出力範囲内に含まれない
                    End If
                End If
            Case 3
                If 出欠の記録当該学期のみ = True Then
                    If intMonth < P_TC_INFO.F3 _
                    OrElse intMonth > P_TC_INFO.T3 Then
                        Return False  '出力範囲内に含まれない
                    End If
                Else
                    If intMonth < P_TC_INFO.F1 _
                    OrElse intMonth > P_TC_INFO.T3 Then
                        Return False  '出力範囲内に含まれない
                    End If
                End If
        End Select
        Return True

    End Function
    ''' <summary>
    ''' Returns the attendance remark stored on the child's info row for the item's term.
    ''' </summary>
    Private Function GetSyukketuBiko(ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty

        '出欠備考
        Dim intGaki As Integer = prmInfo.Gaki
        If intGaki = 0 Then
            intGaki = G_Gaki
        End If
        ' In 通知表 runs a future term or the B_出欠の記録 flag empties the remark. Every other run
        ' empties it whenever ブランク印刷実行 is set.
        If G_ExecuteType = EnumExecuteType.通知表 Then
            If intGaki > G_Gaki Then
                Return String.Empty
            End If
            If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_出欠の記録) = True Then
                Return String.Empty
            End If
        Else
            If ブランク印刷実行 = True Then
                Return String.Empty
            End If
        End If


        ' P_JD_INFO.FindData takes the term first and the child id second.
        Dim Entity_Info As ComClass.JD_INFO = Me.P_JD_INFO.FindData(intGaki, Me.P_JD_BASE.JidoId)
        strText = Entity_Info.Biko
        Return strText
    End Function
    ''' <summary>
    ''' Returns the learning comment. 書式設定 runs show sample characters of the configured length;
    ''' other runs read GSyoken from the child's row for the term.
    ''' </summary>
    Private Function GetGakusyuSyoken(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        '学習所見
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            ' The sample is built before the blank check, but ブランク印刷実行 then returns an empty
            ' string in its place.
            strText = SetSampleString(G_Page(intNen).GAKUSYU.GakusyuSyoken.MojiSu)
            If ブランク印刷実行 = True Then
                Return String.Empty
            End If
        Else
            Dim intGaki As Integer = prmInfo.Gaki
            If intGaki = 0 Then
                intGaki = G_Gaki
            End If
            ' The future-term and flag checks apply only in 通知表 runs; other non-書式設定 runs read
            ' every term.
            If G_ExecuteType = EnumExecuteType.通知表 Then
                If intGaki > G_Gaki Then
                    Return String.Empty
                End If
                If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_学習所見) = True Then
                    Return String.Empty
                End If
            End If
            Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)
            strText = Entity_Ayumi.GSyoken

        End If
        Return strText
    End Function
    ''' <summary>
    ''' Returns one text of the foreign-language section: a sample sized from the matching detail
    ''' setting in 書式設定 runs, or one of four texts from the child's row for the term.
    ''' </summary>
    Private Function GetGaikokugoHyoka(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        Dim Detail As TsutiSogoGakusyuDetail

        '外国語
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            ' When no detail matches the field, the sample stays empty.
            Detail = G_Page(intNen).SEIKATSU.Gaikokugo.FindDetai(prmInfo.Field)
            If Detail Is Nothing = False Then
                strText = SetSampleString(Detail.MojiSu)
            End If
            If ブランク印刷実行 = True Then
                strText = String.Empty
            End If
        Else
            Dim intGaki As Integer = prmInfo.Gaki
            If intGaki = 0 Then
                intGaki = G_Gaki
            End If

            If G_ExecuteType = EnumExecuteType.通知表 Then
                If intGaki > G_Gaki Then
                    Return String.Empty
                End If
                If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_外国語活動) = True Then
                    Return String.Empty
                End If
            End If

            Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)
            Dim Field As String = prmInfo.Field
            ' Each stored text answers to two field names. Any other field, including an unknown
            ' one, falls through to LSyoken.
            Select Case Field
                Case "知識・技能", "外国語活動の記録_総合学習"
                    strText = Entity_Ayumi.Language
                Case "思考・判断・表現", "外国語活動の記録_観点"
                    strText = Entity_Ayumi.LKanten
                Case "主体的に学習に取組む態度", "外国語活動の記録_評価"
                    strText = Entity_Ayumi.LHyouka
                Case Else
                    strText = Entity_Ayumi.LSyoken
            End Select
        End If
        Return strText


    End Function
    ''' <summary>
    ''' Builds one cell of the per-subject comment table: the subject name, the item text, or the
    ''' child's evaluation text for the subject and term.
    ''' </summary>
    Private Function GetTokuGakuYosu(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo, ByVal prmCell As Entity.CellInfo) As String
        Dim strText As String = String.Empty
        Dim intGaki As Integer
        Dim Entity_Tok_Comp As ComTeacher.TC_TOKUGAKU_YOSU_SUBJECT_SAVE
        Dim Entity_Tok_Kihon As ComTeacher.TC_TOKUGAKU_YOSU_SAVE
        Dim Entity_Tok As ComClass.JD_AYUMI_TOKUGAKU
        Dim Entity_Tok_HYOKA As ComTeacher.TC_TOKUGAKU_YOSU_SAVE
        If prmInfo.Gaki = 0 Then
            intGaki = G_Gaki
        Else
            intGaki = prmInfo.Gaki
        End If

        Select Case prmInfo.Field
            Case "教科名"
                ' The year-long check reads the G_Gakunen page, and the settings search uses
                ' intNen; a year-long report takes its subject names from term 1.
                If G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan Then
                    Entity_Tok_Comp = L_TOKUGAKU_YOSU_SUBJECT.FindData(intNen, 1, prmInfo.SubjectCd)
                Else
                    Entity_Tok_Comp = L_TOKUGAKU_YOSU_SUBJECT.FindData(intNen, intGaki, prmInfo.SubjectCd)
                End If
                ' Cells flagged as BasicEntity pass the name through GetTateString before
                ' printing.
                If prmCell.Cells.Entity.BasicEntity = True Then
                    strText = GetTateString(Entity_Tok_Comp.SubjectNm)
                Else
                    strText = Entity_Tok_Comp.SubjectNm
                End If
            Case "項目"
                ' With KobetsuOption set in 通知表 runs, each child has its own item text. That text
                ' is found under the term and subject code stored in the settings row, not under
                ' the item's own values.
                If G_ExecuteType = EnumExecuteType.通知表 AndAlso G_Page(intNen).GAKUSYU.TokuGakuYosu.HeaderKihon.KobetsuOption = True Then
                    Entity_Tok_Kihon = L_TOKUGAKU_YOSU.FindDataEx(intNen, intGaki, prmInfo.SubjectCd)
                    Entity_Tok = P_JD_AYUMI_TOKUGAKU.FindData(Me.P_JD_BASE.JidoId, Entity_Tok_Kihon.Gaki, Entity_Tok_Kihon.SubjectCd)
                    strText = Entity_Tok.Komoku
                Else
                    If G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan Then
                        Entity_Tok_Kihon = L_TOKUGAKU_YOSU.FindDataEx(intNen, 1, prmInfo.SubjectCd)
                    Else
                        Entity_Tok_Kihon = L_TOKUGAKU_YOSU.FindDataEx(intNen, intGaki, prmInfo.SubjectCd)
                    End If
                    ' When the settings give no item text, 書式設定 runs show sample characters sized
                    ' by KomokuMeyasu, and other runs show nothing.
                    If String.IsNullOrEmpty(Entity_Tok_Kihon.Komoku) = True Then
                        If G_ExecuteType = EnumExecuteType.書式設定 Then
                            strText = SetSampleString(Entity_Tok_Kihon.KomokuMeyasu)
                        Else
                            strText = String.Empty
                        End If
                    Else
                        strText = Entity_Tok_Kihon.Komoku
                    End If
                End If
            Case "評価"
                ' 書式設定 runs show sample characters sized by HyokaMeyasu, using term 1 settings for
                ' a year-long report; ブランク印刷実行 empties them.
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If G_Page(G_Gakunen).GAKUSYU.Report = EnumReport.Nenkan Then
                        Entity_Tok_HYOKA = L_TOKUGAKU_YOSU.FindDataEx(intNen, 1, prmInfo.SubjectCd)
                    Else
                        Entity_Tok_HYOKA = L_TOKUGAKU_YOSU.FindDataEx(intNen, intGaki, prmInfo.SubjectCd)
                    End If
                    strText = SetSampleString(Entity_Tok_HYOKA.HyokaMeyasu)
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If

                Else
                    ' In every non-書式設定 run, a term after G_Gaki gives an empty string; the
                    ' B_教科別所見 flag is checked only in 通知表 runs.
                    If intGaki > G_Gaki Then
                        Return String.Empty
                    End If
                    Entity_Tok_HYOKA = L_TOKUGAKU_YOSU.FindDataEx(intNen, intGaki, prmInfo.SubjectCd)

                    Entity_Tok = P_JD_AYUMI_TOKUGAKU.FindData(Me.P_JD_BASE.JidoId, Entity_Tok_HYOKA.Gaki, Entity_Tok_HYOKA.SubjectCd)
                    strText = Entity_Tok.Hyoka
                    If G_ExecuteType = EnumExecuteType.通知表 AndAlso ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_教科別所見) = True Then
                        strText = String.Empty
                    End If
                End If
        End Select
        Return strText

    End Function
    ''' <summary>
    ''' Builds one cell of the 学校生活のようす table from the settings row for RenNo and the child's grade
    ''' for that row. The blank rules match GetGakusyuYosu, but there are three grade symbols.
    ''' </summary>
    Private Function GetSeikatsuYosu(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo, ByVal prmCell As Entity.CellInfo) As String
        Dim strText As String = String.Empty
        prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.None
        Dim intGaki As Integer
        If prmInfo.Gaki = 0 Then
            intGaki = G_Gaki
        Else
            intGaki = prmInfo.Gaki
            ' Term checks run only when the item names its own term, only in 通知表 runs and only for
            ' value fields. A term-9 item appears only in the final term (3 or 2); any other term
            ' is hidden after G_Gaki.
            If G_ExecuteType = EnumExecuteType.通知表 Then
                If prmInfo.Field <> "観点" AndAlso prmInfo.Field <> "項目" Then
                    If intGaki <> 9 Then

                        If intGaki > G_Gaki Then
                            Return String.Empty
                        End If
                    Else '総合評価の場合
                        If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                            If G_Gaki <> 3 Then
                                Return String.Empty
                            End If
                        Else
                            If G_Gaki <> 2 Then
                                Return String.Empty
                            End If
                        End If
                    End If
                End If

            End If
        End If

        Dim tsuti_Comp As ComTeacher.TC_SEIKATSU_YOSU_SAVE
        ' Labels come from the G_Gakunen settings row at RenNo, using term 1 for year-long pages
        ' and for term 9.
        If G_Page(intNen).SEIKATSU.Report = EnumReport.Nenkan OrElse intGaki = 9 Then
            tsuti_Comp = L_SEIKATSU_YOSU.FindData(G_Gakunen, 1, prmInfo.RenNo)
        Else
            tsuti_Comp = L_SEIKATSU_YOSU.FindData(G_Gakunen, intGaki, prmInfo.RenNo)
        End If

        Dim Entity_Tok As ComClass.JD_AYUMI_SEIKATSU
        ' 書式設定 runs read the sample row for child "1" made by SetDefaultAyumiSeikatsu, passing -1
        ' for the term.
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            Entity_Tok = Me.P_JD_AYUMI_SEIKATSU.FindData("1", -1, prmInfo.RenNo)
        Else
            Entity_Tok = Me.P_JD_AYUMI_SEIKATSU.FindData(Me.P_JD_BASE.JidoId, intGaki, prmInfo.RenNo)
        End If
        Select Case prmInfo.Field
            Case "観点"
                strText = tsuti_Comp.Komoku
            Case "項目"
                strText = tsuti_Comp.Yosu
            Case "評価"
                ' Grades map onto three symbols: A takes HyokaKigo(3), B takes HyokaKigo(2) and C
                ' takes HyokaKigo(1). Any other grade leaves the text empty, so the blank style
                ' applies below.
                Select Case Entity_Tok.Hyoka
                    Case "A"
                        strText = G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.DetailGakki(intGaki).HyokaKigo(3)
                    Case "B"
                        strText = G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.DetailGakki(intGaki).HyokaKigo(2)
                    Case "C"
                        strText = G_Page(G_Gakunen).SEIKATSU.SeikatsuYosu.DetailGakki(intGaki).HyokaKigo(1)
                End Select
            Case "評価A"
                If Entity_Tok.Hyoka = "A" Then
                    strText = "○"
                End If
            Case "評価B"
                If Entity_Tok.Hyoka = "B" Then
                    strText = "○"
                End If
            Case "評価C"
                If Entity_Tok.Hyoka = "C" Then
                    strText = "○"
                End If
            Case "評価AB"
                If Entity_Tok.Hyoka = "A" OrElse Entity_Tok.Hyoka = "B" Then
                    strText = "○"
                End If
            Case "評価BC"
                If Entity_Tok.Hyoka = "B" OrElse Entity_Tok.Hyoka = "C" Then
                    strText = "○"
                End If
        End Select
        ' The blanking sequence matches the 学習のようす table but uses the B_学校生活のようす flag.
        If prmInfo.Field = "評価A" OrElse _
           prmInfo.Field = "評価B" OrElse _
           prmInfo.Field = "評価C" OrElse _
           prmInfo.Field = "評価AB" OrElse _
           prmInfo.Field = "評価BC" OrElse _
           prmInfo.Field = "評価" Then
            If G_ExecuteType = EnumExecuteType.通知表 AndAlso ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_学校生活のようす) = True Then
                strText = String.Empty
            Else
                If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                    strText = String.Empty

                Else
                    If prmInfo.Field = "評価" Then
                        If String.IsNullOrEmpty(strText) = True Then

                            Select Case CType(G_Page(intNen).SEIKATSU.SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaKigo, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                ' The 空 style needs no assignment: 評価 reaches this point only with
                                ' empty text, and a mark column whose grade is empty produced no
                                ' "○".
                                Case EnumBlankType.空
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If
                    Else
                        If String.IsNullOrEmpty(Entity_Tok.Hyoka) = True Then

                            Select Case CType(G_Page(intNen).SEIKATSU.SeikatsuYosu.HeaderKihon.BlankHyoki_HyokaText, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                Case EnumBlankType.空
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If

                    End If

                End If
            End If
        End If
        Return strText

    End Function
    ''' <summary>
    ''' Returns one text of the 総合的な学習の時間 section. Fields are matched either by a fixed name or by
    ''' the Field configured in Detail(0) to Detail(2). Select Case stops at the first match, so a
    ''' configured name equal to an earlier fixed name resolves to that earlier column.
    ''' </summary>
    Private Function GetSogoGakusyu(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty

        '総合学習
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            Dim intMojiSu As Integer = 0
            Select Case prmInfo.Field
                ' An unmatched field leaves the length at 0, so SetSampleString returns an empty
                ' string.
                Case "学習活動", G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(0).Field
                    intMojiSu = G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(0).MojiSu
                Case "観点", G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(1).Field
                    intMojiSu = G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(1).MojiSu
                Case "評価", G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(2).Field
                    intMojiSu = G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(2).MojiSu
            End Select
            strText = SetSampleString(intMojiSu)
            If ブランク印刷実行 = True Then
                strText = String.Empty
            End If
        Else
            Dim intGaki As Integer = prmInfo.Gaki
            If intGaki = 0 Then
                intGaki = G_Gaki
            End If

            ' Unlike some helpers, the future-term and B_総合的な学習の時間 checks here apply in every
            ' non-書式設定 run, not only in 通知表 runs.
            If intGaki > G_Gaki Then
                Return String.Empty
            End If
            If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_総合的な学習の時間) = True Then
                Return String.Empty
            End If
            Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)
            Dim Field As String = prmInfo.Field
            Select Case Field
                Case "学習活動", G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(0).Field
                    strText = Entity_Ayumi.Sougou
                Case "観点", G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(1).Field
                    strText = Entity_Ayumi.SKanten
                Case "評価", G_Page(intNen).SEIKATSU.SogoGakusyu.Detail(2).Field
                    strText = Entity_Ayumi.SHyouka
            End Select
        End If
        Return strText

    End Function
    ''' <summary>
    ''' Builds one cell of the special-activities section from the child's info row for the term: an
    ''' activity name, its mark, or the activity comment.
    ''' </summary>
    Private Function GetTokkatsu(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo, ByVal prmCell As Entity.CellInfo) As String
        Dim strText As String = String.Empty
        prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.None

        Dim intGaki As Integer = prmInfo.Gaki
        If intGaki = 0 Then
            intGaki = G_Gaki
        End If
        If G_ExecuteType = EnumExecuteType.通知表 Then
            If intGaki > G_Gaki Then
                Return String.Empty
            End If
        End If

        ' The row is read even in 書式設定 runs, so those runs show the current child's stored
        ' activities unless ブランク印刷実行 is set.
        Dim Entity_Info As ComClass.JD_INFO = Me.P_JD_INFO.FindData(intGaki, Me.P_JD_BASE.JidoId)
        Select Case prmInfo.Field
            Case "学級活動"
                strText = Entity_Info.Gkatsu
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                Else
                    ' An empty activity name outside 書式設定 takes the blank style of the detail
                    ' whose name matches the field. Without such a detail the cell stays empty.
                    If String.IsNullOrEmpty(Entity_Info.Gkatsu) = True Then

                        Dim EntityDetail As TsutiTokkatsuDetail = G_Page(intNen).SEIKATSU.Tokkatsu.FindDetail(prmInfo.Field)
                        If EntityDetail Is Nothing = False Then
                            Select Case CType(EntityDetail.BlankHyoki, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                Case EnumBlankType.空
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If
                    End If
                End If
            Case "学級活動評価"
                ' The mark fields are blanked only in 書式設定 runs; they have no blank style and
                ' ignore the section flags.
                strText = Entity_Info.GkatsuM
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                End If
            Case "児童会活動"
                strText = Entity_Info.Jkatsu
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                Else
                    If String.IsNullOrEmpty(Entity_Info.Jkatsu) = True Then

                        Dim EntityDetail As TsutiTokkatsuDetail = G_Page(intNen).SEIKATSU.Tokkatsu.FindDetail(prmInfo.Field)
                        If EntityDetail Is Nothing = False Then
                            Select Case CType(EntityDetail.BlankHyoki, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                Case EnumBlankType.空
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If
                    End If
                End If
            Case "児童会活動評価"
                strText = Entity_Info.JkatsuM
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                End If
            Case "クラブ活動"
                strText = Entity_Info.Ckatsu
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                Else
                    If String.IsNullOrEmpty(Entity_Info.Ckatsu) = True Then

                        Dim EntityDetail As TsutiTokkatsuDetail = G_Page(intNen).SEIKATSU.Tokkatsu.FindDetail(prmInfo.Field)
                        If EntityDetail Is Nothing = False Then
                            Select Case CType(EntityDetail.BlankHyoki, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                Case EnumBlankType.空
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If
                    End If
                End If
            Case "クラブ活動評価"
                strText = Entity_Info.CkatsuM
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                End If
            Case "学校行事"
                strText = Entity_Info.Gyoji
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                Else
                    If String.IsNullOrEmpty(Entity_Info.Gyoji) = True Then

                        Dim EntityDetail As TsutiTokkatsuDetail = G_Page(intNen).SEIKATSU.Tokkatsu.FindDetail(prmInfo.Field)
                        If EntityDetail Is Nothing = False Then
                            Select Case CType(EntityDetail.BlankHyoki, EnumBlankType)
                                Case EnumBlankType.ならんだ横棒
                                    strText = "－"
                                Case EnumBlankType.空
                                Case EnumBlankType.横棒
                                    prmCell.KeisenType.LeftBottomToRightTop = EnumLineWeight.HairLine
                            End Select
                        End If
                    End If
                End If
            Case "学校行事評価"
                strText = Entity_Info.GyojiM
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                End If
            ' 活動のようす uses sample characters sized by Detail4.MojiSu in 書式設定 runs. In every other
            ' run the B_活動のようす flag is checked before TSyoken is read.
            Case "活動のようす"
                If G_ExecuteType = EnumExecuteType.書式設定 Then
                    strText = SetSampleString(G_Page(intNen).SEIKATSU.Tokkatsu.Detail4.MojiSu)
                    If ブランク印刷実行 = True Then
                        strText = String.Empty
                    End If
                Else
                    If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_活動のようす) = True Then
                        Return String.Empty
                    End If
                    strText = Entity_Info.TSyoken
                End If
        End Select
        Return strText
    End Function
    ''' <summary>
    ''' Returns the overall comment from the child's row for the term; the future-term and B_総合所見
    ''' checks apply in every non-書式設定 run.
    ''' </summary>
    Private Function GetSogoSyoken(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        '総合所見
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            strText = SetSampleString(G_Page(intNen).SEIKATSU.SogoSyoken.MojiSu)
            If ブランク印刷実行 = True Then
                strText = String.Empty
            End If
        Else
            Dim intGaki As Integer = prmInfo.Gaki
            If intGaki = 0 Then
                intGaki = G_Gaki
            End If

            If intGaki > G_Gaki Then
                Return String.Empty
            End If
            If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_総合所見) = True Then
                Return String.Empty
            End If
            Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)
            strText = Entity_Ayumi.Syoken
        End If
        Return strText

    End Function
    ''' <summary>
    ''' Returns the 道徳 comment by the same pattern, with the B_道徳 flag.
    ''' </summary>
    Private Function GetDotoku(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            strText = SetSampleString(G_Page(intNen).SEIKATSU.Dotoku.MojiSu)
            If ブランク印刷実行 = True Then
                strText = String.Empty
            End If
        Else
            Dim intGaki As Integer = prmInfo.Gaki
            If intGaki = 0 Then
                intGaki = G_Gaki
            End If

            If intGaki > G_Gaki Then
                Return String.Empty
            End If
            If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_道徳) = True Then
                Return String.Empty
            End If
            Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)
            strText = Entity_Ayumi.DotokuSyoken
        End If
        Return strText

    End Function
    ''' <summary>
    ''' Formats the reading count either for one term or as a total. Field chooses the form:
    ''' "読書冊数(学期名)" adds a leading label, "読書冊数" gives the bare padded number, and any other field
    ''' adds " 冊".
    ''' </summary>
    Private Function GetDokusyo(ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        If prmInfo.SumType = TsutiValueInfo.EnumSumType.合計でない Then
            Dim intGaki As Integer = prmInfo.Gaki
            If intGaki = 0 Then
                intGaki = G_Gaki
            End If

            Dim strCalc As String = String.Empty

            ' A term up to G_Gaki shows its count, with -1 shown as "0"; a later term shows blanks
            ' of the same width. This check does not depend on the run type.
            If intGaki <= G_Gaki Then
                Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)
                If Entity_Ayumi.Dokusho <> -1 Then
                    strCalc = Entity_Ayumi.Dokusho.ToString
                Else
                    strCalc = "0"
                End If
            Else
                strCalc = String.Empty
            End If

            If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                strCalc = String.Empty
            End If


            ' Example: term 2 with 20 books gives GetGakiMei(2) followed by "  20 冊", since
            ' PadLeft(4) turns "20" into "  20".
            If prmInfo.Field = "読書冊数(学期名)" Then
                strText = GetGakiMei(intGaki) & strCalc.PadLeft(4, " ") & " 冊"
            ElseIf prmInfo.Field = "読書冊数" Then
                strText = strCalc.ToString.PadLeft(4, " "c)
            Else
                strText = strCalc.ToString.PadLeft(4, " "c) & " 冊"
            End If
        Else
            ' 該当学期まで sums terms 1 to G_Gaki, and any other total sums every term of the system. A
            ' count of -1 is skipped, so the sum starts from 0 and never falls below it.
            If prmInfo.SumType = TsutiValueInfo.EnumSumType.該当学期まで Then
                Dim intSumValue As Integer = 0

                For intKey = 1 To G_Gaki
                    Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intKey)

                    If Entity_Ayumi.Dokusho <> -1 Then
                        intSumValue = intSumValue + Entity_Ayumi.Dokusho
                    End If
                Next
                Dim strCalc As String = intSumValue.ToString
                If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                    strCalc = String.Empty
                End If

                If prmInfo.Field = "読書冊数(学期名)" Then
                    strText = "合　計" & strCalc.PadLeft(5, " ") & " 冊"
                ElseIf prmInfo.Field = "読書冊数" Then
                    strText = strCalc.PadLeft(5, " ")
                Else

                    strText = strCalc.PadLeft(5, " ") & " 冊"
                End If
            Else
                Dim intSumValue As Integer = 0
                ' The all-terms total ignores G_Gaki, so counts from later terms are included when
                ' present.
                If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                    For intKey = 1 To 3
                        Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intKey)

                        If Entity_Ayumi.Dokusho <> -1 Then
                            intSumValue = intSumValue + Entity_Ayumi.Dokusho
                        End If
                    Next
                Else
                    For intKey = 1 To 2
                        Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intKey)

                        If Entity_Ayumi.Dokusho <> -1 Then
                            intSumValue = intSumValue + Entity_Ayumi.Dokusho
                        End If
                    Next
                End If
                Dim strCalc As String = intSumValue.ToString
                If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
                    strCalc = String.Empty
                End If

                If prmInfo.Field = "読書冊数(学期名)" Then
                    strText = "合　計" & strCalc.PadLeft(5, " ") & " 冊"
                ElseIf prmInfo.Field = "読書冊数" Then
                    strText = strCalc.PadLeft(5, " ")
                Else

                    strText = strCalc.PadLeft(5, " ") & " 冊"
                End If
            End If
        End If
        Return strText
    End Function
    ''' <summary>
    ''' Returns the 交流級 comment by the same pattern as GetSogoSyoken, with the B_交流級所見 flag.
    ''' </summary>
    Private Function GetKoryuSyoken(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            strText = SetSampleString(G_Page(intNen).SEIKATSU.KoryuSyoken.MojiSu)
            If ブランク印刷実行 = True Then
                strText = String.Empty
            End If
        Else
            Dim intGaki As Integer = prmInfo.Gaki
            If intGaki = 0 Then
                intGaki = G_Gaki
            End If

            If intGaki > G_Gaki Then
                Return String.Empty
            End If
            If ブランク印刷実行 = True AndAlso ブランク印刷フラグ(B_交流級所見) = True Then
                Return String.Empty
            End If
            Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)
            strText = Entity_Ayumi.KoryuSyoken
        End If
        Return strText

    End Function
    ''' <summary>
    ''' Maps each field name to one stored average of the grade page. There are 18 location, measure
    ''' and sex combinations, each in a plain form and a form with a unit in parentheses. An unknown
    ''' field returns an empty string.
    ''' </summary>
    Private Function GetHeikinTaii(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String

        Dim Entity As TsutiHeikinTaiiValue = G_Page(intNen).SYURYOSYO.HeikinTaiiValue
        Dim strText As String = String.Empty
        Select Case prmInfo.Field
            Case "本校_身長_男"
                ' Plain forms pass an empty unit to GetValue, and the parenthesised forms pass ㎝
                ' or ㎏; no blank-print rule applies to these cells.
                strText = Entity.GetValue(Entity.HonSinBoy, String.Empty)
            Case "本校_身長_女"
                strText = Entity.GetValue(Entity.HonSinGir, String.Empty)
            Case "本校_体重_男"
                strText = Entity.GetValue(Entity.HonTaiBoy, String.Empty)
            Case "本校_体重_女"
                strText = Entity.GetValue(Entity.HonTaiGir, String.Empty)
            Case "本校_座高_男"
                strText = Entity.GetValue(Entity.HonZakBoy, String.Empty)
            Case "本校_座高_女"
                strText = Entity.GetValue(Entity.HonZakGir, String.Empty)

            Case "本校_身長_男(㎝)"
                strText = Entity.GetValue(Entity.HonSinBoy, "㎝")
            Case "本校_身長_女(㎝)"
                strText = Entity.GetValue(Entity.HonSinGir, "㎝")
            Case "本校_体重_男(㎏)"
                strText = Entity.GetValue(Entity.HonTaiBoy, "㎏")
            Case "本校_体重_女(㎏)"
                strText = Entity.GetValue(Entity.HonTaiGir, "㎏")
            Case "本校_座高_男(㎝)"
                strText = Entity.GetValue(Entity.HonZakBoy, "㎝")
            Case "本校_座高_女(㎝)"
                strText = Entity.GetValue(Entity.HonZakGir, "㎝")


            Case "都道府県_身長_男"
                strText = Entity.GetValue(Entity.OkiSinBoy, String.Empty)
            Case "都道府県_身長_女"
                strText = Entity.GetValue(Entity.OkiSinGir, String.Empty)
            Case "都道府県_体重_男"
                strText = Entity.GetValue(Entity.OkiTaiBoy, String.Empty)
            Case "都道府県_体重_女"
                strText = Entity.GetValue(Entity.OkiTaiGir, String.Empty)
            Case "都道府県_座高_男"
                strText = Entity.GetValue(Entity.OkiZakBoy, String.Empty)
            Case "都道府県_座高_女"
                strText = Entity.GetValue(Entity.OkiZakGir, String.Empty)

            Case "都道府県_身長_男(㎝)"
                strText = Entity.GetValue(Entity.OkiSinBoy, "㎝")
            Case "都道府県_身長_女(㎝)"
                strText = Entity.GetValue(Entity.OkiSinGir, "㎝")
            Case "都道府県_体重_男(㎏)"
                strText = Entity.GetValue(Entity.OkiTaiBoy, "㎏")
            Case "都道府県_体重_女(㎏)"
                strText = Entity.GetValue(Entity.OkiTaiGir, "㎏")
            Case "都道府県_座高_男(㎝)"
                strText = Entity.GetValue(Entity.OkiZakBoy, "㎝")
            Case "都道府県_座高_女(㎝)"
                strText = Entity.GetValue(Entity.OkiZakGir, "㎝")

            Case "全国_身長_男"
                strText = Entity.GetValue(Entity.ZenSinBoy, String.Empty)
            Case "全国_身長_女"
                strText = Entity.GetValue(Entity.ZenSinGir, String.Empty)
            Case "全国_体重_男"
                strText = Entity.GetValue(Entity.ZenTaiBoy, String.Empty)
            Case "全国_体重_女"
                strText = Entity.GetValue(Entity.ZenTaiGir, String.Empty)
            Case "全国_座高_男"
                strText = Entity.GetValue(Entity.ZenZakBoy, String.Empty)
            Case "全国_座高_女"
                strText = Entity.GetValue(Entity.ZenZakGir, String.Empty)

            Case "全国_身長_男(㎝)"
                strText = Entity.GetValue(Entity.ZenSinBoy, "㎝")
            Case "全国_身長_女(㎝)"
                strText = Entity.GetValue(Entity.ZenSinGir, "㎝")
            Case "全国_体重_男(㎏)"
                strText = Entity.GetValue(Entity.ZenTaiBoy, "㎏")
            Case "全国_体重_女(㎏)"
                strText = Entity.GetValue(Entity.ZenTaiGir, "㎏")
            Case "全国_座高_男(㎝)"
                strText = Entity.GetValue(Entity.ZenZakBoy, "㎝")
            Case "全国_座高_女(㎝)"
                strText = Entity.GetValue(Entity.ZenZakGir, "㎝")
        End Select


        Return strText
    End Function
    ''' <summary>
    ''' Formats one body-measurement value from the child's info row for the term. The separate
    ''' values are padded to fixed widths and the combined eyesight and hearing fields are built
    ''' from the detail setting whose Field matches the item.
    ''' </summary>
    Private Function GetShintaiSokutei(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        Dim intGaki As Integer = prmInfo.Gaki
        If intGaki = 0 Then
            intGaki = G_Gaki
        End If

        ' Term 4 always gives an empty string.
        If intGaki = 4 Then
            Return String.Empty
        End If
        Dim Entity_Syokuitu As TsutiShintaiSokuteiKomoku = Nothing
        ' Entity_Syokuitu stays Nothing when no detail has this Field; only the combined 視力 and 聴力
        ' cases read it.
        For Each item As TsutiShintaiSokuteiKomoku In G_Page(intNen).SYURYOSYO.ShintaiSokutei_Detail_Komoku
            If item.Field = prmInfo.Field Then
                Entity_Syokuitu = item
                Exit For
            End If
        Next


        Dim EntityJd As ComClass.JD_INFO = Me.P_JD_INFO.FindData(intGaki, Me.P_JD_BASE.JidoId)

        ' Values are copied into a new JD_INFO, so blanking a future term below changes only this
        ' copy and not the row returned by FindData.
        Dim EntitySyoku As ComClass.JD_INFO = New ComClass.JD_INFO
        EntitySyoku.Hight = EntityJd.Hight
        EntitySyoku.Weight = EntityJd.Weight
        EntitySyoku.Zako = EntityJd.Zako
        EntitySyoku.EyeL = EntityJd.EyeL
        EntitySyoku.EyeR = EntityJd.EyeR
        EntitySyoku.EyeB = EntityJd.EyeB
        EntitySyoku.EarL = EntityJd.EarL
        EntitySyoku.EarR = EntityJd.EarR
        EntitySyoku.EarB = EntityJd.EarB
        EntitySyoku.Sintuki = EntityJd.Sintuki
        EntitySyoku.Sinnen = EntityJd.Sinnen
        EntitySyoku.Sinhi = EntityJd.Sinhi
        EntitySyoku.SMemo = EntityJd.SMemo
        ' In 通知表 runs a term after G_Gaki becomes empty strings, and its date parts become -1, so
        ' every field below prints empty.
        If G_ExecuteType = EnumExecuteType.通知表 Then
            If intGaki > G_Gaki Then
                EntitySyoku.Hight = String.Empty
                EntitySyoku.Weight = String.Empty
                EntitySyoku.Zako = String.Empty
                EntitySyoku.EyeL = String.Empty
                EntitySyoku.EyeR = String.Empty
                EntitySyoku.EyeB = String.Empty
                EntitySyoku.EarL = String.Empty
                EntitySyoku.EarR = String.Empty
                EntitySyoku.EarB = String.Empty
                EntitySyoku.Sintuki = -1
                EntitySyoku.Sinnen = -1
                EntitySyoku.Sinhi = -1
                EntitySyoku.SMemo = String.Empty
            End If
        End If
        Select Case prmInfo.Field
            Case "身長"
                If String.IsNullOrEmpty(prmInfo.Unit) = False Then
                    ' Measurements are right-aligned in five characters, with the item's Unit or a
                    ' fixed unit added. Example: "98" with Unit "㎝" gives "   98 ㎝".
                    strText = EntitySyoku.Hight.PadLeft(5, " ") & " " & prmInfo.Unit
                Else
                    strText = EntitySyoku.Hight.PadLeft(5, " ")
                End If
            Case "身長(cm)"
                strText = EntitySyoku.Hight.PadLeft(5, " ") & " ㎝"
            Case "体重"
                If String.IsNullOrEmpty(prmInfo.Unit) = False Then
                    strText = EntitySyoku.Weight.PadLeft(5, " ") & " " & prmInfo.Unit
                Else
                    strText = EntitySyoku.Weight.PadLeft(5, " ")
                End If
            Case "体重(kg)"
                strText = EntitySyoku.Weight.PadLeft(5, " ") & " ㎏"
            Case "座高"
                If String.IsNullOrEmpty(prmInfo.Unit) = False Then
                    strText = EntitySyoku.Zako.PadLeft(5, " ") & " " & prmInfo.Unit
                Else
                    strText = EntitySyoku.Zako.PadLeft(5, " ")
                End If
            Case "座高(cm)"
                strText = EntitySyoku.Zako.PadLeft(5, " ") & " ㎝"
            Case "視力右"
                strText = EntitySyoku.EyeR
            Case "視力左"
                strText = EntitySyoku.EyeL
            Case "視力両"
                strText = EntitySyoku.EyeB
            Case "視力"
                ' Each part is padded with five spaces and cut by clsUtil.LeftB to 4, so the
                ' columns keep a fixed width even when a value is empty. The right eye goes after
                ' TanniL1, the left after TanniL2 and both after TanniL3.
                strText = " " & Entity_Syokuitu.TanniL1 & clsUtil.LeftB(EntitySyoku.EyeR & "     ", 4) & _
                " " & Entity_Syokuitu.TanniL2 & clsUtil.LeftB(EntitySyoku.EyeL & "     ", 4) & _
                 " " & Entity_Syokuitu.TanniL3 & clsUtil.LeftB(EntitySyoku.EyeB & "     ", 4)
            Case "視力(左・右)"
                strText = " " & Entity_Syokuitu.TanniL1 & clsUtil.LeftB(EntitySyoku.EyeR & "     ", 4) & _
                " " & Entity_Syokuitu.TanniL2 & clsUtil.LeftB(EntitySyoku.EyeL & "     ", 4)

            Case "視力(両目のみ)"
                strText = EntitySyoku.EyeB
            Case "聴力右"
                strText = EntitySyoku.EarR
            Case "聴力左"
                strText = EntitySyoku.EarL
            Case "聴力両"
                strText = EntitySyoku.EarB
            Case "聴力"
                strText = " " & Entity_Syokuitu.TanniL1 & clsUtil.LeftB(EntitySyoku.EarR & "     ", 4) & _
                " " & Entity_Syokuitu.TanniL2 & clsUtil.LeftB(EntitySyoku.EarL & "     ", 4) & _
                 " " & Entity_Syokuitu.TanniL3 & clsUtil.LeftB(EntitySyoku.EarB & "     ", 4)

            Case "聴力(左・右)"
                strText = " " & Entity_Syokuitu.TanniL1 & clsUtil.LeftB(EntitySyoku.EarR & "     ", 4) & _
                " " & Entity_Syokuitu.TanniL2 & clsUtil.LeftB(EntitySyoku.EarL & "     ", 4)

            Case "聴力(両耳のみ)"
                strText = EntitySyoku.EarB
            Case "身体測定日年"
                ' Date parts of -1 print nothing; month and day are padded to two characters, so 4
                ' prints as " 4".
                If EntitySyoku.Sinnen <> -1 Then
                    strText = EntitySyoku.Sinnen.ToString
                End If
            Case "身体測定日月"

                If EntitySyoku.Sintuki <> -1 Then
                    strText = EntitySyoku.Sintuki.ToString.PadLeft(2, " ")
                End If
            Case "身体測定日日"
                If EntitySyoku.Sinhi <> -1 Then
                    strText = EntitySyoku.Sinhi.ToString.PadLeft(2, " ")
                End If
            Case "身体情報メモ"
                strText = EntitySyoku.SMemo
        End Select
        ' In 書式設定 runs, ブランク印刷実行 empties every field of this section, the unit-only texts
        ' included.
        If G_ExecuteType = EnumExecuteType.書式設定 AndAlso ブランク印刷実行 = True Then
            strText = String.Empty
        End If
        Return strText
    End Function
    ''' <summary>
    ''' Returns the spare text numbered RenNo (1 to 20) from the child's row for the term; any other
    ''' number gives an empty string.
    ''' </summary>
    Private Function GetYobi(ByVal intNen As Integer, ByVal prmInfo As TsutiValueInfo) As String
        Dim strText As String = String.Empty
        Dim intGaki As Integer = prmInfo.Gaki
        If intGaki = 0 Then
            intGaki = G_Gaki
        End If
        If G_ExecuteType = EnumExecuteType.書式設定 Then
            ' 書式設定 runs size the sample from the spare-item settings of grade intNen, term intGaki
            ' and entry RenNo.
            strText = SetSampleString(G_Yobi(intNen).Gakki(intGaki).YobiDetail.Item(prmInfo.RenNo).MojiSu)
            If ブランク印刷実行 = True Then
                strText = String.Empty
            End If
        Else
            ' A term after G_Gaki is empty in every non-書式設定 run; this section checks no ブランク印刷フラグ
            ' entry.
            If intGaki > G_Gaki Then
                Return String.Empty
            End If
            Dim Entity_Ayumi As ComClass.JD_AYUMI_JIDO = Me.P_JD_AYUMI_JIDO.FindData(Me.P_JD_BASE.JidoId, intGaki)

            Select Case prmInfo.RenNo
                Case 1
                    strText = Entity_Ayumi.Yobi1
                Case 2
                    strText = Entity_Ayumi.Yobi2
                Case 3
                    strText = Entity_Ayumi.Yobi3
                Case 4
                    strText = Entity_Ayumi.Yobi4
                Case 5
                    strText = Entity_Ayumi.Yobi5
                Case 6
                    strText = Entity_Ayumi.Yobi6
                Case 7
                    strText = Entity_Ayumi.Yobi7
                Case 8
                    strText = Entity_Ayumi.Yobi8
                Case 9
                    strText = Entity_Ayumi.Yobi9
                Case 10
                    strText = Entity_Ayumi.Yobi10
                Case 11
                    strText = Entity_Ayumi.Yobi11
                Case 12
                    strText = Entity_Ayumi.Yobi12
                Case 13
                    strText = Entity_Ayumi.Yobi13
                Case 14
                    strText = Entity_Ayumi.Yobi14
                Case 15
                    strText = Entity_Ayumi.Yobi15
                Case 16
                    strText = Entity_Ayumi.Yobi16
                Case 17
                    strText = Entity_Ayumi.Yobi17
                Case 18
                    strText = Entity_Ayumi.Yobi18
                Case 19
                    strText = Entity_Ayumi.Yobi19
                Case 20
                    strText = Entity_Ayumi.Yobi20
            End Select

        End If

        Return strText
    End Function

#End Region

    ''' <summary>生年月日</summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetBirthday() As String
        ' Each date part of -1 becomes an empty string, so only the known parts print.
        Dim strNen As String = String.Empty
        Dim strTuki As String = String.Empty
        Dim strHi As String = String.Empty
        If Me.P_JD_BASE.Seinen <> -1 Then
            strNen = Me.P_JD_BASE.Seinen.ToString
        End If
        If Me.P_JD_BASE.Seituki <> -1 Then
            strTuki = Me.P_JD_BASE.Seituki.ToString
        End If
        If Me.P_JD_BASE.Seihi <> -1 Then
            strHi = Me.P_JD_BASE.Seihi.ToString
        End If
        ' Only 通知表 runs drop the whole line when all three parts are -1; other runs still print
        ' the frame with spaces.
        If G_ExecuteType = EnumExecuteType.通知表 Then
            If Me.P_JD_BASE.Seinen = -1 AndAlso _
            Me.P_JD_BASE.Seituki = -1 AndAlso _
            Me.P_JD_BASE.Seihi = -1 Then
                Return String.Empty
            End If
        End If
        ' Parts are right-aligned in fixed widths. Example: 2015, 4, 8 gives "2015 年  4 月  8 日生".
        Return strNen.PadLeft(4) & " 年 " & strTuki.PadLeft(2) & " 月 " & strHi.PadLeft(2) & " 日生"
    End Function

    ''' <summary>
    ''' Wraps GetGakiMei(G_Gaki) in the Kakko1 and Kakko2 strings of the page chosen by PageNo (2, 3
    ''' or 4). Any other page number gives an empty string.
    ''' </summary>
    Private Function GetGakiName(ByVal prmInfo As TsutiValueInfo) As String

        Dim strMei As String = String.Empty
        Select Case prmInfo.PageNo
            Case 2
                strMei = G_Page(G_Gakunen).GAKUSYU.GakkimeiInfo.Kakko1 & GetGakiMei(G_Gaki) & G_Page(G_Gakunen).GAKUSYU.GakkimeiInfo.Kakko2
            Case 3
                strMei = G_Page(G_Gakunen).SEIKATSU.GakkimeiInfo.Kakko1 & GetGakiMei(G_Gaki) & G_Page(G_Gakunen).SEIKATSU.GakkimeiInfo.Kakko2
            Case 4
                strMei = G_Page(G_Gakunen).SYURYOSYO.GakkimeiInfo.Kakko1 & GetGakiMei(G_Gaki) & G_Page(G_Gakunen).SYURYOSYO.GakkimeiInfo.Kakko2
        End Select
        Return strMei
    End Function

#Region "サンプル文字を取得する"
    ''' <summary>
    ''' 100 characters in ten groups: nine ○ followed by a full-width digit. A sample shows its
    ''' length at a glance, since each digit marks another ten characters.
    ''' </summary>
    Private Const C_Moji As String = _
            "○○○○○○○○○１○○○○○○○○○２○○○○○○○○○３○○○○○○○○○４○○○○○○○○○５○○○○○○○○○６○○○○○○○○○７○○○○○○○○○８○○○○○○○○○９○○○○○○○○○０"
    ''' <summary>
    ''' C_Moji1000 and C_Moji500 are 10 and 5 copies of C_Moji, letting SetSampleString add large
    ''' lengths in few steps.
    ''' </summary>
    Private Const C_Moji1000 As String = C_Moji & C_Moji & C_Moji & C_Moji & C_Moji & C_Moji & C_Moji & C_Moji & C_Moji & C_Moji
    Private Const C_Moji500 As String = C_Moji & C_Moji & C_Moji & C_Moji & C_Moji


    ''' <summary>
    ''' 文字表示の場合文字数の分、ダミー文字を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetSampleString(ByVal intMojiSu As Integer) As String
        ' Returns exactly intMojiSu sample characters. A length of 0 or below gives an empty
        ' string.
        Dim strValue As String = String.Empty
        ' Whole blocks of 1000, 500 or 100 are added while at least 100 characters remain.
        ' Example: 1250 takes 1000, then 100 twice, leaving 50.
        While intMojiSu >= 100
            If intMojiSu >= 1000 Then
                strValue = strValue & C_Moji1000
                intMojiSu = intMojiSu - 1000
            Else
                If intMojiSu >= 500 Then
                    strValue = strValue & C_Moji500
                    intMojiSu = intMojiSu - 500
                Else
                    strValue = strValue & C_Moji
                    intMojiSu = intMojiSu - 100
                End If
            End If

        End While
        ' The remainder, now below 100, is cut from the start of C_Moji, so the final digit shows
        ' how far the last block reached.
        If intMojiSu > 0 Then
            strValue = strValue & C_Moji.Substring(0, intMojiSu)
        End If
        Return strValue
    End Function
#End Region


End Class
