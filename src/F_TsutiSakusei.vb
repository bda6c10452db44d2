' Sets up a layout editor form when it is first shown and handles its toolbar buttons. OnShown
' loads layout XML into shared global objects (G_Page, G_Tsuika, G_Rectangle, G_Yobi, G_System,
' G_Base, G_DefaultRc), either as a new layout from paper type and pattern or as a copy of a named
' layout. For a copy it reconciles any change of term system, then fills G_Manager with fixed
' records, configures the controls and draws pnlPreview1. _LoadFlag stays set until the end of
' OnShown, so the font combo handler does nothing during setup. The other handlers redraw after a
' font change, open the print dialog, and toggle zoom, panel width and grid display.
Imports ComShare.GL
Imports ComShare.MS
Partial Public Class F_TsutiSakusei
	Inherits TsutiMainForm

	''' <summary>
	''' The order matters: everything must be loaded and reconciled before MakeupEntities builds the
	''' drawn entities. _LoadFlag is cleared only just before the first DrawEntity, and
	''' MyBase.OnShown runs last so the Shown event sees a finished form.
	''' </summary>
	Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
		Me.ComHimaPicture1.BringToFront()
		Me.ComHimaPicture2.BringToFront()
		Me.btnPrint.BringToFront()
		Me.btnSyoshikiHaifu.BringToFront()

		' Draws ComHimaPicture2's image onto ComHimaPicture1's background at ComHimaPicture2's own
		' location, then adds the title in white bold text. ComHimaPicture2 is hidden afterwards
		' because its image is now part of ComHimaPicture1.
		Using g As Graphics = Graphics.FromImage(Me.ComHimaPicture1.BackgroundImage)
			g.DrawImage(Me.ComHimaPicture2.BackgroundImage, Me.ComHimaPicture2.Location)
			Using titleFont As New System.Drawing.Font("メイリオ", 18, FontStyle.Bold), titleBrush As New SolidBrush(Color.White)
				g.DrawString(Me.Title, titleFont, titleBrush, 50, 10)
			End Using
		End Using

		Me.ComHimaPicture2.Visible = False
		Me.ComHimaPicture1.Refresh()

		Me.btnUndo.Enabled = False

		If Me.書式区分 = EnumSyoshikiKbn.AddNew Then
			'新規作成
			Dim xmlFileName As String = TsutiXml.GetXmlFileName(True, String.Empty, Me.用紙タイプ, Me._パターン)
			' Both loads read the same file. The first fills the editable objects. The second
			' fills G_Base and G_DefaultRc and passes only the PAGE and RECTANGLE section names.
			TsutiXml.LoadXML(xmlFileName, G_Page, G_Tsuika, G_Rectangle, G_Yobi, G_System, Nothing, Nothing, -1)
			TsutiXml.LoadXML(xmlFileName, G_Base, Nothing, G_DefaultRc, Nothing, Nothing, New String() {"PAGE", "RECTANGLE"}, Nothing, -1)

			' These run after the load so the paper type and term system chosen for the new layout
			' replace whatever values the template file held.
			G_System.SYSTEM.PaperType = Me.用紙タイプ
			G_System.SYSTEM.Gakisei = Me.学期制

			G_Page.ModifyDefaultData(True, -1)

			Me.btnBack.Text = "用紙選択" & vbCrLf & "画面に戻る"
			Me.btnSyoshikiSave1.Text = "新規保存"

		Else
			'別名
			'「G_System.SYSTEM.PaperType」変える前に基本設定のXMLを読み込む
			Dim xmlFileName As String = TsutiXml.GetXmlFileName(False, Me.書式名, EnumPaperType.A4_4, EnumPattern.A)
			TsutiXml.LoadXML(xmlFileName, G_Page, G_Tsuika, G_Rectangle, G_Yobi, G_System, Nothing, Nothing, -1)

			' The base settings file is chosen by the PaperType just read from the named layout.
			' That is why the named layout must be loaded first, as the comment above says.
			xmlFileName = TsutiXml.GetXmlFileName(True, String.Empty, G_System.SYSTEM.PaperType, EnumPattern.A)
			TsutiXml.LoadXML(xmlFileName, G_Base, Nothing, G_DefaultRc, Nothing, Nothing, New String() {"PAGE", "RECTANGLE"}, Nothing, -1)

			' Applies the G_Betsu rectangle check only to imported layouts whose Nendo is 2016 or
			' earlier.
			If Me.前年度取り込み後 AndAlso CDbl(G_System.SYSTEM.Nendo) <= 2016 Then G_Betsu.CheckRectangle()
			G_Page.ModifyDefaultData(False, -1)

			Me.btnBack.Text = "書式選択" & vbCrLf & "画面に戻る"
			Me.btnSyoshikiSave1.Text = "別名保存"

			' A layout saved with the Basic confirmed flag opens in confirmed-save mode. The flag
			' may still be cleared below if the term system changes.
			If G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.Basic) Then
				Me._確定保存 = True
			End If

			G_Tsuika.CheckTsuika()

			' A 学期制 of -1 means no term system was requested, so a named layout keeps its own.
			' Otherwise kikan keeps the old value so the page loop can tell which direction the
			' change goes. All six confirmation flags are cleared because the confirmed content no
			' longer matches.
			If Me.学期制 <> -1 AndAlso G_System.SYSTEM.Gakisei <> Me.学期制 Then
				Dim kikan As EnumGakisei = G_System.SYSTEM.Gakisei
				G_System.SYSTEM.Gakisei = Me.学期制
				'確定情報を消す
				G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.Basic) = False
				G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.GakusyuTab) = False
				G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.SeikatsuTab) = False
				G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.HyoshiTab) = False
				G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.JidoKojinTab) = False
				G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.SyuryosyoTab) = False

				'G_Systemの設定と月日の「期間」を合わせる

				'学期制の変更（３学期>２学期またはその逆）後の表示する学期
				If G_System.SYSTEM.Gaki = 3 Then
					' The displayed term is clamped. If term 3 was shown and the new system is not
					' three-term, term 2 is shown instead.
					If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
						G_System.SYSTEM.Gaki = 2
					End If
				End If
				' Pages 1 to 6 are processed. For each page, the learning and life header settings
				' are converted, and the attendance ranges are rebuilt from scratch for the new
				' system.
				For pno As Integer = 1 To 6
					' From three terms to another system: GakkiNowFlg becomes True only when the
					' draw type is 当該学期まで or 学期を１と２３に分ける. The next branch maps it back the other
					' way.
					If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 AndAlso kikan = EnumGakisei.Gakki3 Then
						'3学期=>2学期
						If G_Page(pno).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで OrElse
						   G_Page(pno).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.学期を１と２３に分ける Then
							G_Page(pno).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiNowFlg = True
						Else
							G_Page(pno).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiNowFlg = False
						End If

						If G_Page(pno).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで OrElse
						  G_Page(pno).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.学期を１と２３に分ける Then
							G_Page(pno).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiNowFlg = True
						Else
							G_Page(pno).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiNowFlg = False
						End If

					ElseIf G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 AndAlso kikan <> EnumGakisei.Gakki3 Then
						'2学期=>3学期
						If G_Page(pno).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiNowFlg Then
							' From another system to three terms: a header that had GakkiNowFlg
							' set gets draw type 当該学期まで again, which mirrors the branch above.
							G_Page(pno).GAKUSYU.GakusyuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
						End If
						If G_Page(pno).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiNowFlg Then
							G_Page(pno).SEIKATSU.SeikatsuYosu.HeaderKihon.GakkiDrawType = EnumGakkiDrawType.当該学期まで
						End If
					End If
					'出欠情報
					G_Page(pno).HYOSHI.Syukketsu.HaniTuki.Clear()
					G_Page(pno).HYOSHI.Syukketsu.HaniGaki.Clear()
					G_Page(pno).SEIKATSU.Syukketsu.HaniTuki.Clear()
					G_Page(pno).SEIKATSU.Syukketsu.HaniGaki.Clear()
					G_Page(pno).SYURYOSYO.Syukketsu.HaniTuki.Clear()
					G_Page(pno).SYURYOSYO.Syukketsu.HaniGaki.Clear()
					' In three-term mode, each section gets three term ranges and three month
					' ranges (1–4, 5–9 and 10–12), paired with terms 1, 2 and 3. The term-3 sum
					' flags are also turned on. In the other modes there are two of each, with
					' months 1–6 and 7–12.
					If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
						G_Page(pno).HYOSHI.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 1, 1, 1))
						G_Page(pno).HYOSHI.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 2, 1, 2))
						G_Page(pno).HYOSHI.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 3, 1, 3))
						G_Page(pno).SEIKATSU.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 1, 1, 1))
						G_Page(pno).SEIKATSU.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 2, 1, 2))
						G_Page(pno).SEIKATSU.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 3, 1, 3))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 1, 1, 1))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 2, 1, 2))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 3, 1, 3))
						G_Page(pno).HYOSHI.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(1, 4, 1, 1))
						G_Page(pno).HYOSHI.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(5, 9, 1, 2))
						G_Page(pno).HYOSHI.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(10, 12, 1, 3))

						G_Page(pno).HYOSHI.Syukketsu.HanniGakki3 = 3
						G_Page(pno).HYOSHI.Syukketsu.GakkiSumHyoji3 = True
						G_Page(pno).HYOSHI.Syukketsu.GakkiSumNissuHyoji3 = True

						G_Page(pno).SEIKATSU.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(1, 4, 1, 1))
						G_Page(pno).SEIKATSU.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(5, 9, 1, 2))
						G_Page(pno).SEIKATSU.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(10, 12, 1, 3))

						G_Page(pno).SEIKATSU.Syukketsu.HanniGakki3 = 3
						G_Page(pno).SEIKATSU.Syukketsu.GakkiSumHyoji3 = True
						G_Page(pno).SEIKATSU.Syukketsu.GakkiSumNissuHyoji3 = True

						G_Page(pno).SYURYOSYO.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(1, 4, 1, 1))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(5, 9, 1, 2))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(10, 12, 1, 3))

						G_Page(pno).SYURYOSYO.Syukketsu.HanniGakki3 = 3
						G_Page(pno).SYURYOSYO.Syukketsu.GakkiSumHyoji3 = True
						G_Page(pno).SYURYOSYO.Syukketsu.GakkiSumNissuHyoji3 = True
					Else
						G_Page(pno).HYOSHI.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 1, 1, 1))
						G_Page(pno).HYOSHI.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 2, 1, 2))
						G_Page(pno).SEIKATSU.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 1, 1, 1))
						G_Page(pno).SEIKATSU.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 2, 1, 2))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 1, 1, 1))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniGaki.Add(New TsutiSyuketsuHani(1, 2, 1, 2))

						G_Page(pno).HYOSHI.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(1, 6, 1, 1))
						G_Page(pno).HYOSHI.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(7, 12, 1, 2))
						G_Page(pno).SEIKATSU.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(1, 6, 1, 1))
						G_Page(pno).SEIKATSU.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(7, 12, 1, 2))

						G_Page(pno).SYURYOSYO.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(1, 6, 1, 1))
						G_Page(pno).SYURYOSYO.Syukketsu.HaniTuki.Add(New TsutiSyuketsuHani(7, 12, 1, 2))

					End If

					' Without a third term, any body-measurement entry among indexes 0 and 1 that
					' points at term 3 is moved to term 2, and entry 2 is hidden. This needs at
					' least three entries in ShintaiSokutei_Detail_Gakki.
					If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
						'2学期の場合
						For p As Integer = 0 To 1
							If G_Page(pno).SYURYOSYO.ShintaiSokutei_Detail_Gakki(p).Gakki = 3 Then
								G_Page(pno).SYURYOSYO.ShintaiSokutei_Detail_Gakki(p).Gakki = 2
							End If
						Next p
						G_Page(pno).SYURYOSYO.ShintaiSokutei_Detail_Gakki(2).Hyoji = False
					End If
				Next pno
				If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
					' Link items tied to term 3 are dropped once that term no longer exists.
					G_Tsuika.RemoveGaki3LinkItem()
				End If
			End If

		End If

		'最小項目名の文字サイズを初期化対応
		If clsGlobal.G_Nendo = 2020 AndAlso Me.前年度取り込み後 Then
			' When the current year is 2020 and the layout was imported from an earlier year, the
			' learning detail item font size is reset to 8 on all six pages.
			For PageNo As Integer = 1 To 6
				G_Page(PageNo).GAKUSYU.GakusyuYosu.DetailKihon.KomokuFontSize = 8
			Next
		End If

		' Fills G_Manager with a fixed class, student, guardian and homeroom teacher record.
		' Combined with the default lists below, this gives the preview something to render.
		G_Manager.P_CL_INFO = New ComClass.CL_INFO()
		G_Manager.P_CL_INFO.Kumi = "1"
		G_Manager.P_JD_BASE = New ComClass.JD_BASE()
		G_Manager.P_JD_BASE.JidoId = "1"
		G_Manager.P_JD_BASE.Name = "山田　三郎"
		G_Manager.P_JD_BASE.FName = "やまだ　さぶろう"
		G_Manager.P_JD_BASE.Hogo = "山田　次郎"
		G_Manager.P_JD_BASE.MeiboNo = 1
		G_Manager.P_JD_BASE.SyusekiNo = 1
		G_Manager.P_TC_INFO = New ComTeacher.TC_INFO()
		G_Manager.P_TC_INFO.Tannin = "山田　一郎"
		' Teacher month ranges follow the term system: with three terms, 1–5, 6–9 and 10–12;
		' otherwise 1–6 and 7–12.
		If G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3 Then
			G_Manager.P_TC_INFO.F1 = 1
			G_Manager.P_TC_INFO.T1 = 5
			G_Manager.P_TC_INFO.F2 = 6
			G_Manager.P_TC_INFO.T2 = 9
			G_Manager.P_TC_INFO.F3 = 10
			G_Manager.P_TC_INFO.T3 = 12
		Else
			G_Manager.P_TC_INFO.F1 = 1
			G_Manager.P_TC_INFO.T1 = 6
			G_Manager.P_TC_INFO.F2 = 7
			G_Manager.P_TC_INFO.T2 = 12
		End If
		G_Manager.P_JD_INFO = New ComClass.LIST_JD_INFO()
		G_Manager.P_JD_AYUMI_HYOKA = New ComClass.LIST_JD_AYUMI_HYOKA()
		G_Manager.P_JD_AYUMI_HYOTEI = New ComClass.LIST_JD_AYUMI_HYOTEI()
		G_Manager.P_JD_AYUMI_JIDO = New ComClass.LIST_JD_AYUMI_JIDO()
		G_Manager.P_JD_SYUSSEKI_M = New ComClass.LIST_JD_SYUSSEKI_M()
		G_Manager.P_JD_SYUSSEKI_S = New ComClass.LIST_JD_SYUSSEKI_S()
		G_Manager.P_JD_AYUMI_SEIKATSU = New ComClass.LIST_JD_AYUMI_SEIKATSU()
		' The SetDefault calls run after the lists above have been replaced with new instances.
		G_Manager.SetDefaultAyumiHyoka()
		G_Manager.SetDefaultAyumiHyotei()
		G_Manager.SetDefaultSyusseki()
		G_Manager.SetDefaultJidoInfo()
		G_Manager.SetDefaultAyumiSeikatsu()

		If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then
			' Yearly link items are re-initialized only when the system is not three-term.
			G_LinkItemNen.InitializeSet(False)
		End If

		G_Entities.UpdatePage()

		' The combo is filled before its text is set so the stored font name can match an item.
		' Because _LoadFlag is still set, the change handler returns early here.
		Me.cmbFont.SetComboBox()
		Me.cmbFont.Text = G_System.SYSTEM.FontName

		Me.chkKakutei.Checked = G_System.SYSTEM.KakuteiFlg(EnumKakuteiGrp.Basic)

		' Only A3_1 uses the A3 panel size. Every other paper type uses the A4 size.
		If G_System.SYSTEM.PaperType = EnumPaperType.A3_1 Then
			Me.pnlPreview1.Size = C_用紙サイズA3
		Else
			Me.pnlPreview1.Size = C_用紙サイズA4
		End If
		SetPanelSize()

		' The radio labels follow the term system. Gakki1 uses first and second half wording
		' instead of numbered terms.
		Select Case G_System.SYSTEM.Gakisei
			Case EnumGakisei.Gakki3
				Me.rdbGakGakusyuAll.Text = "123学期＋年間"
				Me.rdbGakGakusyu.Text = "12学期＋年間"
				Me.rdbSeiSeikatsuAll.Text = "123学期＋年間"
				Me.rdbSeiSeikatsu.Text = "12学期＋年間"
			Case EnumGakisei.Gakki2
				Me.rdbGakGakusyuAll.Text = "12学期＋年間"
				Me.rdbGakGakusyu.Text = "1学期＋年間"
				Me.rdbSeiSeikatsuAll.Text = "12学期＋年間"
				Me.rdbSeiSeikatsu.Text = "1学期＋年間"
			Case EnumGakisei.Gakki1
				Me.rdbGakGakusyuAll.Text = "前後期＋年間"
				Me.rdbGakGakusyu.Text = "前期＋年間"
				Me.rdbSeiSeikatsuAll.Text = "前後期＋年間"
				Me.rdbSeiSeikatsu.Text = "前期＋年間"

		End Select

		' A stored zoom of exactly 0.5 converts the rectangles with Conversion(0) and opens the
		' preview shrunk. Any other value opens it at full size.
		If G_System.SYSTEM.Zoom = 0.5 Then
			G_Rectangle.Conversion(0)
		End If
		If G_System.SYSTEM.Zoom = 0.5 Then
			Me.pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.縮小
		Else
			Me.pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.等倍
		End If

		pnlPreview1.用紙タイプ = G_System.SYSTEM.PaperType
		pnlPreview1.CopiedEntity = Nothing

		' Selects the first cell of the confirmation sheet so it has an active row from the start.
		Me.sprKakutei_Sheet1.AddSelection(0, 0, 1, 1)
		Me.sprKakutei_Sheet1.ActiveRowIndex = 0

		' Global view state starts at grade 1, page 1, with every term selector on the system's
		' current term.
		G_Gakunen = 1
		G_Gaki = G_System.SYSTEM.Gaki
		G_GakusyuGaki = G_Gaki
		G_SeikatsuGaki = G_Gaki
		G_PageNo = 1

		SetGakiComboBox(Me.cmbTGaki, False, False)
		' The combo index is zero-based and G_Gaki is one-based. For example, G_Gaki 2 selects
		' index 1.
		Me.cmbTGaki.SelectedIndex = G_Gaki - 1

		' Publishes the preview panel and a label through globals for other code to use.
		G_Panel = Me.pnlPreview1
		G_Label = Me.lblDummy


		' The pattern radio buttons reflect page 1 only.
		Select Case G_Page(1).HYOSHI.Pattern
			Case EnumPattern.A
				Me.rdbHyoPatternA.Checked = True
			Case EnumPattern.B
				Me.rdbHyoPatternB.Checked = True
			Case EnumPattern.C
				Me.rdbHyoPatternC.Checked = True
		End Select
		Select Case G_Page(1).SYURYOSYO.Pattern
			Case EnumPattern.A
				Me.rdbSyuPatternA.Checked = True
			Case EnumPattern.B
				Me.rdbSyuPatternB.Checked = True
			Case EnumPattern.C
				Me.rdbSyuPatternC.Checked = True
		End Select

		' For a layout imported from an earlier year, the three foreign-language detail titles on
		' all six pages are replaced with fixed wording.
		If Me.前年度取り込み後 AndAlso CDbl(G_System.SYSTEM.Nendo) <= clsGlobal.G_Nendo - 1 Then
			For pno As Integer = 1 To 6
				G_Page(pno).SEIKATSU.Gaikokugo.Detail1.Title = "知識・技能"
				G_Page(pno).SEIKATSU.Gaikokugo.Detail2.Title = "思考・判断・表現"
				G_Page(pno).SEIKATSU.Gaikokugo.Detail3.Title = "主体的に学習に取り組む態度"
			Next

		End If

		SetGakiNenkan()

		' Builds the drawable entities from the reconciled data, then sorts them by order number.
		MakeupEntities(True, -1, True, -1, True)
		G_Entities.SortByOrderNo()


		' For a layout imported from an earlier year, the migrated result is written straight back
		' to <TsutiName>.xml under P_XmlPass. Nendo is set to the current year first, so a later
		' load is no longer treated as older. The sections are written in order and then saved
		' together.
		If (Me.前年度取り込み後 AndAlso CDbl(G_System.SYSTEM.Nendo) <= clsGlobal.G_Nendo - 1) Then
			If CDbl(G_System.SYSTEM.Nendo) <= 2016 Then
				G_Entities.SortZennendo()
				G_Betsu.ChangePage()
			End If

			Dim strSystemFileName As String = IO.Path.Combine(ComShare.GL.Path.P_XmlPass, G_System.SYSTEM.TsutiName & ".xml")

			' In 2020 the learning-section links are deleted before the save.
			If clsGlobal.G_Nendo = 2020 Then G_Tsuika.Delete学習のようすリンク()

			Dim xml As New TsutiXml()
			G_System.SYSTEM.Nendo = CStr(clsGlobal.G_Nendo)

			G_System.WriteXML(xml)
			G_Page.WriteXML(xml, True)
			G_Tsuika.WriteXML(xml, True)
			G_Yobi.WriteXML(xml)
			G_Entities.WriteXML(xml)
			xml.SaveXML(strSystemFileName)

		End If

		Me.pnlGakGakusyu.InitializeSet(True)

		Me.SetReportType()
		Me.SetGakusyuRetsuSu()

		' The flag is reset after the warning so it is shown only once.
		If G_ImageError Then
			'不正な文字がある
			clsMsg.ShowMessage(Me, clsMsg.メッセージID.W092intran)
			G_ImageError = False
		End If

		' Clearing _LoadFlag re-enables the font handler. The grid and entities are then drawn for
		' the first time.
		Me._LoadFlag = False
		pnlPreview1.DrawGrid(False)
		pnlPreview1.DrawEntity(New Point(0, 0))

		Me.InitializeSet()
		MyBase.OnShown(e)

	End Sub

	Protected Overrides Sub OnFormClosed(ByVal e As System.Windows.Forms.FormClosedEventArgs)
		' The preview panel is terminated before the base class finishes closing.
		Me.pnlPreview1.Terminated()

		MyBase.OnFormClosed(e)
	End Sub

	Private Sub cmbFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFont.SelectedIndexChanged
		' Ignores selection changes made during OnShown setup.
		If Me._LoadFlag Then Exit Sub

		G_System.SYSTEM.FontName = Me.cmbFont.Text

		' The font applies to every entity, so all of them are rebuilt and the preview is redrawn.
		UpdateEntity(True, -1, True, -1, String.Empty, False)
		pnlPreview1.DrawEntity(New Point(0, 0))

	End Sub

	Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
		Me.pnlPreview1.ClearSelection()
		' The grade and term are saved before the print dialog opens and restored afterwards, so
		' any change the dialog makes to G_Gakunen or G_Gaki does not carry back into the editor.
		Using displayForm As New F_Insatsu()
			Dim gakunen As Integer = G_Gakunen
			Dim gaki As Integer = G_Gaki
			displayForm.ShowDialog()
			G_Gakunen = gakunen
			G_Gaki = gaki
		End Using

	End Sub

	Private Sub btnZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoom.Click
		' The Finally block restores the cursor even if resizing throws.
		Try
			Cursor.Current = Cursors.WaitCursor

			If Me.pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.縮小 Then
				Me.pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.等倍
				SetPanelSize()
				Me.btnZoom.Text = "縮小表示"
			Else
				' Auto-scroll on the background panel is turned off before shrinking. The button
				' text always names the opposite action.
				pnlBackGround.AutoScroll = False
				Me.pnlPreview1.ズーム = TsutiPreviewPanel.ZoomType.縮小
				SetPanelSize()
				Me.btnZoom.Text = "拡大表示"
			End If
		Finally
			Cursor.Current = Cursors.Default
		End Try
	End Sub

	Private Sub btnEnhanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnhanc.Click
		Try
			Cursor.Current = Cursors.WaitCursor

			' Toggles between a 436-wide panel at left 502, sent behind the preview, and a
			' 932-wide panel at left 0, brought to the front. SetPanelSize then re-lays out for
			' the new space.
			If Me._拡張 Then
				Me.pnlMain.Width = 436
				Me.pnlMain.Left = 502
				Me.pnlMain.SendToBack()
				Me.btnEnhanc.Text = "拡　張"
				Me._拡張 = False
				SetPanelSize()
			Else
				Me.pnlMain.BringToFront()
				Me.pnlMain.Left = 0
				Me.pnlMain.Width = 932
				Me.btnEnhanc.Text = "拡張の解除"
				Me._拡張 = True

				SetPanelSize()
			End If
		Finally
			Cursor.Current = Cursors.Default
		End Try
	End Sub

	Private Sub btnMasDisp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMasDisp.Click
		Try
			Cursor.Current = Cursors.WaitCursor

			' Toggles the preview's grid display. The button text names the action the next click
			' will perform.
			If Me.pnlPreview1.マス目表示 Then
				Me.pnlPreview1.マス目表示 = False
				Me.btnMasDisp.Text = "マス目表示"
			Else
				Me.pnlPreview1.マス目表示 = True
				Me.btnMasDisp.Text = "ﾏｽ目非表示"
			End If
		Finally
			Cursor.Current = Cursors.Default
		End Try
	End Sub


End Class
