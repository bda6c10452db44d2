' Holds per-year report settings as a list of seven TsutiPage objects; the methods work on indexes
' 1 to 6, and each index carries four sections: HYOSHI, GAKUSYU, SEIKATSU and SYURYOSYO.
' ModifyDefaultData adjusts those sections either for a fresh default template or for data saved
' under an earlier year. It also edits the shared layout rectangles in G_Rectangle and reads and
' writes the global G_Page, G_System, G_Nendo, G_DefaultRc, G_Base, G_Works and G_HeikinTaii
' state. ConvertSyuryoSyo, ConvertZennenData and ConvertHyoshiNendo are steps that
' ModifyDefaultData calls. Page and the two-argument indexer map a section number to its object,
' and WriteXML serialises years 1 to 6.
Imports ComShare.GL.clsGlobal

''' <summary>
''' Inherits List so that Me(n) returns the TsutiPage at list index n.
''' </summary>
Public Class TsutiPages
    Inherits List(Of TsutiPage)

    ''' <summary>
    ''' Fills indexes 0 through 6 and passes each index to its TsutiPage, so that Me(n) is the page
    ''' built with n. Later loops read indexes 1 to 6, so all seven entries must be present before
    ''' any other method runs.
    ''' </summary>
    Public Sub New()
        For i As Integer = 0 To 6
            Add(New TsutiPage(i))
        Next
    End Sub

    ''' <summary>
    ''' With intNen = -1, runs the full set of adjustments for years 1 to 6. Any other value runs a
    ''' smaller set for that one year. blnDefault = True applies template defaults such as titles,
    ''' Reiwa year strings and paper-dependent sizes. blnDefault = False applies conversions gated
    ''' on G_System.SYSTEM.Nendo.
    ''' </summary>
    Public Sub ModifyDefaultData(ByVal blnDefault As Boolean, Optional ByVal intNen As Integer = -1)
        ' Scratch variables reused for every rectangle lookup below; each lookup searches all four
        ' sections of G_Rectangle for one name.
        Dim YearDtlInctl As TsutiRectangle
        Dim YearDtlInctl1 As TsutiRectangle
        Dim YearDtlInctl2 As TsutiRectangle
        Dim YearDtlInctl3 As TsutiRectangle
        Dim YearDtlInctl4 As TsutiRectangle

        If intNen = -1 Then
            For intPage As Integer = 1 To 6
                If blnDefault Then
                    ' Prefixes the year as a full-width digit, e.g. intPage 3 gives "３年：" followed
                    ' by the existing title.
                    Me(intPage).SYURYOSYO.HeikinTaii.Title = StrConv(intPage.ToString, VbStrConv.Wide) & "年：" & Me(intPage).SYURYOSYO.HeikinTaii.Title
                    ConvertSyuryoSyo(intPage)
                    Me(intPage).SYURYOSYO.HeikinTaiiValue.KomokuZakUmu = False 'To change default data.

                    Me(intPage).HYOSHI.Ayumi.FontName = "ＭＳ 明朝"
                    Me(intPage).HYOSHI.Ayumi.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)
                    Me(intPage).HYOSHI.GakunenKumi.KeisenType.Bottom = EnumLineWeight.Normal
                    If Me(intPage).HYOSHI.Pattern = EnumPattern.C Then
                        Me(intPage).HYOSHI.Nendo.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)
                        Me(intPage).HYOSHI.Gako.KeisenType = New TsutiKeisenType(EnumLineWeight.Normal)
                    End If

                    'To change data of code cpmtroll.
                    For Each dtl In G_GAKUSYU_YOSU.FindListEx(intPage, -1)
                        ' Each detail that FindListEx returns for this year takes the font size of
                        ' the year's GAKUSYU detail header in G_Page.
                        dtl.FontSize = G_Page(intPage).GAKUSYU.GakusyuYosu.DetailKihon.KomokuFontSize
                    Next

                    'To redice the height of label mikata in kyouyou_syureisyou
                    If G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then
                        ' Only A3_1 paper combined with pattern A or C gets the 10-point Mikata
                        ' font; other combinations keep their size.
                        If G_Page(intPage).SYURYOSYO.Pattern = EnumPattern.A OrElse G_Page(intPage).SYURYOSYO.Pattern = EnumPattern.C Then
                            G_Page(intPage).SYURYOSYO.Mikata.FontSize = 10.0!
                        End If
                    End If

                    'To change "長期欠席" display of interval data.
                    Me(intPage).HYOSHI.Syukketsu.SetHani()
                    ' SetHani runs only on the default path and comes before the InitializeHani
                    ' calls further down, which run whether or not blnDefault is set.
                    Me(intPage).SEIKATSU.Syukketsu.SetHani()
                    Me(intPage).SYURYOSYO.Syukketsu.SetHani()
                    'To remove line feed char at the last line of つかんで・考えて文。
                    Me(intPage).SEIKATSU.Gaikokugo.RemoveLastLineFeed()
                    Me(intPage).GAKUSYU.Gaikokugo.RemoveLastLineFeed()

                    'To resize all kihon inde of all table.
                    If G_System.SYSTEM.PaperType <> EnumPaperType.A4_4 Then
                        ' A4_4 leaves HdrWidth_Naiyo unchanged, A4_3 sets it to 112 - 68 = 44, and
                        ' every other paper type sets it to 112.
                        If G_System.SYSTEM.PaperType = EnumPaperType.A4_3 Then
                            Me(intPage).GAKUSYU.TokuGakuYosu.HeaderKihon.HdrWidth_Naiyo = 112 - 68
                        Else
                            Me(intPage).GAKUSYU.TokuGakuYosu.HeaderKihon.HdrWidth_Naiyo = 112
                        End If
                    End If

                    ''To push back 認印 label, DMDtmTNinninLabel
                    ''To set possition of labela different of each sheet.
                    Dim rect As TsutiRectangle
                    Dim rect1 As TsutiRectangle
                    Dim rect2 As TsutiRectangle
                    ' The three named rectangles must exist in G_Rectangle, because the results
                    ' are used without a Nothing check. Both 家庭からの連絡 rectangles take the size of
                    ' 生活_総合所見.
                    rect = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_総合所見")
                    rect1 = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_家庭からの連絡")
                    rect2 = G_Rectangle(intPage).SYURYOSYO.CONTROL.Find("修了証_家庭からの連絡")
                    rect1.Size = rect.Size 'To change mikata rect widtth of seikatsu kateirenraku is same width as 総合所見
                    rect2.Size = rect.Size 'To change mikata rect widtth of seikatsu kateirenraku is same width as 総合所見

                    ' On A4_4 the 認印 rectangle keeps its Y and moves to the X of 総合所見. On A3_1 it
                    ' also moves to the fixed Y of 390 + 38 = 428. Other paper types leave it
                    ' where it is.
                    rect = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_認印")
                    rect1 = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_総合所見")
                    If G_System.SYSTEM.PaperType = EnumPaperType.A4_4 Then
                        rect.Location = New Point(rect1.Location.X, rect.Location.Y)
                    ElseIf G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then
                        rect.Location = New Point(rect1.Location.X, 390 + 38)
                    End If

                    ' 生活_認印
                    'To set to mitomein for the seikatsu report
                    G_Page(intPage).SEIKATSU.Mitomein.Report = EnumReport.Gakki
                    G_Page(intPage).SEIKATSU.Mitomein.GakkiHyoji = False

                    ''Set gakusyu
                    G_Page(intPage).GAKUSYU.Gaikokugo.Detail1.Title = "知識・技能"
                    G_Page(intPage).GAKUSYU.Gaikokugo.Detail2.Title = "思考・判断・表現"
                    G_Page(intPage).GAKUSYU.Gaikokugo.Detail3.Title = "主体的に学習に取り組む態度"

                    ''Set Seikatsu
                    G_Page(intPage).SEIKATSU.Gaikokugo.Detail1.Title = "知識・技能"
                    G_Page(intPage).SEIKATSU.Gaikokugo.Detail2.Title = "思考・判断・表現"
                    G_Page(intPage).SEIKATSU.Gaikokugo.Detail3.Title = "主体的に学習に取り組む態度"

                End If

                ' From here on the steps run for both default and non-default calls. For a
                ' three-term system, a GakkiDrawType still at 未定義 becomes 当該学期まで when GakkiNowFlg
                ' is set and 全学期 otherwise. Other Gakisei values leave 未定義 untouched.
                Me(intPage).HYOSHI.Syukketsu.InitializeHani()
                Me(intPage).SEIKATSU.Syukketsu.InitializeHani()
                Me(intPage).SYURYOSYO.Syukketsu.InitializeHani()
                If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 AndAlso Me(intPage).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.未定義 Then
                    If Me(intPage).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiNowFlg = True Then
                        Me(intPage).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
                    Else
                        Me(intPage).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.全学期
                    End If
                End If

                If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 AndAlso Me(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.未定義 Then
                    If Me(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiNowFlg = True Then
                        Me(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
                    Else
                        Me(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.全学期
                    End If
                End If

                ' 生活_道徳 is added to SEIKATSU only when no section holds it yet, so repeated calls
                ' never add a second copy. The new rectangle is type 3 at (4, 484) with size 369 ×
                ' 61.
                YearDtlInctl1 = G_Rectangle(intPage).HYOSHI.CONTROL.Find("生活_道徳")
                YearDtlInctl2 = G_Rectangle(intPage).GAKUSYU.CONTROL.Find("生活_道徳")
                YearDtlInctl3 = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_道徳")
                YearDtlInctl4 = G_Rectangle(intPage).SYURYOSYO.CONTROL.Find("生活_道徳")
                If YearDtlInctl1 Is Nothing AndAlso YearDtlInctl2 Is Nothing AndAlso YearDtlInctl3 Is Nothing AndAlso YearDtlInctl4 Is Nothing Then
                    'Make new detail incontorol
                    YearDtlInctl = New TsutiRectangle(3)
                    YearDtlInctl.Name = "生活_道徳"
                    YearDtlInctl.Location = New Point(4, 484)
                    YearDtlInctl.Size = New Size(369, 61)
                    'Add to SeikatsuCnt
                    G_Rectangle(intPage).SEIKATSU.CONTROL.Add(YearDtlInctl)
                End If

                ' Runs only when ColumnWidth is -1 and GakkiNowFlg is set. The width is divided by
                ' the term count Gaki (plus 1 when SumHyoji adds a total column), then multiplied
                ' by 4 for three-term systems or 3 otherwise. Example: width 120, Gaki 3, SumHyoji
                ' set gives 120 / 4 × 4 = 160. 生活_読書冊数 must exist, and the divisor must be
                ' nonzero.
                YearDtlInctl = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_読書冊数")
                If Me(intPage).SEIKATSU.DokusyoSatsusu.ColumnWidth = -1 Then
                    If Me(intPage).SEIKATSU.DokusyoSatsusu.GakkiNowFlg = True Then
                        Dim intSeikatsuRS As Integer = G_System.SYSTEM.Gaki
                        If Me(intPage).SEIKATSU.DokusyoSatsusu.SumHyoji = True Then
                            intSeikatsuRS += 1
                        End If

                        If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                            YearDtlInctl.Size = New Size(CInt(YearDtlInctl.Size.Width / intSeikatsuRS * 4), YearDtlInctl.Size.Height)
                        Else
                            YearDtlInctl.Size = New Size(CInt(YearDtlInctl.Size.Width / intSeikatsuRS * 3), YearDtlInctl.Size.Height)
                        End If
                    End If
                End If

                ' Runs for default calls and for data whose saved Nendo is before the current
                ' G_Nendo. intSetNendo is 2018 on the default path, so the ≤ 2018 blocks run and
                ' the ≤ 2016 block, which also requires Not blnDefault, does not.
                If (G_System.SYSTEM.Nendo <= G_Nendo - 1) OrElse blnDefault Then
                    Dim intSetNendo As Integer = 2018
                    If Not blnDefault Then intSetNendo = G_System.SYSTEM.Nendo

                    If blnDefault Then
                        ' intReiwa is G_Nendo - 2018. Example: G_Nendo 2021 gives 3, so Nendo
                        ' reads "令和３年度", SyuryoYMD reads "令和 4 年 3 月 31 日" (narrow digits, year +
                        ' 1), and the title names 令和２年度 (year - 1).
                        Dim intReiwa As Integer = G_Nendo - 2020 + 2
                        Me(intPage).HYOSHI.Nendo.Text = "令和" & StrConv(intReiwa.ToString, VbStrConv.Wide) & "年度"

                        Me(intPage).SYURYOSYO.SyuBunsyo.SyuryoYMD = "令和 " & CStr(intReiwa + 1) & " 年 3 月 31 日"
                        Me(intPage).SYURYOSYO.HeikinTaii.Title = "【令和" & StrConv((intReiwa - 1).ToString, VbStrConv.Wide) & "年度　小学校児童の平均体位】"

                    End If

                    ' Unlike the fallback above, which fills only 未定義, this sets 当該学期まで whenever
                    ' GakkiNowFlg is on, replacing whatever draw type was stored.
                    If Not blnDefault Then
                        If G_Page(intPage).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiNowFlg = True Then
                            G_Page(intPage).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
                        End If
                        If G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiNowFlg = True Then
                            G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
                        End If
                    End If

                    ''To set by default
                    ''Set taishitudelimiter
                    If intSetNendo <= 2018 Then
                        ' The Tokkatsu term label follows the expansion direction: Yoko gives Yoko
                        ' and anything else gives Tate. Term labels are shown only for the annual
                        ' (Nenkan) report.
                        If G_Page(intPage).SEIKATSU.Tokkatsu.TenkaiHoko = EnumTateYoko.Yoko Then
                            G_Page(intPage).SEIKATSU.Tokkatsu.GakkiLabel = EnumTateYoko.Yoko
                        Else
                            G_Page(intPage).SEIKATSU.Tokkatsu.GakkiLabel = EnumTateYoko.Tate
                        End If

                        If G_Page(intPage).SEIKATSU.Report = EnumReport.Nenkan Then
                            G_Page(intPage).SEIKATSU.Tokkatsu.GakkiHyoji = True
                        Else
                            G_Page(intPage).SEIKATSU.Tokkatsu.GakkiHyoji = False
                        End If

                    End If

                    ''To change jidoname to jidofurigana 
                    If intSetNendo <= 2018 Then
                        ' The furigana rectangles are copied from their 児童名 counterparts first.
                        ' The properties are copied next, and the title is set afterwards so the
                        ' copied Jido title does not overwrite it. The column width is copied
                        ' last.
                        G_Rectangle(intPage).Copy("表紙_児童情報_児童名", "表紙_児童情報_児童ふりがな")
                        G_Rectangle(intPage).Copy("表紙_児童名タイトル", "表紙_児童ふりがなタイトル")
                        G_Rectangle(intPage).Copy("表紙_児童名", "表紙_児童ふりがな")
                        G_Page(intPage).HYOSHI.JidoFurigana.CopyProperty(G_Page(intPage).HYOSHI.Jido)
                        G_Page(intPage).HYOSHI.JidoFurigana.Title = "児童ふりがな"
                        G_Page(intPage).HYOSHI.JidoFuriganaColumnWidth = G_Page(intPage).HYOSHI.JidoColumnWidth
                    End If

                    'end to change jidoname to jidofurigana.

                    If Not blnDefault AndAlso intSetNendo <= 2016 Then
                        'To add 学習のようす所見評価
                        YearDtlInctl1 = G_Rectangle(intPage).HYOSHI.CONTROL.Find("学習_学習のようす所見評価")
                        ' The block below runs only for non-default data saved in 2016 or earlier.
                        ' The two 学習のようす所見評価 rectangles are created only when that name exists in
                        ' none of the four sections.
                        YearDtlInctl2 = G_Rectangle(intPage).GAKUSYU.CONTROL.Find("学習_学習のようす所見評価")
                        YearDtlInctl3 = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("学習_学習のようす所見評価")
                        YearDtlInctl4 = G_Rectangle(intPage).SYURYOSYO.CONTROL.Find("学習_学習のようす所見評価")
                        If YearDtlInctl1 Is Nothing AndAlso YearDtlInctl2 Is Nothing AndAlso YearDtlInctl3 Is Nothing AndAlso YearDtlInctl4 Is Nothing Then
                            ' Both new rectangles are type 2. The title rectangle copies its
                            ' position and size from G_DefaultRc. The body rectangle gets the
                            ' fixed (4, 52) and 369 × 493. TokuGakuYosu and its edit flag are then
                            ' copied from G_Base.
                            YearDtlInctl = New TsutiRectangle(2)
                            YearDtlInctl2 = G_DefaultRc(intPage).GAKUSYU.CONTROL.Find("学習_学習のようす所見評価タイトル")
                            YearDtlInctl.Name = "学習_学習のようす所見評価タイトル"
                            YearDtlInctl.Location = YearDtlInctl2.Location
                            YearDtlInctl.Size = YearDtlInctl2.Size
                            G_Rectangle(intPage).GAKUSYU.CONTROL.Add(YearDtlInctl)

                            YearDtlInctl = New TsutiRectangle(2)
                            YearDtlInctl2 = G_DefaultRc(intPage).GAKUSYU.CONTROL.Find("学習_学習のようす所見評価")
                            YearDtlInctl.Name = "学習_学習のようす所見評価"
                            YearDtlInctl.Location = New Point(4, 52)
                            YearDtlInctl.Size = New Size(369, 493)
                            G_Rectangle(intPage).GAKUSYU.CONTROL.Add(YearDtlInctl)

                            'To copy Gakusyu yosu area all entity.
                            G_Page(intPage).GAKUSYU.TokuGakuHensyuUmu = G_Base(intPage).GAKUSYU.TokuGakuHensyuUmu
                            G_Page(intPage).GAKUSYU.TokuGakuYosu.CopyProperty(G_Base(intPage).GAKUSYU.TokuGakuYosu)
                        End If

                        'Rect to 交流所見
                        YearDtlInctl1 = G_Rectangle(intPage).HYOSHI.CONTROL.Find("生活_交流級所見")
                        YearDtlInctl2 = G_Rectangle(intPage).GAKUSYU.CONTROL.Find("生活_交流級所見")
                        YearDtlInctl3 = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_交流級所見")
                        YearDtlInctl4 = G_Rectangle(intPage).SYURYOSYO.CONTROL.Find("生活_交流級所見")
                        If YearDtlInctl1 Is Nothing AndAlso YearDtlInctl2 Is Nothing AndAlso YearDtlInctl3 Is Nothing AndAlso YearDtlInctl4 Is Nothing Then
                            YearDtlInctl = New TsutiRectangle(3)
                            ' The position and size come from G_DefaultRc, which must contain
                            ' 生活_交流級所見, because the lookup is used without a check.
                            YearDtlInctl2 = G_DefaultRc(intPage).SEIKATSU.CONTROL.Find("生活_交流級所見")
                            YearDtlInctl.Name = "生活_交流級所見"
                            YearDtlInctl.Location = YearDtlInctl2.Location
                            YearDtlInctl.Size = YearDtlInctl2.Size
                            G_Rectangle(intPage).SEIKATSU.CONTROL.Add(YearDtlInctl)
                        End If

                        'To adjust the size of 学校生活のようす.
                        YearDtlInctl1 = G_Rectangle(intPage).SEIKATSU.CONTROL.Find("生活_学校生活のようす")
                        ' intDefWidth sums the Kanten and Naiyo header widths of the columns
                        ' shown. Only when that sum already reaches the rectangle width is the
                        ' evaluation width added and Naiyo cut by the overflow. Example: Kanten
                        ' 100, Naiyo 250, rectangle 300, one evaluation column of 40 gives 390, so
                        ' Naiyo becomes 250 - 90 = 160 and the total equals 300.
                        Dim intDefWidth As Integer = 0
                        If G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.KantenUmu Then intDefWidth += G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.HdrWidth_Kanten
                        If G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.KomokuUmu Then intDefWidth += G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.HdrWidth_Naiyo
                        If Not YearDtlInctl1 Is Nothing Then
                            If intDefWidth >= YearDtlInctl1.Size.Width Then
                                If G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.HyokaUmu Then
                                    ' Reads SeikatsuRetsuSu(1) before the loop below refreshes it,
                                    ' so the column count stored earlier decides between Hyoka1
                                    ' and Hyoka3 × count.
                                    If G_Page(intPage).SEIKATSU.SeikatsuRetsuSu(1) = 1 Then
                                        intDefWidth += G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.HdrWidth_Hyoka1
                                    Else
                                        intDefWidth += G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.HdrWidth_Hyoka3 * G_Page(intPage).SEIKATSU.SeikatsuRetsuSu(1)
                                    End If
                                End If
                                G_Page(intPage).SEIKATSU.SeikatsuYosu.HeaderKihon.HdrWidth_Naiyo -= (intDefWidth - YearDtlInctl1.Size.Width)
                            End If
                        End If

                        'Resize Seikatu pou detail number.
                        For Each intRs As Integer In {1, 2, 3, 9}
                            ' Refreshes the stored column counts for keys 1, 2, 3 and 9 from each
                            ' term detail's RetsuSu.
                            G_Page(intPage).SEIKATSU.SeikatsuRetsuSu(intRs) = G_Page(intPage).SEIKATSU.SeikatsuYosu.DetailGakki(intRs).RetsuSu
                        Next

                        'add to permit overwrite
                        G_Page(intPage).HYOSHI.Mitomein.ZennenKomokuCnt = G_Works(intPage).HYOSHI.pudtWK2.KomokuCnt1
                        ' Each section's ZennenKomokuCnt takes KomokuCnt1 from the matching
                        ' G_Works work data.
                        G_Page(intPage).SEIKATSU.Mitomein.ZennenKomokuCnt = G_Works(intPage).SEIKATSU.pudtWK2.KomokuCnt1
                        G_Page(intPage).SYURYOSYO.Mitomein.ZennenKomokuCnt = G_Works(intPage).SYURYOSYO.pudtWK2.KomokuCnt1

                        ' The sizes are snapshotted first because the loop below overwrites
                        ' details that later iterations still read. Shown details take the saved
                        ' sizes in order from the first slot, and hidden ones get Size 2 and
                        ' SizeType 0. Example: Hyoji False, True, True with sizes a, b, c gives 2,
                        ' a, b.
                        Dim rssize As New List(Of Single)
                        Dim itsRsType As New List(Of Integer)
                        For intRs As Integer = 0 To 2
                            rssize.Add(G_Page(intPage).SEIKATSU.SogoGakusyu.Detail(intRs).Size)
                            itsRsType.Add(G_Page(intPage).SEIKATSU.SogoGakusyu.Detail(intRs).SizeType)
                        Next
                        Dim tcount As Integer = 0
                        For intRs As Integer = 0 To 2
                            If G_Page(intPage).SEIKATSU.SogoGakusyu.Detail(intRs).Hyoji = True Then
                                G_Page(intPage).SEIKATSU.SogoGakusyu.Detail(intRs).Size = rssize(tcount)
                                G_Page(intPage).SEIKATSU.SogoGakusyu.Detail(intRs).SizeType = itsRsType(tcount)
                                tcount += 1
                            Else
                                G_Page(intPage).SEIKATSU.SogoGakusyu.Detail(intRs).Size = 2
                                G_Page(intPage).SEIKATSU.SogoGakusyu.Detail(intRs).SizeType = 0
                            End If
                        Next

                    End If

                End If
            Next
        Else
            ' The single-year path runs ConvertSyuryoSyo only for defaults. It then repeats the
            ' InitializeHani, draw-type fallback, 道徳 and 読書冊数 steps of the full loop, with the
            ' same preconditions.
            If blnDefault Then
                ConvertSyuryoSyo(intNen)
            End If
            'To change data of report header infomation 5 (interval)
            Me(intNen).HYOSHI.Syukketsu.InitializeHani()
            Me(intNen).SEIKATSU.Syukketsu.InitializeHani()
            Me(intNen).SYURYOSYO.Syukketsu.InitializeHani()
            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 AndAlso Me(intNen).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.未定義 Then
                If Me(intNen).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiNowFlg = True Then
                    Me(intNen).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
                Else
                    Me(intNen).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.全学期
                End If
            End If

            If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 AndAlso Me(intNen).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.未定義 Then
                If Me(intNen).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiNowFlg = True Then
                    Me(intNen).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
                Else
                    Me(intNen).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.全学期
                End If
            End If

            YearDtlInctl1 = G_Rectangle(intNen).HYOSHI.CONTROL.Find("生活_道徳")
            YearDtlInctl2 = G_Rectangle(intNen).GAKUSYU.CONTROL.Find("生活_道徳")
            YearDtlInctl3 = G_Rectangle(intNen).SEIKATSU.CONTROL.Find("生活_道徳")
            YearDtlInctl4 = G_Rectangle(intNen).SYURYOSYO.CONTROL.Find("生活_道徳")

            If YearDtlInctl1 Is Nothing AndAlso YearDtlInctl2 Is Nothing AndAlso YearDtlInctl3 Is Nothing AndAlso YearDtlInctl4 Is Nothing Then
                'Make new detail incontorol. YearDtlInctl
                YearDtlInctl = New TsutiRectangle(3)
                YearDtlInctl.Name = "生活_道徳"
                YearDtlInctl.Location = New Point(4, 484)
                YearDtlInctl.Size = New Size(369, 61)
                G_Rectangle(intNen).SEIKATSU.CONTROL.Add(YearDtlInctl)
            End If

            YearDtlInctl = G_Rectangle(intNen).SEIKATSU.CONTROL.Find("生活_読書冊数")
            If Me(intNen).SEIKATSU.DokusyoSatsusu.ColumnWidth = -1 Then
                If Me(intNen).SEIKATSU.DokusyoSatsusu.GakkiNowFlg = True Then
                    Dim intSeikatsuRS As Integer = G_System.SYSTEM.Gaki
                    If Me(intNen).SEIKATSU.DokusyoSatsusu.SumHyoji = True Then
                        intSeikatsuRS += 1
                    End If
                    If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
                        YearDtlInctl.Size = New Size(CInt(YearDtlInctl.Size.Width / intSeikatsuRS * 4), YearDtlInctl.Size.Height)
                    Else
                        YearDtlInctl.Size = New Size(CInt(YearDtlInctl.Size.Width / intSeikatsuRS * 3), YearDtlInctl.Size.Height)

                    End If
                End If
            End If

            ' This gate differs from the full loop: it tests a fixed Nendo before 2017 rather than
            ' comparing with G_Nendo. intNendo is 2016 for defaults and the saved Nendo otherwise.
            If G_System.SYSTEM.Nendo < 2017 OrElse blnDefault Then
                Dim intNendo As Integer = 2016
                If Not blnDefault Then
                    intNendo = G_System.SYSTEM.Nendo
                End If

                'To change default report properties data on report 2-5 (interval) changes
                ConvertZennenData(intNen)
                ' ConvertZennenData runs before ConvertHyoshiNendo. The year rewrite replaces text
                ' found for intNendo with G_Nendo.
                ConvertHyoshiNendo(intNendo, intNen)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the Mikata font to the system font and resolves the prefecture index from the year and
    ''' the stored TDFK. It fills the Oki* values from G_HeikinTaii at that index and the Zen*
    ''' values from index 0 of the same year, then sets KomokuZakUmu to False.
    ''' </summary>
    Public Sub ConvertSyuryoSyo(ByVal intNen As Integer)

        Dim intTDFK As Integer

        'To change fontname of esr (みかた) of syuryosyo
        Me(intNen).SYURYOSYO.Mikata.FontName = G_System.SYSTEM.FontName

        'To change syuryosyo  (intNen)
        intTDFK = G_HeikinTaii.GetPref(intNen, Me(intNen).SYURYOSYO.HeikinTaii.TDFK)

        Me(intNen).SYURYOSYO.HeikinTaiiValue.OkiSinBoy = G_HeikinTaii(intNen, intTDFK).OkiSinBoy
        Me(intNen).SYURYOSYO.HeikinTaiiValue.OkiSinGir = G_HeikinTaii(intNen, intTDFK).OkiSinGir
        Me(intNen).SYURYOSYO.HeikinTaiiValue.OkiTaiBoy = G_HeikinTaii(intNen, intTDFK).OkiTaiBoy
        Me(intNen).SYURYOSYO.HeikinTaiiValue.OkiTaiGir = G_HeikinTaii(intNen, intTDFK).OkiTaiGir
        Me(intNen).SYURYOSYO.HeikinTaiiValue.OkiZakBoy = G_HeikinTaii(intNen, intTDFK).OkiZakBoy
        Me(intNen).SYURYOSYO.HeikinTaiiValue.OkiZakGir = G_HeikinTaii(intNen, intTDFK).OkiZakGir

        Me(intNen).SYURYOSYO.HeikinTaiiValue.ZenSinBoy = G_HeikinTaii(intNen, 0).OkiSinBoy
        Me(intNen).SYURYOSYO.HeikinTaiiValue.ZenSinGir = G_HeikinTaii(intNen, 0).OkiSinGir
        Me(intNen).SYURYOSYO.HeikinTaiiValue.ZenTaiBoy = G_HeikinTaii(intNen, 0).OkiTaiBoy
        Me(intNen).SYURYOSYO.HeikinTaiiValue.ZenTaiGir = G_HeikinTaii(intNen, 0).OkiTaiGir
        Me(intNen).SYURYOSYO.HeikinTaiiValue.ZenZakBoy = G_HeikinTaii(intNen, 0).OkiZakBoy
        Me(intNen).SYURYOSYO.HeikinTaiiValue.ZenZakGir = G_HeikinTaii(intNen, 0).OkiZakGir

        'To change syuryosho, now its default will be koumoku zakki umu = false.
        Me(intNen).SYURYOSYO.HeikinTaiiValue.KomokuZakUmu = False

    End Sub

    ''' <summary>
    ''' Resets layout flags on several sections for the given year. The rules are not uniform:
    ''' GakusyuSyoken shows term labels only for the Nenkan report, while Gaikokugo and SogoGakusyu
    ''' hide them only for the Gakki report. SogoSyoken and KoryuSyoken take the expansion direction
    ''' opposite to their label direction. Gaikokugo and SogoGakusyu labels follow their expansion
    ''' direction.
    ''' </summary>
    Public Sub ConvertZennenData(ByVal intNen As Integer)
        'Delete the これまでのようす circletitle from report 5 of gaikokugoyoso.
        G_Page(intNen).GAKUSYU.GakusyuSyoken.MidashiHyoji = False
        G_Page(intNen).GAKUSYU.GakusyuSyoken.DtlMidashiFontSize = G_Page(intNen).GAKUSYU.GakusyuSyoken.TitleGakFontSize
        G_Page(intNen).GAKUSYU.GakusyuSyoken.TenkaiHoko = EnumTateYoko.Tate
        G_Page(intNen).GAKUSYU.GakusyuSyoken.GakkiLabel = EnumTateYoko.Yoko
        If G_Page(intNen).GAKUSYU.Report = EnumReport.Nenkan Then
            G_Page(intNen).GAKUSYU.GakusyuSyoken.GakkiHyoji = True
        Else
            G_Page(intNen).GAKUSYU.GakusyuSyoken.GakkiHyoji = False
        End If

        'General homeroom teacher's consideration.
        If G_Page(intNen).SEIKATSU.SogoSyoken.GakkiLabel = EnumTateYoko.Tate Then
            G_Page(intNen).SEIKATSU.SogoSyoken.TenkaiHoko = EnumTateYoko.Yoko
        Else
            G_Page(intNen).SEIKATSU.SogoSyoken.TenkaiHoko = EnumTateYoko.Tate
        End If

        If G_Page(intNen).SEIKATSU.KoryuSyoken.GakkiLabel = EnumTateYoko.Tate Then
            G_Page(intNen).SEIKATSU.KoryuSyoken.TenkaiHoko = EnumTateYoko.Yoko
        Else
            G_Page(intNen).SEIKATSU.KoryuSyoken.TenkaiHoko = EnumTateYoko.Tate
        End If

        'Set gakusyu
        If G_Page(intNen).GAKUSYU.Gaikokugo.TenkaiHoko = EnumTateYoko.Tate Then
            G_Page(intNen).GAKUSYU.Gaikokugo.GakkiLabel = EnumTateYoko.Tate
        Else
            G_Page(intNen).GAKUSYU.Gaikokugo.GakkiLabel = EnumTateYoko.Yoko
        End If


        If G_Page(intNen).GAKUSYU.Report = EnumReport.Gakki Then
            G_Page(intNen).GAKUSYU.Gaikokugo.GakkiHyoji = False
        Else
            G_Page(intNen).GAKUSYU.Gaikokugo.GakkiHyoji = True
        End If

        ''Set Seikatsu
        If G_Page(intNen).SEIKATSU.Gaikokugo.TenkaiHoko = EnumTateYoko.Tate Then
            G_Page(intNen).SEIKATSU.Gaikokugo.GakkiLabel = EnumTateYoko.Tate
        Else
            G_Page(intNen).SEIKATSU.Gaikokugo.GakkiLabel = EnumTateYoko.Yoko
        End If

        If G_Page(intNen).SEIKATSU.Report = EnumReport.Gakki Then
            G_Page(intNen).SEIKATSU.Gaikokugo.GakkiHyoji = False
        Else
            G_Page(intNen).SEIKATSU.Gaikokugo.GakkiHyoji = True
        End If

        'set tokkatsuyosu
        'Also set gakujo like general homeroom teacher
        If G_Page(intNen).SEIKATSU.SogoGakusyu.TenkaiHoko = EnumTateYoko.Yoko Then
            G_Page(intNen).SEIKATSU.SogoGakusyu.GakkiLabel = EnumTateYoko.Yoko
        Else
            G_Page(intNen).SEIKATSU.SogoGakusyu.GakkiLabel = EnumTateYoko.Tate
        End If

        If G_Page(intNen).SEIKATSU.Report = EnumReport.Gakki Then
            G_Page(intNen).SEIKATSU.SogoGakusyu.GakkiHyoji = False
        Else
            G_Page(intNen).SEIKATSU.SogoGakusyu.GakkiHyoji = True
        End If

        ' The heading and term font sizes of the home-contact blocks in SEIKATSU and SYURYOSYO are
        ' set to each block's body font size, with vertical expansion.
        G_Page(intNen).SEIKATSU.KateiRenraku.DtlMidashiFontSize = G_Page(intNen).SEIKATSU.KateiRenraku.FontSize
        G_Page(intNen).SEIKATSU.KateiRenraku.DtlGakkiFontSize = G_Page(intNen).SEIKATSU.KateiRenraku.FontSize
        G_Page(intNen).SEIKATSU.KateiRenraku.TenkaiHoko = EnumTateYoko.Tate
        G_Page(intNen).SYURYOSYO.KateiRenraku.DtlMidashiFontSize = G_Page(intNen).SYURYOSYO.KateiRenraku.FontSize
        G_Page(intNen).SYURYOSYO.KateiRenraku.DtlGakkiFontSize = G_Page(intNen).SYURYOSYO.KateiRenraku.FontSize
        G_Page(intNen).SYURYOSYO.KateiRenraku.TenkaiHoko = EnumTateYoko.Tate

    End Sub

    ''' <summary>
    ''' Rewrites the Hyoshi Nendo text from intNendo to G_Nendo in both full-width and narrow
    ''' digits: first the year minus 1988, then the four-digit year. Example: intNendo 2016 with
    ''' G_Nendo 2019 turns "28" into "31" and "2016" into "2019". Replace matches the digits
    ''' wherever they occur in the text.
    ''' </summary>
    Public Sub ConvertHyoshiNendo(ByVal intNendo As Integer, ByVal intNen As Integer)
        'To change nendo only header of hyoshi
        G_Page(intNen).HYOSHI.Nendo.Text = G_Page(intNen).HYOSHI.Nendo.Text.Replace(StrConv((intNendo - 1988).ToString, VbStrConv.Wide), StrConv((G_Nendo - 1988).ToString, VbStrConv.Wide))
        G_Page(intNen).HYOSHI.Nendo.Text = G_Page(intNen).HYOSHI.Nendo.Text.Replace(StrConv((intNendo - 1988).ToString, VbStrConv.Narrow), StrConv((G_Nendo - 1988).ToString, VbStrConv.Narrow))
        G_Page(intNen).HYOSHI.Nendo.Text = G_Page(intNen).HYOSHI.Nendo.Text.Replace(StrConv(intNendo.ToString, VbStrConv.Wide), StrConv(G_Nendo.ToString, VbStrConv.Wide))
        G_Page(intNen).HYOSHI.Nendo.Text = G_Page(intNen).HYOSHI.Nendo.Text.Replace(StrConv(intNendo.ToString, VbStrConv.Narrow), StrConv(G_Nendo.ToString, VbStrConv.Narrow))

    End Sub

    ''' <summary>
    ''' Moves the completion date's year + 1 and the average-size title's year - 1 (in both the
    ''' minus-1988 form and the four-digit form) from intNendo to G_Nendo. Example: intNendo 2017
    ''' with G_Nendo 2018 turns "2018" into "2019", "28" into "29" and "2016" into "2017".
    ''' </summary>
    Public Sub ConvertSyuryoSyoNendo(ByVal intNendo As Integer, ByVal intNen As Integer)
        'To Convert syuryosyo only by nendo
        G_Page(intNen).SYURYOSYO.SyuBunsyo.SyuryoYMD = G_Page(intNen).SYURYOSYO.SyuBunsyo.SyuryoYMD.Replace(StrConv((intNendo + 1).ToString, VbStrConv.Wide), StrConv((G_Nendo + 1).ToString, VbStrConv.Wide))
        G_Page(intNen).SYURYOSYO.SyuBunsyo.SyuryoYMD = G_Page(intNen).SYURYOSYO.SyuBunsyo.SyuryoYMD.Replace(StrConv((intNendo + 1).ToString, VbStrConv.Narrow), StrConv((G_Nendo + 1).ToString, VbStrConv.Narrow))
        G_Page(intNen).SYURYOSYO.HeikinTaii.Title = G_Page(intNen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv((intNendo - 1988 - 1).ToString, VbStrConv.Wide), StrConv((G_Nendo - 1988 - 1).ToString, VbStrConv.Wide))
        G_Page(intNen).SYURYOSYO.HeikinTaii.Title = G_Page(intNen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv((intNendo - 1988 - 1).ToString, VbStrConv.Narrow), StrConv((G_Nendo - 1988 - 1).ToString, VbStrConv.Narrow))
        G_Page(intNen).SYURYOSYO.HeikinTaii.Title = G_Page(intNen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv((intNendo - 1).ToString, VbStrConv.Wide), StrConv((G_Nendo - 1).ToString, VbStrConv.Wide))
        G_Page(intNen).SYURYOSYO.HeikinTaii.Title = G_Page(intNen).SYURYOSYO.HeikinTaii.Title.Replace(StrConv((intNendo - 1).ToString, VbStrConv.Narrow), StrConv((G_Nendo - 1).ToString, VbStrConv.Narrow))

    End Sub

    ''' <summary>
    ''' Section numbers 1 to 4 map to HYOSHI, GAKUSYU, SEIKATSU and SYURYOSYO; any other number
    ''' returns Nothing. The result is typed Object, so callers must cast it or use late binding.
    ''' </summary>
    Public ReadOnly Property Page(ByVal intNen As Integer, ByVal intPage As Integer) As Object
        Get
            Dim TP As Object = Nothing
            Select Case intPage
                Case 1
                    TP = Me(intNen).HYOSHI
                Case 2
                    TP = Me(intNen).GAKUSYU
                Case 3
                    TP = Me(intNen).SEIKATSU
                Case 4
                    TP = Me(intNen).SYURYOSYO
            End Select
            Return TP
        End Get
    End Property
    ''' <summary>
    ''' Overloads keeps the inherited one-argument indexer, which this class uses as Me(n), next to
    ''' this two-argument default form pages(year, section).
    ''' </summary>
    Default Public Overloads ReadOnly Property Item(ByVal intNen As Integer, ByVal intPage As Integer) As Object
        Get
            Return Page(intNen, intPage)
        End Get
    End Property

    ''' <summary>
    ''' Writes one root-level PAGE tag per year from 1 to 6 and nests the four sections under it;
    ''' index 0 is not written. Only HYOSHI receives blnOverWrite.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal blnOverWrite As Boolean)
        Dim xmlParent As System.Xml.XmlElement
        For intPage As Integer = 1 To 6
            xmlParent = XML.WriteTag(Nothing, "PAGE", intPage)
            Me(intPage).HYOSHI.WriteXML(XML, xmlParent, blnOverWrite)
            Me(intPage).GAKUSYU.WriteXML(XML, xmlParent)
            Me(intPage).SEIKATSU.WriteXML(XML, xmlParent)
            Me(intPage).SYURYOSYO.WriteXML(XML, xmlParent)

        Next

    End Sub

    Public Shared Sub SetEntity(ByVal ENT As Entity, ByVal prmTitle As String, ByVal prmTitleFontSize As Single, ByVal prmTitleHyoji As Boolean)
    End Sub
End Class
